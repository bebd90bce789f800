Imports ADODB
Imports Falcon_Sup

Partial Public Class frmCadastroPontoNotavel
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every Localizar* method passes its code argument through this function before putting it
    ''' between the single quotes of its WHERE clause, so a code containing a quote or backslash
    ''' ends up inside the string literal. An empty argument returns an empty string, which makes
    ''' the query look for an empty cod_id.
    ''' </summary>
    Private Function EscaparTexto(valor As String) As String
        ' Backslashes are doubled before quotes are escaped. In the other order, the backslash
        ' added for a quote would be doubled again and the quote left bare. Examples: O'Neil
        ' becomes O\'Neil, and a\b becomes a\\b.
        Return Replace(Replace(valor, "\", "\\"), "'", "\'")
    End Function

    ''' <summary>
    ''' This method's name appears as text in the search calls, as with the other Localizar*
    ''' methods. Keep the two in step when renaming.
    ''' </summary>
    Sub LocalizarAlturaEstrutura(idcodigo As String)
        Dim sql As String
        ' The table name is prefixed with the database name from Clas_Main.Integracao, so the
        ' query does not rely on the connection's default schema. testalt, tare and tsitcont are
        ' read from BD_Dda_Nss, while conj and the record table itself are read from BD_Bdgd.
        sql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`testalt` where `cod_id` = '" & EscaparTexto(idcodigo) & "'"
        Dim rst As New ADODB.Recordset
        ' When Query_Consult returns False, nothing on the form changes. The boxes are neither
        ' filled nor cleared, so the values from any earlier lookup stay visible.
        If Clas_MySQL.Query_Consult(sql, rst, True, True) Then
            ' If no row matches, the height fields except the typed code are cleared. If cod_id is
            ' duplicated, only the first row returned is shown.
            If rst.RecordCount > 0 Then
                ' The reference row's id goes through Set_String_MySql with False, while cod_id
                ' and descr go through ValidarCampo, which is handed the Field object itself
                ' rather than its Value.
                txtIdTestalt.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                ' The code box is rewritten with the stored cod_id, so what the user sees
                ' afterwards is the code as the table holds it.
                txtCodIdTestalt.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                ' txtAltTestalt receives the height value. Salvar later writes this box to the
                ' vr_alt column of the record table as an unquoted number.
                txtAltTestalt.Text = Clas_Main.Set_String_MySql(rst.Fields("alt").Value, False)
                txtDescrTestalt.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")
            Else
                txtIdTestalt.Clear()
                txtAltTestalt.Clear()
                txtDescrTestalt.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The form itself and the name of the lookup method, as text, are handed to the search
    ''' routine. The third argument is passed empty here and in every other search call in this
    ''' form.
    ''' </summary>
    Private Sub btLocalizaAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLocalizaAreaLocalizacao.Click
        PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
    End Sub
    ''' <summary>
    ''' PesquisarAreaLocalizacao is given this method's name as a string, so renaming must update
    ''' that literal too.
    ''' </summary>
    Sub LocalizarAreaLocalizacao(idcodigo As String)
        Dim sql As String
        ' Same pattern as LocalizarAlturaEstrutura, but with the tare table and no value column,
        ' so only id, code and description are filled.
        sql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tare` where `cod_id` = '" & EscaparTexto(idcodigo) & "'"
        Dim rst As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdTare.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTare.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTare.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")
            Else
                txtIdTare.Clear()
                txtDescrTare.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaConjunto_Click(sender As Object, e As EventArgs) Handles btLocalizaConjunto.Click
        ' The button and the F3 key in txtCodIdConj both call PesquisarConjunto1 with the same
        ' method name, so the two paths end in the same lookup.
        PesquisarConjunto1(Me, "LocalizarConjunto", "")
    End Sub
    Sub LocalizarConjunto(idcodigo As String)
        Dim sql As String
        ' conj is read from BD_Bdgd, the same database as the record table, unlike the other
        ' reference lookups in this file.
        sql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`conj` where `cod_id` = '" & EscaparTexto(idcodigo) & "'"
        Dim rst As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rst, True, True) Then
            If rst.RecordCount > 0 Then
                ' Here the conj row's id is shown through Set_String_MySql, and Salvar later
                ' writes it as id_conj through Set_Double_MySql.
                txtIdConj.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                ' Unlike the sibling lookups, this one reads cod_id through Set_String_MySql, and
                ' nom goes through ToString, which turns a DBNull into an empty string.
                txtCodIdConj.Text = Clas_Main.Set_String_MySql(rst.Fields("cod_id").Value, False)
                txtNomConj.Text = rst.Fields("nom").Value.ToString
                ' The value is converted to Boolean implicitly, so these columns must not be NULL
                ' for the lookup to finish.
                chkSistInteConj.Checked = rst.Fields("sist_inte").Value
                chkSistSubtConj.Checked = rst.Fields("sist_subt").Value
            Else
                ' On no match, the two checkboxes are reset to False along with the text boxes, so
                ' a stale Conjunto flag is not saved with a new code.
                txtIdConj.Clear()
                txtNomConj.Clear()
                chkSistInteConj.Checked = False
                chkSistSubtConj.Checked = False
            End If
        End If
    End Sub

    Private Sub btLocalizaSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoContabil.Click
        PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
    End Sub
    Sub LocalizarSituacaoContabil(idcodigo As String)
        Dim sql As String
        ' tsitcont is looked up in BD_Dda_Nss, and its id, code and description map to the
        ' id_tsitcont, sitcont and ds_tsitcont columns that Salvar writes.
        sql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & EscaparTexto(idcodigo) & "'"
        Dim rst As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdTsitcont.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTsitcont.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTsitcont.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")
            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub
    Private Sub Excluir()
        Dim sql As String
        ' Deleting needs a loaded record. With an empty id, the button does nothing.
        If txtId.Text.Length > 0 Then
            ' Any answer other than Yes returns without touching the database or the form.
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Exclusão") = vbYes Then
                ' txtId holds the zero-padded form set by Localizar. Val reads it back, so "00042"
                ' becomes 42.
                sql = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & Val(txtId.Text)
                Clas_MySQL.Execute(sql, True, True, 0)
                ' The form is cleared whatever Execute returns, and focus goes back to the code
                ' box for the next lookup.
                Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' The search for the record itself passes the name Localizar, the same method the Enter
        ' key in txtCod_id calls directly.
        PesquisarPontoNotavel(Me, "Localizar", "")
    End Sub

    Private Sub txtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        ' A key event carries a single KeyCode, so at most one of the two independent If blocks
        ' below runs for each key press.
        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key stops F3 and Enter from reaching the TextBox, so a single-line
            ' box does not beep on Enter.
            e.SuppressKeyPress = True
            PesquisarPontoNotavel(Me, "Localizar", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' A blank code skips the lookup and leaves the form as it is.
            If txtCod_id.Text <> "" Then
                ' The typed text is passed as is. Localizar then clears the form and refills it
                ' only if the code is found.
                Localizar(txtCod_id.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads one record of tabela by its code. Every box, including the copied reference codes and
    ''' descriptions, is filled from that one row, so no reference table is queried here.
    ''' </summary>
    Sub Localizar(idcodigo As String)
        Dim sql As String
        sql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & EscaparTexto(idcodigo) & "'"
        Dim rst As New ADODB.Recordset
        ' Clearing before the query means an unknown code leaves an empty form rather than the
        ' previous record's values.
        Form_Clear(Me)
        ' If the query fails, the form stays as Form_Clear left it, the same as for an unknown
        ' code.
        If Clas_MySQL.Query_Consult(sql, rst, True, True) Then
            If rst.RecordCount > 0 Then
                ' Ids are shown with five digits, so 42 appears as "00042". Ids above 99999 show
                ' all their digits.
                txtId.Text = Format(rst.Fields("id").Value, "00000")
                txtCod_id.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtDist.Text = Clas_Main.ValidarCampo(rst.Fields("dist"), "")
                ' The id_* columns hold reference row ids and are shown through ValidarCampo. The
                ' separate Localizar* lookups fill the same boxes from the reference tables
                ' themselves.
                txtIdTponnot.Text = Clas_Main.ValidarCampo(rst.Fields("id_tponnot"), "")
                ' The record keeps copies of the reference codes and descriptions under these
                ' column names. Salvar writes the same columns, so both lists must change
                ' together.
                txtCodIdTponnot.Text = Clas_Main.ValidarCampo(rst.Fields("Tip_pn"), "")
                txtDescrTponnot.Text = Clas_Main.ValidarCampo(rst.Fields("Ds_tponnot"), "")
                txtIdTpos.Text = Clas_Main.ValidarCampo(rst.Fields("id_tpos"), "")
                txtCodIdTpos.Text = Clas_Main.ValidarCampo(rst.Fields("pos"), "")
                txtDescrTpos.Text = Clas_Main.ValidarCampo(rst.Fields("ds_tpos"), "")
                txtIdTestr.Text = Clas_Main.ValidarCampo(rst.Fields("id_testr"), "")
                ' The stored estr code goes into the box named txCodIdTestr. Salvar reads that
                ' same box back into estr.
                txCodIdTestr.Text = Clas_Main.ValidarCampo(rst.Fields("estr"), "")
                txtDescrTestr.Text = Clas_Main.ValidarCampo(rst.Fields("ds_testr"), "")
                txtIdTestmat.Text = Clas_Main.ValidarCampo(rst.Fields("id_testmat"), "")
                txtCodIdTestmat.Text = Clas_Main.ValidarCampo(rst.Fields("mat"), "")
                txtDescrTestmat.Text = Clas_Main.ValidarCampo(rst.Fields("Ds_testmat"), "")
                txtIdTestesf.Text = Clas_Main.ValidarCampo(rst.Fields("id_testesf"), "")
                txtCodIdTestesf.Text = Clas_Main.ValidarCampo(rst.Fields("esf"), "")
                ' vr_esf is the stored copy of the esforço value. Salvar writes it back unquoted
                ' through Set_Double_MySql.
                txtEsfTestesf.Text = Clas_Main.ValidarCampo(rst.Fields("vr_esf"), "")
                txtDescrTestesf.Text = Clas_Main.ValidarCampo(rst.Fields("ds_testesf"), "")
                txtIdTestalt.Text = Clas_Main.ValidarCampo(rst.Fields("id_testalt"), "")
                txtCodIdTestalt.Text = Clas_Main.ValidarCampo(rst.Fields("alt"), "")
                ' Like vr_esf, vr_alt is the copied height value, and the alt column above holds
                ' the height code rather than the number.
                txtAltTestalt.Text = Clas_Main.ValidarCampo(rst.Fields("vr_alt"), "")
                txtDescrTestalt.Text = Clas_Main.ValidarCampo(rst.Fields("ds_testalt"), "")
                txtIdTare.Text = Clas_Main.ValidarCampo(rst.Fields("id_tare"), "")
                txtCodIdTare.Text = Clas_Main.ValidarCampo(rst.Fields("are_loc"), "")
                txtDescrTare.Text = Clas_Main.ValidarCampo(rst.Fields("ds_tare"), "")
                txtIdConj.Text = Clas_Main.ValidarCampo(rst.Fields("id_conj"), "")
                txtCodIdConj.Text = Clas_Main.ValidarCampo(rst.Fields("conj"), "")
                ' The Conjunto name comes from the record's own Ds_conj copy here, while
                ' LocalizarConjunto fills the same box from the nom column of conj.
                txtNomConj.Text = Clas_Main.ValidarCampo(rst.Fields("Ds_conj"), "")
                ' Like LocalizarConjunto, this converts the value directly and expects a non-NULL
                ' column.
                chkSistInteConj.Checked = rst.Fields("Sist_inte_conj").Value
                chkSistSubtConj.Checked = rst.Fields("sist_subt_conj").Value
                ' mun is shown as text, but Salvar writes it as a number, and the box only takes
                ' keys accepted by SomenteInteger.
                txtMun.Text = Clas_Main.ValidarCampo(rst.Fields("mun"), "")
                txtOdi.Text = Clas_Main.ValidarCampo(rst.Fields("odi"), "")
                txtTi.Text = Clas_Main.ValidarCampo(rst.Fields("ti"), "")
                txtCm.Text = Clas_Main.ValidarCampo(rst.Fields("cm"), "")
                txtTuc.Text = Clas_Main.ValidarCampo(rst.Fields("tuc"), "")
                ' a1 through a6 are plain text columns. Of these, only a1 is among the fields
                ' TestarCampos checks before saving.
                txtA1.Text = Clas_Main.ValidarCampo(rst.Fields("a1"), "")
                txtA2.Text = Clas_Main.ValidarCampo(rst.Fields("a2"), "")
                txtA3.Text = Clas_Main.ValidarCampo(rst.Fields("a3"), "")
                txtA4.Text = Clas_Main.ValidarCampo(rst.Fields("a4"), "")
                txtA5.Text = Clas_Main.ValidarCampo(rst.Fields("a5"), "")
                txtA6.Text = Clas_Main.ValidarCampo(rst.Fields("a6"), "")
                txtIdTsitcont.Text = Clas_Main.ValidarCampo(rst.Fields("id_tsitcont"), "")
                txtCodIdTsitcont.Text = Clas_Main.ValidarCampo(rst.Fields("sitcont"), "")
                txtDescrTsitcont.Text = Clas_Main.ValidarCampo(rst.Fields("ds_tsitcont"), "")
                ' descr is the last field read, and Salvar writes it as its last assignment, the
                ' one without a trailing comma.
                txtDescr.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")
            End If
        End If
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub
    Private Sub Salvar()
        Dim sql As String

        ' These are the fields TestarCampos checks before saving. Ids and descriptions are not in
        ' the list.
        Dim controles() As Control = {txtCod_id,
                                      txtDist,
                                      txtCodIdTponnot,
                                      txtCodIdTpos,
                                      txCodIdTestr,
                                      txtCodIdTestmat,
                                      txtCodIdTestesf,
                                      txtCodIdTestalt,
                                      txtCodIdTare,
                                      txtCodIdConj,
                                      txtMun,
                                      txtTi,
                                      txtCm,
                                      txtTuc,
                                      txtA1,
                                      txtCodIdTsitcont}

        ' An empty returned string means every listed control passed the check.
        Dim msg As String = Clas_Main.TestarCampos(controles)
        ' Any message from the check stops the save before any SQL is built.
        If msg.Length > 0 Then MsgBox(msg, MsgBoxStyle.Exclamation, "Atenção") : Exit Sub

        ' MySQL accepts INSERT ... SET, so insert and update share the column list built below.
        ' Only the opening words and the WHERE clause differ.
        sql = "insert into " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
        ' Insert or update is decided only by whether txtId has text. Localizar fills it when a
        ' code is found, and a successful insert fills it with the new id.
        If txtId.Text.Length > 0 Then
            sql = "update " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If


        ' Text values go through Set_String_MySql with True before being placed between the quotes
        ' written here, while the reference lookups call it with False.
        sql = sql & "cod_id='" & Clas_Main.Set_String_MySql(txtCod_id.Text, True) & "',"
        sql = sql & "dist='" & Clas_Main.Set_String_MySql(txtDist.Text, True) & "',"
        ' Numeric columns are written unquoted through Set_Double_MySql. Text columns are wrapped
        ' in quotes here.
        sql = sql & "id_tponnot=" & Clas_Main.Set_Double_MySql(txtIdTponnot.Text) & ","
        ' The reference code and description are stored as copies in the record, so a later change
        ' to the reference table does not reach saved records until they are saved again.
        sql = sql & "tip_pn='" & Clas_Main.Set_String_MySql(txtCodIdTponnot.Text, True) & "',"
        sql = sql & "ds_tponnot='" & Clas_Main.Set_String_MySql(txtDescrTponnot.Text, True) & "',"
        sql = sql & "id_tpos=" & Clas_Main.Set_Double_MySql(txtIdTpos.Text) & ","
        sql = sql & "pos='" & Clas_Main.Set_String_MySql(txtCodIdTpos.Text, True) & "',"
        sql = sql & "ds_tpos='" & Clas_Main.Set_String_MySql(txtDescrTpos.Text, True) & "',"
        sql = sql & "id_testr=" & Clas_Main.Set_Double_MySql(txtIdTestr.Text) & ","
        sql = sql & "estr='" & Clas_Main.Set_String_MySql(txCodIdTestr.Text, True) & "',"
        sql = sql & "ds_testr='" & Clas_Main.Set_String_MySql(txtDescrTestr.Text, True) & "',"
        sql = sql & "id_testmat=" & Clas_Main.Set_Double_MySql(txtIdTestmat.Text) & ","
        sql = sql & "mat='" & Clas_Main.Set_String_MySql(txtCodIdTestmat.Text, True) & "',"
        sql = sql & "ds_testmat='" & Clas_Main.Set_String_MySql(txtDescrTestmat.Text, True) & "',"
        sql = sql & "id_testesf=" & Clas_Main.Set_Double_MySql(txtIdTestesf.Text) & ","
        sql = sql & "esf='" & Clas_Main.Set_String_MySql(txtCodIdTestesf.Text, True) & "',"
        ' vr_esf and vr_alt below are written as numbers, the same as the id_* columns, so a blank
        ' box goes to the database through Set_Double_MySql, not as an empty string.
        sql = sql & "vr_esf=" & Clas_Main.Set_Double_MySql(txtEsfTestesf.Text) & ","
        sql = sql & "ds_testesf='" & Clas_Main.Set_String_MySql(txtDescrTestesf.Text, True) & "',"
        sql = sql & "id_testalt=" & Clas_Main.Set_Double_MySql(txtIdTestalt.Text) & ","
        sql = sql & "alt='" & Clas_Main.Set_String_MySql(txtCodIdTestalt.Text, True) & "',"
        sql = sql & "vr_alt=" & Clas_Main.Set_Double_MySql(txtAltTestalt.Text) & ","
        sql = sql & "ds_testalt='" & Clas_Main.Set_String_MySql(txtDescrTestalt.Text, True) & "',"
        sql = sql & "id_tare=" & Clas_Main.Set_Double_MySql(txtIdTare.Text) & ","
        sql = sql & "are_loc='" & Clas_Main.Set_String_MySql(txtCodIdTare.Text, True) & "',"
        sql = sql & "ds_tare='" & Clas_Main.Set_String_MySql(txtDescrTare.Text, True) & "',"
        sql = sql & "id_conj=" & Clas_Main.Set_Double_MySql(txtIdConj.Text) & ","
        sql = sql & "conj='" & Clas_Main.Set_String_MySql(txtCodIdConj.Text, True) & "',"
        sql = sql & "ds_conj='" & Clas_Main.Set_String_MySql(txtNomConj.Text, True) & "',"
        ' Concatenating a Boolean gives "True" or "False". MySQL reads these as the TRUE and FALSE
        ' literals, which are 1 and 0.
        sql = sql & "sist_inte_conj = " & chkSistInteConj.Checked & ", "
        sql = sql & "sist_subt_conj = " & chkSistSubtConj.Checked & ", "
        ' mun is the only non-id numeric column outside the esforço and altura values. Its box
        ' accepts only the keys SomenteInteger lets through.
        sql = sql & "mun=" & Clas_Main.Set_Double_MySql(txtMun.Text) & ","
        sql = sql & "odi='" & Clas_Main.Set_String_MySql(txtOdi.Text, True) & "',"
        sql = sql & "ti='" & Clas_Main.Set_String_MySql(txtTi.Text, True) & "',"
        sql = sql & "cm='" & Clas_Main.Set_String_MySql(txtCm.Text, True) & "',"
        sql = sql & "tuc='" & Clas_Main.Set_String_MySql(txtTuc.Text, True) & "',"
        sql = sql & "a1='" & Clas_Main.Set_String_MySql(txtA1.Text, True) & "',"
        sql = sql & "a2='" & Clas_Main.Set_String_MySql(txtA2.Text, True) & "',"
        sql = sql & "a3='" & Clas_Main.Set_String_MySql(txtA3.Text, True) & "',"
        sql = sql & "a4='" & Clas_Main.Set_String_MySql(txtA4.Text, True) & "',"
        ' A5 and A6 are written in upper case, while Localizar reads a5 and a6. MySQL column names
        ' are not case-sensitive, so both refer to the same columns, just as Tip_pn and tip_pn do.
        sql = sql & "A5='" & Clas_Main.Set_String_MySql(txtA5.Text, True) & "',"
        sql = sql & "A6='" & Clas_Main.Set_String_MySql(txtA6.Text, True) & "',"
        sql = sql & "id_tsitcont=" & Clas_Main.Set_Double_MySql(txtIdTsitcont.Text) & ","
        sql = sql & "sitcont='" & Clas_Main.Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
        sql = sql & "ds_tsitcont='" & Clas_Main.Set_String_MySql(txtDescrTsitcont.Text, True) & "',"
        ' This is the last assignment, so it has no trailing comma. New columns must be added
        ' above it, or the statement breaks before the WHERE clause.
        sql = sql & "descr='" & Clas_Main.Set_String_MySql(txtDescr.Text, True) & "'"
        ' Without this clause, an update built above would change every row of tabela, so the
        ' update prefix and the WHERE clause share the same txtId test.
        If txtId.Text.Length > 0 Then
            ' Val strips the zero padding from the displayed id, so "00042" becomes where id=42.
            sql = sql & " where id=" & Val(txtId.Text)
        End If

        ' Execute is called with the same arguments as in Excluir. Only here does its result
        ' decide whether the new id and the message follow.
        If Clas_MySQL.Execute(sql, True, True, 0) Then
            ' After an insert, the new id is put into txtId, so the next Salvar sends an update
            ' instead of a second insert. The success message appears only when Execute returns
            ' True.
            If txtId.Text.Length = 0 Then txtId.Text = Get_Last_Insert_ID(tabela, "")
            MsgBox("Registro salvo com sucesso.", vbInformation, "Salvo.")
        End If
    End Sub

    ' Botao Novo, botoes Limpar e teclas dos campos de codigo
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' Starts a new entry by emptying the form, the same reset that Localizar and Excluir use.
        Form_Clear(Me)
        ' The cursor goes to the code box, where Enter or F3 can start a lookup again.
        txtCod_id.Focus()
    End Sub

    ''' <summary>
    ''' Each Limpar button empties one reference group's id, code and text boxes and puts the cursor
    ''' in its code box. After it, Salvar writes that group's columns from the empty boxes, and
    ''' TestarCampos sees the empty code box.
    ''' </summary>
    Private Sub btLimparTipoPontoNotavel_Click(sender As Object, e As EventArgs) Handles btLimparTipoPontoNotavel.Click
        txtIdTponnot.Clear()
        txtCodIdTponnot.Clear()
        txtDescrTponnot.Clear()
        txtCodIdTponnot.Focus()
    End Sub

    Private Sub btLimparPosse_Click(sender As Object, e As EventArgs) Handles btLimparPosse.Click
        txtIdTpos.Clear()
        txtCodIdTpos.Clear()
        txtDescrTpos.Clear()
        txtCodIdTpos.Focus()
    End Sub

    Private Sub btLimparTipoEstrutura_Click(sender As Object, e As EventArgs) Handles btLimparTipoEstrutura.Click
        txtIdTestr.Clear()
        txCodIdTestr.Clear()
        txtDescrTestr.Clear()
        txCodIdTestr.Focus()
    End Sub

    Private Sub btLimparMaterialEstrutura_Click(sender As Object, e As EventArgs) Handles btLimparMaterialEstrutura.Click
        txtIdTestmat.Clear()
        txtCodIdTestmat.Clear()
        txtDescrTestmat.Clear()
        txtCodIdTestmat.Focus()
    End Sub

    ''' <summary>
    ''' The esforço group also has a value box, txtEsfTestesf, which is cleared with the others.
    ''' </summary>
    Private Sub btLimparEsforcoEstrutura_Click(sender As Object, e As EventArgs) Handles btLimparEsforcoEstrutura.Click
        txtIdTestesf.Clear()
        txtCodIdTestesf.Clear()
        txtEsfTestesf.Clear()
        txtDescrTestesf.Clear()
        txtCodIdTestesf.Focus()
    End Sub

    ''' <summary>
    ''' As with esforço, the height value box is cleared too, so vr_alt is written from an empty box
    ''' on the next save.
    ''' </summary>
    Private Sub btLimparAlturaEstrutura_Click(sender As Object, e As EventArgs) Handles btLimparAlturaEstrutura.Click
        txtIdTestalt.Clear()
        txtCodIdTestalt.Clear()
        txtAltTestalt.Clear()
        txtDescrTestalt.Clear()
        txtCodIdTestalt.Focus()
    End Sub

    Private Sub btLimparAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLimparAreaLocalizacao.Click
        txtIdTare.Clear()
        txtCodIdTare.Clear()
        txtDescrTare.Clear()
        txtCodIdTare.Focus()
    End Sub

    ''' <summary>
    ''' The Conjunto group resets both checkboxes to False, matching what LocalizarConjunto does
    ''' when no conj row matches.
    ''' </summary>
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        txtIdConj.Clear()
        txtCodIdConj.Clear()
        txtNomConj.Clear()
        chkSistInteConj.Checked = False
        chkSistSubtConj.Checked = False
        txtCodIdConj.Focus()
    End Sub

    Private Sub btLimparSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

    ''' <summary>
    ''' Each reference code box follows the pattern of txtCod_id. F3 opens that group's search with
    ''' the name of its lookup method, and Enter with a non-empty code runs the lookup directly.
    ''' </summary>
    Private Sub txtCodIdTponnot_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTponnot.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The method named in the string and the one called on Enter below are the same, so
            ' the search and a typed code fill the same boxes.
            PesquisarTipoPontoNotavel(Me, "LocalizarTipoPontoNotavel", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTponnot.Text <> "" Then LocalizarTipoPontoNotavel(txtCodIdTponnot.Text)
        End If
    End Sub

    ''' <summary>
    ''' Posse works like the other groups, filling txtIdTpos, txtCodIdTpos and txtDescrTpos through
    ''' LocalizarPosse.
    ''' </summary>
    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpos.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPosse(Me, "LocalizarPosse", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTpos.Text <> "" Then LocalizarPosse(txtCodIdTpos.Text)
        End If
    End Sub

    ''' <summary>
    ''' The box named txCodIdTestr takes part in this pattern like the others, and Salvar reads its
    ''' text into estr.
    ''' </summary>
    Private Sub txCodIdTestr_KeyDown(sender As Object, e As KeyEventArgs) Handles txCodIdTestr.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTipoEstrutura(Me, "LocalizarTipoEstrutura", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txCodIdTestr.Text <> "" Then LocalizarTipoEstrutura(txCodIdTestr.Text)
        End If
    End Sub

    Private Sub txtCodIdTestmat_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTestmat.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarMaterialEstrutura(Me, "LocalizarMaterialEstrutura", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTestmat.Text <> "" Then LocalizarMaterialEstrutura(txtCodIdTestmat.Text)
        End If
    End Sub

    ''' <summary>
    ''' A lookup for esforço is expected to fill txtEsfTestesf as well, since the Limpar button and
    ''' Salvar treat it as part of the group.
    ''' </summary>
    Private Sub txtCodIdTestesf_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTestesf.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarEsforcoEstrutura(Me, "LocalizarEsforcoEstrutura", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTestesf.Text <> "" Then LocalizarEsforcoEstrutura(txtCodIdTestesf.Text)
        End If
    End Sub

    ''' <summary>
    ''' Enter here runs LocalizarAlturaEstrutura, which clears the value and description, but not
    ''' the typed code, when no testalt row matches.
    ''' </summary>
    Private Sub txtCodIdTestalt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTestalt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarAlturaEstrutura(Me, "LocalizarAlturaEstrutura", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTestalt.Text <> "" Then LocalizarAlturaEstrutura(txtCodIdTestalt.Text)
        End If
    End Sub

    Private Sub txtCodIdTare_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTare.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTare.Text <> "" Then LocalizarAreaLocalizacao(txtCodIdTare.Text)
        End If
    End Sub

    ''' <summary>
    ''' Enter calls LocalizarConjunto, which also sets the two checkboxes from the conj row's
    ''' sist_inte and sist_subt columns.
    ''' </summary>
    Private Sub txtCodIdConj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdConj.Text <> "" Then LocalizarConjunto(txtCodIdConj.Text)
        End If
    End Sub

    ''' <summary>
    ''' An empty code box skips the lookup, so Enter alone on a blank box changes nothing.
    ''' </summary>
    Private Sub txtCodIdTsitcont_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitcont.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitcont.Text <> "" Then LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
        End If
    End Sub

    Private Sub txtMun_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMun.KeyPress
        ' Every character typed into txtMun is passed to Clas_Main.SomenteInteger together with
        ' the box, and Salvar writes mun without quotes through Set_Double_MySql.
        Clas_Main.SomenteInteger(e.KeyChar, sender, False)
    End Sub

End Class
