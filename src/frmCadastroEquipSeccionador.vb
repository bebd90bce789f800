' A Windows form that creates, loads, updates and deletes rows of the `eqse` table in the
' Integracao.BD_Bdgd database. Rows are looked up by the cod_id typed in txtCod_id and written
' back by the numeric id held in txtId. Six lookup groups each have a search button, an F3/Enter
' handler, a Localizar sub that reads one row by cod_id from a table in Integracao.BD_Dda_Nss, and
' a clear button. The id, code and descriptive values from those lookups are copied into the form
' and saved as columns of the same `eqse` row. txtId is the shared state that picks the path:
' empty means Salvar inserts and Excluir does nothing, while filled means Salvar updates and
' Excluir deletes that row.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Public Class frmCadastroEquipSeccionador

#Region "VARIAVEIS"

    ''' <summary>
    ''' Name of the target table, used by the select, insert, update and delete statements and by
    ''' Get_Last_Insert_ID, so changing it redirects all of them together.
    ''' </summary>
    Dim tabela As String = "eqse"

#End Region

#Region "BOTOES FORMULARIO"

    'FECHAR FORMULARIO
    Private Sub btFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

#End Region

#Region "CLASSE TENSAO"

    ''' <summary>
    ''' Passes the name of the lookup sub as text. If the search routine calls the sub back by that
    ''' name, the literal must stay identical to the sub's name.
    ''' </summary>
    Private Sub btLocalizaClasseTensao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaClasseTensao.Click
        PesquisarClasseTensao(Me, "LocalizarClasseTensao", "")
    End Sub

    ''' <summary>
    ''' Declared without an access modifier, so it is Public as a class member and can be reached
    ''' from outside the form. It fills the group's boxes from the first row whose cod_id matches
    ''' the given code.
    ''' </summary>
    Sub LocalizarClasseTensao(ByVal idcodigo As String)

        ' Backslashes are doubled first and single quotes doubled second, so the code sits inside
        ' a MySQL string literal; for example the code A'1\2 becomes A''1\\2.
        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tclaten` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If (Query_Consult(strSQL, rs, True, True)) Then

            ' When no row matches, the id and descriptive fields are cleared and only the typed
            ' code remains.
            If (rs.RecordCount > 0) Then
                ' A NULL id becomes an empty string before Set_String_MySql is applied. IIf
                ' evaluates both branches, which is harmless here because reading Value twice has
                ' no side effect.
                txtIdTclaten.Text = Set_String_MySql(IIf(IsDBNull(rs("id").Value), "", rs("id").Value), False)
                txtCodIdTclaten.Text = ValidarCampo(rs("cod_id"), "")
                txtTenTclaten.Text = ValidarCampo(rs("ten"), "")
                txtDescrTclaten.Text = ValidarCampo(rs("descr"), "")
            Else
                txtIdTclaten.Clear()
                txtTenTclaten.Clear()
                txtDescrTclaten.Clear()
            End If

        End If

    End Sub

#End Region

#Region "ELO FUSIVEL"

    Private Sub btLocalizaEloFusivel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaEloFusivel.Click
        PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")
    End Sub

    ''' <summary>
    ''' Same pattern as LocalizarClasseTensao against `tcapelfu`. On a miss, only the id and
    ''' description are cleared, so the typed code stays in its box.
    ''' </summary>
    Sub LocalizarEloFusivel(ByVal idcodigo As String)

        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tcapelfu` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If (Query_Consult(strSQL, rs, True, True)) Then

            If (rs.RecordCount > 0) Then
                txtIdTcapelfu.Text = Set_String_MySql(IIf(IsDBNull(rs("id").Value), "", rs("id").Value), False)
                txtCodIdTcapelfu.Text = ValidarCampo(rs("cod_id"), "")
                txtDescrTcapelfu.Text = ValidarCampo(rs("descr"), "")
            Else
                txtIdTcapelfu.Clear()
                txtDescrTcapelfu.Clear()
            End If

        End If

    End Sub

#End Region

#Region "MATERIAL ISOLANTE"

    Private Sub btLocalizaMeioIsolante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaMeioIsolante.Click
        PesquisarMeioIsolante(Me, "LocalizarMeioIsolante", "")
    End Sub

    ''' <summary>
    ''' Same pattern against `tmeiiso`, filling the id, code and description of this group, or
    ''' clearing the id and description when no row matches.
    ''' </summary>
    Sub LocalizarMeioIsolante(ByVal idcodigo As String)

        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tmeiiso` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If (Query_Consult(strSQL, rs, True, True)) Then

            If (rs.RecordCount > 0) Then

                txtIdTmeiiso.Text = Set_String_MySql(IIf(IsDBNull(rs("id").Value), "", rs("id").Value), False)
                txtCodIdTmeiiso.Text = ValidarCampo(rs("cod_id"), "")
                txtDescrTmeiiso.Text = ValidarCampo(rs("descr"), "")

            Else
                txtIdTmeiiso.Clear()
                txtDescrTmeiiso.Clear()
            End If

        End If

    End Sub

#End Region

#Region "FASES DE CONEXAO"

    Private Sub btLocalizaFasesConexao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaFasesConexao.Click
        PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub

    ''' <summary>
    ''' Fills quant_fios and fases in addition to the id and code. Salvar later writes those two
    ''' values through Set_Double_MySql as unquoted numbers, not as strings.
    ''' </summary>
    Sub LocalizarFasesConexao(ByVal idcodigo As String)

        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If (Query_Consult(strSQL, rs, True, True)) Then

            If (rs.RecordCount > 0) Then

                txtIdTfascon.Text = Set_String_MySql(IIf(IsDBNull(rs("id").Value), "", rs("id").Value), False)
                txtCodIdTfascon.Text = ValidarCampo(rs("cod_id"), "")
                txtQuant_fiosTfascon.Text = ValidarCampo(rs("quant_fios"), "")
                txtFasesTfascon.Text = ValidarCampo(rs("fases"), "")

            Else
                txtIdTfascon.Clear()
                txtQuant_fiosTfascon.Clear()
                txtFasesTfascon.Clear()
            End If

        End If

    End Sub

#End Region

#Region "CORRENTE NOMINAL"

    Private Sub btLocalizaCorrenteNominal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaCorrenteNominal.Click
        PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
    End Sub

    ''' <summary>
    ''' Looks up `tcor`. Unlike the fases values, the corr value shown here is saved by Salvar as a
    ''' quoted string in corr_tcor.
    ''' </summary>
    Sub LocalizarCorrenteNominal(ByVal idcodigo As String)

        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tcor` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If (Query_Consult(strSQL, rs, True, True)) Then

            If (rs.RecordCount > 0) Then

                txtIdTcor.Text = Set_String_MySql(IIf(IsDBNull(rs("id").Value), "", rs("id").Value), False)
                txtCodIdTcor.Text = ValidarCampo(rs("cod_id"), "")
                txtCorrTcor.Text = ValidarCampo(rs("corr"), "")
                txtDescrTcor.Text = ValidarCampo(rs("descr"), "")

            Else
                txtIdTcor.Clear()
                txtCorrTcor.Clear()
                txtDescrTcor.Clear()
            End If

        End If

    End Sub

#End Region

#Region "SITUACAO CONTABIL"

    Private Sub btLocalizaSituacaoContabil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaSituacaoContabil.Click
        PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
    End Sub

    ''' <summary>
    ''' Same pattern against `tsitcont`. Its id, code and description end up in id_tsitcont, sitcont
    ''' and ds_tsitcont when the record is saved.
    ''' </summary>
    Sub LocalizarSituacaoContabil(ByVal idCodigo As String)

        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If Query_Consult(strSQL, rs, True, True) Then

            If (rs.RecordCount > 0) Then

                txtIdTsitcont.Text = Set_String_MySql(IIf(IsDBNull(rs("id").Value), "", rs("id").Value), False)
                txtCodIdTsitcont.Text = ValidarCampo(rs("cod_id"), "")
                txtDescrTsitcont.Text = ValidarCampo(rs("descr"), "")

            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If

        End If

    End Sub

#End Region

#Region "EXCLUIR"

    Private Sub btExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    ''' <summary>
    ''' Deletes the loaded record only when txtId holds an id, that is, after Localizar or a
    ''' successful insert; with an empty txtId nothing happens.
    ''' </summary>
    Private Sub Excluir()

        If (txtId.Text.Length > 0) Then

            ' The row is removed only when the user answers Yes; any other answer leaves both the
            ' database and the form as they were.
            If (MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = MsgBoxResult.Yes) Then

                ' txtId is concatenated without quotes. A loaded id shown as 00042 is read by
                ' MySQL as the number 42, so the zero padding from Localizar does not change which
                ' row is matched.
                Execute("DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text, True, True, 0)

                'LIMPA FORMULÁRIO
                Form_Clear(Me)
                ' After clearing, the cursor returns to the code box so the next record can be
                ' typed straight away.
                txtCod_id.Select()

            End If

        End If

    End Sub

#End Region

#Region "PESQUISAR"

    Private Sub btPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPesquisar.Click
        PesquisarEquipSeccionador(Me, "Localizar", "")
    End Sub

    ''' <summary>
    ''' Public so it can be called back by name from PesquisarEquipSeccionador, as well as from the
    ''' Enter key in txtCod_id.
    ''' </summary>
    Public Sub Localizar(ByVal idcodigo As String)

        ' The statement is built before Form_Clear runs, so the code passed in is captured even
        ' when it came from txtCod_id, which the clear may empty.
        Dim strSQL As String = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        'LIMPA FORMULÁRIO
        Form_Clear(Me)

        If Query_Consult(strSQL, rs, True, True) Then

            ' When no row matches, the form stays cleared. txtId is then empty, so a following
            ' Salvar inserts a new row instead of updating one.
            If rs.RecordCount > 0 Then

                ' Pads the id to five digits for display, so 42 shows as 00042; ids of six or more
                ' digits keep all their digits.
                txtId.Text = Format(rs("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(rs("cod_id"), "")
                txtDist.Text = ValidarCampo(rs("dist"), "")
                txtPac_1.Text = ValidarCampo(rs("pac_1"), "")
                txtPac_2.Text = ValidarCampo(rs("pac_2"), "")
                ' The lookup values are restored from the copies stored in the `eqse` row itself,
                ' such as clas_ten and ds_tclaten, rather than re-read from the lookup tables.
                ' Later changes to a lookup table therefore do not show here.
                txtIdTclaten.Text = ValidarCampo(rs("id_tclaten"), "")
                txtCodIdTclaten.Text = ValidarCampo(rs("clas_ten"), "")
                txtTenTclaten.Text = ValidarCampo(rs("ten_tclaten"), "")
                txtDescrTclaten.Text = ValidarCampo(rs("ds_tclaten"), "")
                txtIdTcapelfu.Text = ValidarCampo(rs("id_tcapelfu"), "")
                txtCodIdTcapelfu.Text = ValidarCampo(rs("elo_fsv"), "")
                txtDescrTcapelfu.Text = ValidarCampo(rs("ds_tcapelfu"), "")
                txtIdTmeiiso.Text = ValidarCampo(rs("id_tmeiiso"), "")
                txtCodIdTmeiiso.Text = ValidarCampo(rs("mei_iso"), "")
                txtDescrTmeiiso.Text = ValidarCampo(rs("ds_tmeiiso"), "")
                txtIdTfascon.Text = ValidarCampo(rs("id_tfascon"), "")
                txtCodIdTfascon.Text = ValidarCampo(rs("fas_con"), "")
                txtQuant_fiosTfascon.Text = ValidarCampo(rs("quant_fios_tfascon"), "")
                txtFasesTfascon.Text = ValidarCampo(rs("fases_tfascon"), "")
                txtIdTcor.Text = ValidarCampo(rs("id_tcor"), "")
                txtCodIdTcor.Text = ValidarCampo(rs("cor_nom"), "")
                txtCorrTcor.Text = ValidarCampo(rs("corr_tcor"), "")
                txtDescrTcor.Text = ValidarCampo(rs("ds_tcor"), "")
                txtOdi.Text = ValidarCampo(rs("odi"), "")
                txtTi.Text = ValidarCampo(rs("ti"), "")
                txtCm.Text = ValidarCampo(rs("cm"), "")
                txtTuc.Text = ValidarCampo(rs("tuc"), "")
                txtA1.Text = ValidarCampo(rs("a1"), "")
                txtA2.Text = ValidarCampo(rs("a2"), "")
                txtA3.Text = ValidarCampo(rs("a3"), "")
                txtA4.Text = ValidarCampo(rs("a4"), "")
                txtA5.Text = ValidarCampo(rs("a5"), "")
                txtA6.Text = ValidarCampo(rs("a6"), "")
                txtIduc.Text = ValidarCampo(rs("iduc"), "")

                txtIdTsitcont.Text = ValidarCampo(rs("id_tsitcont"), "")
                txtCodIdTsitcont.Text = ValidarCampo(rs("sitcont"), "")
                txtDescrTsitcont.Text = ValidarCampo(rs("ds_tsitcont"), "")
                ' These two fields are assigned directly rather than through ValidarCampo, so the
                ' stored date and flag values are converted by the controls' property types.
                dtpDat_imo.Text = rs("dat_imo").Value
                chkAber_crg.Checked = rs("aber_crg").Value
                txtDescr.Text = ValidarCampo(rs("descr"), "")

            End If

        End If

    End Sub

#End Region

#Region "FORM KEY DOWN"

    ''' <summary>
    ''' F3 opens the record search, and Enter loads the typed code. SuppressKeyPress stops either
    ''' key from also reaching the text box.
    ''' </summary>
    Private Sub txtCod_id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCod_id.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            PesquisarEquipSeccionador(Me, "Localizar", "")

        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True

            ' A blank code is skipped, because Localizar starts by clearing the whole form and
            ' would otherwise wipe it for nothing.
            If txtCod_id.Text <> "" Then Localizar(txtCod_id.Text)

        End If

    End Sub

#End Region

#Region "NOVO"

    ''' <summary>
    ''' Clearing the form also empties txtId, which switches the next Salvar from update to insert.
    ''' </summary>
    Private Sub btNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

#End Region

#Region "SALVAR"

    Private Sub btSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    ''' <summary>
    ''' Builds a single statement whose SET list is shared by insert and update. The only difference
    ''' between the two is the verb and the trailing WHERE clause.
    ''' </summary>
    Private Sub Salvar()

        'CHAMA PROCEDIMENTO QUE VERIFICA OS CAMPOS QUE DEVEM SER PREENCHIDOS
        Dim vControl() As Control = {txtCod_id, txtDist, txtPac_1, txtPac_2, txtCodIdTclaten, txtCodIdTcapelfu,
        txtCodIdTmeiiso, txtCodIdTfascon, txtCodIdTcor, txtTi, txtCm, txtTuc, txtA1, txtCodIdTsitcont}
        ' TestarCampos returns text describing the missing fields, and an empty result means every
        ' listed control is filled. The lookup ids, descriptions, odi, a2 to a6, iduc and descr
        ' are not in the list, so they may be left blank.
        Dim Falta As String = TestarCampos(vControl)

        If Falta.Length > 0 Then
            MsgBox(Falta, vbExclamation, "Atenção")
            Exit Sub
        End If

        ' Uses MySQL's INSERT ... SET form, which lets insert and update share exactly the same
        ' column list that follows.
        Dim sql As String = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        ' A filled txtId means the record was loaded or already inserted, so the statement becomes
        ' an update of that row.
        If txtId.Text.Length > 0 Then sql = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

        sql = sql & "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
        sql = sql & "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
        sql = sql & "`pac_1`='" & Set_String_MySql(txtPac_1.Text, True) & "',"
        sql = sql & "`pac_2`='" & Set_String_MySql(txtPac_2.Text, True) & "',"
        ' Lookup ids and other numeric columns go through Set_Double_MySql and are written
        ' unquoted. Text columns go through Set_String_MySql with True and are wrapped in quotes.
        sql = sql & "`id_tclaten`=" & Set_Double_MySql(txtIdTclaten.Text) & ","
        sql = sql & "`clas_ten`='" & Set_String_MySql(txtCodIdTclaten.Text, True) & "',"
        sql = sql & "`ten_tclaten`=" & Set_Double_MySql(txtTenTclaten.Text) & ","
        sql = sql & "`ds_tclaten`='" & Set_String_MySql(txtDescrTclaten.Text, True) & "',"
        sql = sql & "`id_tcapelfu`=" & Set_Double_MySql(txtIdTcapelfu.Text) & ","
        sql = sql & "`elo_fsv`='" & Set_String_MySql(txtCodIdTcapelfu.Text, True) & "',"
        sql = sql & "`ds_tcapelfu`='" & Set_String_MySql(txtDescrTcapelfu.Text, True) & "',"
        sql = sql & "`id_tmeiiso`=" & Set_Double_MySql(txtIdTmeiiso.Text) & ","
        sql = sql & "`mei_iso`='" & Set_String_MySql(txtCodIdTmeiiso.Text, True) & "',"
        sql = sql & "`ds_tmeiiso`='" & Set_String_MySql(txtDescrTmeiiso.Text, True) & "',"
        sql = sql & "`id_tfascon`=" & Set_Double_MySql(txtIdTfascon.Text) & ","
        sql = sql & "`fas_con`='" & Set_String_MySql(txtCodIdTfascon.Text, True) & "',"
        sql = sql & "`quant_fios_tfascon`=" & Set_Double_MySql(txtQuant_fiosTfascon.Text) & ","
        sql = sql & "`fases_tfascon`=" & Set_Double_MySql(txtFasesTfascon.Text) & ","
        sql = sql & "`id_tcor`=" & Set_Double_MySql(txtIdTcor.Text) & ","
        sql = sql & "`cor_nom`='" & Set_String_MySql(txtCodIdTcor.Text, True) & "',"
        sql = sql & "`corr_tcor`='" & Set_String_MySql(txtCorrTcor.Text, True) & "',"
        sql = sql & "`ds_tcor`='" & Set_String_MySql(txtDescrTcor.Text, True) & "',"
        sql = sql & "`odi`='" & Set_String_MySql(txtOdi.Text, True) & "',"
        sql = sql & "`ti`='" & Set_String_MySql(txtTi.Text, True) & "',"
        sql = sql & "`cm`='" & Set_String_MySql(txtCm.Text, True) & "',"
        sql = sql & "`tuc`='" & Set_String_MySql(txtTuc.Text, True) & "',"
        sql = sql & "`a1`='" & Set_String_MySql(txtA1.Text, True) & "',"
        sql = sql & "`a2`='" & Set_String_MySql(txtA2.Text, True) & "',"
        sql = sql & "`a3`='" & Set_String_MySql(txtA3.Text, True) & "',"
        sql = sql & "`a4`='" & Set_String_MySql(txtA4.Text, True) & "',"
        sql = sql & "`a5`='" & Set_String_MySql(txtA5.Text, True) & "',"
        sql = sql & "`a6`='" & Set_String_MySql(txtA6.Text, True) & "',"
        sql = sql & "`iduc`='" & Set_String_MySql(txtIduc.Text, True) & "',"
        sql = sql & "`id_tsitcont`=" & Set_Double_MySql(txtIdTsitcont.Text) & ","
        sql = sql & "`sitcont`='" & Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
        sql = sql & "`ds_tsitcont`='" & Set_String_MySql(txtDescrTsitcont.Text, True) & "',"
        ' The picker's date is written as a yyyy-MM-dd literal, for example 2020-03-05,
        ' independent of the machine's display format.
        sql = sql & "`dat_imo`='" & Format(dtpDat_imo.Value, "yyyy-MM-dd") & "',"
        ' The Boolean is concatenated as True or False, giving for example `aber_crg`= True, which
        ' MySQL reads as 1 or 0.
        sql = sql & "`aber_crg`= " & chkAber_crg.Checked & ", "
        sql = sql & "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"

        If txtId.Text.Length > 0 Then
            ' Without this clause the update would rewrite every row of the table, so it must stay
            ' paired with the update verb chosen above.
            sql = sql & " where `id` =" & txtId.Text
        End If

        ' The success message and the id capture happen only when Execute reports success; on
        ' failure the form keeps its values for another attempt.
        If (Execute(sql, True, True, 0)) Then

            If txtId.Text.Length = 0 Then
                ' Storing the new id makes the next Salvar on this form update the same row
                ' instead of inserting a duplicate, and enables Excluir for it.
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If

            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")

        End If

    End Sub

#End Region

#Region "BOTAO LIMPAR"

    ''' <summary>
    ''' Empties one lookup group so that Salvar writes blank code and description values for it,
    ''' then returns focus to the group's code box.
    ''' </summary>
    Private Sub btLimparClasseTensao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLimparClasseTensao.Click
        ' The hidden id is cleared together with the visible code and description fields.
        txtIdTclaten.Clear()
        txtCodIdTclaten.Clear()
        txtTenTclaten.Clear()
        txtDescrTclaten.Clear()
        txtCodIdTclaten.Focus()
    End Sub

    Private Sub btLimparEloFusivel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLimparEloFusivel.Click
        txtIdTcapelfu.Clear()
        txtCodIdTcapelfu.Clear()
        txtDescrTcapelfu.Clear()
        txtCodIdTcapelfu.Focus()
    End Sub

    Private Sub btLimparMeioIsolante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLimparMeioIsolante.Click
        txtIdTmeiiso.Clear()
        txtCodIdTmeiiso.Clear()
        txtDescrTmeiiso.Clear()
        txtCodIdTmeiiso.Focus()
    End Sub

    Private Sub btLimparFasesConexao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLimparFasesConexao.Click
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
        txtQuant_fiosTfascon.Clear()
        txtFasesTfascon.Clear()
        txtCodIdTfascon.Focus()
    End Sub

    Private Sub btLimparCorrenteNominal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLimparCorrenteNominal.Click
        txtIdTcor.Clear()
        txtCodIdTcor.Clear()
        txtCorrTcor.Clear()
        txtDescrTcor.Clear()
        txtCodIdTcor.Focus()
    End Sub

    Private Sub btLimparSituacaoContabil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

#End Region

#Region "FORM KEY DOWN CODIGOS"

    ''' <summary>
    ''' Each lookup code box follows the same pattern: F3 opens that group's search, and Enter looks
    ''' up the typed code. Unlike Localizar, a miss leaves the rest of the form untouched.
    ''' </summary>
    Private Sub txtCodIdTclaten_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTclaten.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            PesquisarClasseTensao(Me, "LocalizarClasseTensao", "")

        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True

            ' A blank code is ignored, so Enter on an empty box keeps whatever the group currently
            ' shows.
            If txtCodIdTclaten.Text <> "" Then LocalizarClasseTensao(txtCodIdTclaten.Text)

        End If

    End Sub

    Private Sub txtCodIdTcapelfu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTcapelfu.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")

        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True

            If txtCodIdTcapelfu.Text <> "" Then LocalizarEloFusivel(txtCodIdTcapelfu.Text)

        End If

    End Sub

    Private Sub txtCodIdTmeiiso_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTmeiiso.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            PesquisarMeioIsolante(Me, "LocalizarMeioIsolante", "")

        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True

            If txtCodIdTmeiiso.Text <> "" Then LocalizarMeioIsolante(txtCodIdTmeiiso.Text)

        End If

    End Sub

    Private Sub txtCodIdTfascon_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTfascon.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")

        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True

            If txtCodIdTfascon.Text <> "" Then LocalizarFasesConexao(txtCodIdTfascon.Text)

        End If

    End Sub

    Private Sub txtCodIdTcor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTcor.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")

        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True

            If txtCodIdTcor.Text <> "" Then LocalizarCorrenteNominal(txtCodIdTcor.Text)
        End If

    End Sub

    Private Sub txtCodIdTsitcont_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTsitcont.KeyDown

        If e.KeyCode = Keys.F3 Then

            e.SuppressKeyPress = True
            PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")

        End If

        If e.KeyCode = Keys.Enter Then

            e.SuppressKeyPress = True

            If txtCodIdTsitcont.Text <> "" Then LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
        End If

    End Sub

#End Region

#Region "FORM KEY DOWN"

    ''' <summary>
    ''' Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E run the same code as the Novo, Salvar, Pesquisar and
    ''' Excluir buttons through PerformClick. The form's KeyDown sees these keys while a child
    ''' control has focus only if KeyPreview is enabled.
    ''' </summary>
    Private Sub frmCadastroEquipSeccionador_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.Control = True Then

            Select Case e.KeyCode

                Case Keys.N

                    e.SuppressKeyPress = True
                    btNovo.PerformClick()

                Case Keys.S

                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()

                Case Keys.L

                    e.SuppressKeyPress = True
                    btPesquisar.PerformClick()

                Case Keys.E

                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()

            End Select

        Else

            ' Escape closes the form through the Fechar button. Any other key without Ctrl is left
            ' to its normal handling.
            Select Case e.KeyCode

                Case Keys.Escape

                    e.SuppressKeyPress = True
                    btFechar.PerformClick()

            End Select

        End If

    End Sub

#End Region

#Region "CARREGA FORMULARIO"

    Private Sub frmCadastroEquipSeccionador_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form must be shown with an owner. With no owner, Owner is Nothing and reading its
        ' Icon throws during Load.
        Me.Icon = Owner.Icon
    End Sub

#End Region

End Class
