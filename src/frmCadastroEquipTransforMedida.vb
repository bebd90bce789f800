' A Windows Forms maintenance screen for the "eqtrm" table in the Integracao.BD_Bdgd database: a
' record is loaded by its cod_id, edited, then inserted, updated or deleted. Three lookups
' (substation in "sub", unit type in "tuni", accounting situation in "tsitcont") copy the found
' row's id, code and descriptions into the form, and Salvar stores those copies in the record
' itself. txtId is the shared key state: empty means the next save inserts, filled means save
' updates and delete is allowed. Each search helper gets this form and a Localizar method name as
' a plain string, so renaming one of those public methods is not caught by the compiler.
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Public Class frmCadastroEquipTransforMedida

    ''' <summary>
    ''' Table name used by Localizar, Salvar, Excluir and Get_Last_Insert_ID, always inside the
    ''' BD_Bdgd database.
    ''' </summary>
    Dim tabela As String = "eqtrm"

    Private Sub btFechar_Click(sender As System.Object, e As System.EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Private Sub btLocalizaSubestacao_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizaSubestacao.Click
        Call PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub
    ''' <summary>
    ''' Called with a substation code. If no row matches, the hidden id and the name are cleared and
    ''' the typed code stays.
    ''' </summary>
    Public Sub LocalizarSubestacao(idCodigo As String)
        ' Same pattern as the other two lookups, but it queries BD_Bdgd, while unit type and
        ' accounting situation are read from BD_Dda_Nss.
        Dim stSql As String = ""
        Dim myRs As ADODB.Recordset = New ADODB.Recordset

        stSql = "select * from " & Integracao.BD_Bdgd & ".`" & "sub" & "`" & " where `cod_id` = '" & Set_String_MySql(idCodigo, True) & "'"
        ' If Query_Consult returns False, nothing on the form changes.
        If Query_Consult(stSql, myRs, True, True) Then
            If myRs.RecordCount > 0 Then
                ' The hidden id goes through Set_String_MySql with False. Salvar later converts it
                ' with CDbl, so it must hold a number.
                txtIdSub.Text = Set_String_MySql(CStr(myRs.Fields("id").Value), False)
                txtCodIdSub.Text = ValidarCampo(myRs.Fields("cod_id"), "")
                txtNomSub.Text = ValidarCampo(myRs.Fields("nom"), "")
            Else
                ' The code the user typed is left in place so it can be corrected. With the id
                ' cleared, Salvar refuses to save until a lookup succeeds.
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub
    Private Sub btLocalizaTipoUnidade_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizaTipoUnidade.Click
        Call PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
    End Sub
    ''' <summary>
    ''' Looks up a unit type by code in "tuni". A match fills id, code, unit and description; no
    ''' match clears all but the typed code.
    ''' </summary>
    Public Sub LocalizarTipoUnidade(idCodigo As String)
        Dim stSql As String = ""
        Dim myRs As ADODB.Recordset = New ADODB.Recordset

        stSql = "select * from " & Integracao.BD_Dda_Nss & ".`" & "tuni" & "`" & " where `cod_id` = '" & Set_String_MySql(idCodigo, True) & "'"
        If Query_Consult(stSql, myRs, True, True) Then
            If myRs.RecordCount > 0 Then
                txtIdTuni.Text = Set_String_MySql(CStr(myRs.Fields("id").Value), False)
                txtCodIdTuni.Text = ValidarCampo(myRs.Fields("cod_id"), "")
                txtUnidadeTuni.Text = ValidarCampo(myRs.Fields("unidade"), "")
                txtDescrTuni.Text = ValidarCampo(myRs.Fields("descr"), "")
            Else
                txtIdTuni.Clear()
                txtUnidadeTuni.Clear()
                txtDescrTuni.Clear()
            End If
        End If
    End Sub
    Private Sub btLocalizaSituacaoContabil_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizaSituacaoContabil.Click
        Call PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
    End Sub
    ''' <summary>
    ''' Looks up an accounting situation by code in "tsitcont". A match fills id, code and
    ''' description; no match clears the id and description but keeps the code.
    ''' </summary>
    Public Sub LocalizarSituacaoContabil(idCodigo As String)
        Dim stSql As String = ""
        Dim myRs As ADODB.Recordset = New ADODB.Recordset

        stSql = "select * from " & Integracao.BD_Dda_Nss & ".`" & "tsitcont" & "`" & " where `cod_id` = '" & Set_String_MySql(idCodigo, True) & "'"
        If Query_Consult(stSql, myRs, True, True) Then
            If myRs.RecordCount > 0 Then
                txtIdTsitcont.Text = Set_String_MySql(CStr(myRs.Fields("id").Value), False)
                txtCodIdTsitcont.Text = ValidarCampo(myRs.Fields("cod_id"), "")
                txtDescrTsitcont.Text = ValidarCampo(myRs.Fields("descr"), "")
            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If
        End If
    End Sub
    Private Sub btExcluir_Click(sender As System.Object, e As System.EventArgs) Handles btExcluir.Click
        Call Excluir()
    End Sub
    ''' <summary>
    ''' Deletes only when a record is loaded (txtId not empty) and the user answers Yes. Afterwards
    ''' the whole form is cleared, txtId included, so a later save inserts a new record.
    ''' </summary>
    Private Sub Excluir()
        Dim stSql As String
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = MsgBoxResult.Yes Then
                ' txtId is concatenated unquoted. Localizar fills it zero-padded, such as "00042",
                ' which MySQL reads as the number 42.
                stSql = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text
                ' The form is cleared after this call without looking at Execute's return value.
                Execute(stSql, True, True, 0)
                Call Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As System.Object, e As System.EventArgs) Handles btPesquisar.Click
        Call PesquisarEquipTransfMedida(Me, "Localizar", "")
    End Sub
    ''' <summary>
    ''' Loads the record whose cod_id matches. The form is cleared first, so when nothing matches
    ''' every field is left empty, the typed code too, and nothing from the previous record remains.
    ''' </summary>
    Public Sub Localizar(idcodigo As String)
        Dim stSql As String = ""
        Dim myRs As ADODB.Recordset = New ADODB.Recordset

        ' Limpa os campos do formulário.
        Call Form_Clear(Me)

        stSql = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Set_String_MySql(idcodigo, True) & "'"
        If Query_Consult(stSql, myRs, True, True) Then
            If myRs.RecordCount > 0 Then
                ' The id is padded to five digits, for example 42 becomes "00042". Ids longer than
                ' five digits are shown in full.
                txtId.Text = Format(myRs.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(myRs.Fields("cod_id"), "")
                txtDist.Text = ValidarCampo(myRs.Fields("dist"), "")
                txtPac.Text = ValidarCampo(myRs.Fields("pac"), "")
                ' The lookup fields are filled from the copies stored in this record, not queried
                ' again. A later change in "sub", "tuni" or "tsitcont" only shows up after a new
                ' lookup.
                txtIdSub.Text = ValidarCampo(myRs.Fields("id_sub"), "")
                txtCodIdSub.Text = ValidarCampo(myRs.Fields("sub"), "")
                txtNomSub.Text = ValidarCampo(myRs.Fields("ds_sub"), "")
                txtIdTuni.Text = ValidarCampo(myRs.Fields("id_tuni"), "")
                txtCodIdTuni.Text = ValidarCampo(myRs.Fields("tip_unid"), "")
                txtUnidadeTuni.Text = ValidarCampo(myRs.Fields("unidade_tuni"), "")
                txtDescrTuni.Text = ValidarCampo(myRs.Fields("ds_tuni"), "")
                txtOdi.Text = ValidarCampo(myRs.Fields("odi"), "")
                txtTi.Text = ValidarCampo(myRs.Fields("ti"), "")
                txtCm.Text = ValidarCampo(myRs.Fields("cm"), "")
                txtTuc.Text = ValidarCampo(myRs.Fields("tuc"), "")
                txtA1.Text = ValidarCampo(myRs.Fields("a1"), "")
                txtA2.Text = ValidarCampo(myRs.Fields("a2"), "")
                txtA3.Text = ValidarCampo(myRs.Fields("a3"), "")
                txtA4.Text = ValidarCampo(myRs.Fields("a4"), "")
                txtA5.Text = ValidarCampo(myRs.Fields("a5"), "")
                txtA6.Text = ValidarCampo(myRs.Fields("a6"), "")
                txtIduc.Text = ValidarCampo(myRs.Fields("iduc"), "")
                txtIdTsitcont.Text = ValidarCampo(myRs.Fields("id_tsitcont"), "")
                txtCodIdTsitcont.Text = ValidarCampo(myRs.Fields("sitcont"), "")
                txtDescrTsitcont.Text = ValidarCampo(myRs.Fields("ds_tsitcont"), "")
                ' Unlike the other fields, the date is assigned straight from the field value
                ' without going through ValidarCampo.
                dtpDat_imo.Text = myRs.Fields("dat_imo").Value
                txtDescr.Text = ValidarCampo(myRs.Fields("descr"), "")
            End If
        End If
    End Sub

    Private Sub txtCod_id_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' SuppressKeyPress stops F3 and Enter from reaching the text box, so Enter does not
            ' beep or add text.
            e.SuppressKeyPress = True
            Call PesquisarEquipTransfMedida(Me, "Localizar", "")
        End If

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            ' Enter on an empty code does nothing. Otherwise the record is loaded, which replaces
            ' everything on the form.
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If
    End Sub

    Private Sub btNovo_Click(sender As System.Object, e As System.EventArgs) Handles btNovo.Click
        ' Clearing txtId here makes the next Salvar build an insert instead of an update.
        Call Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As System.Object, e As System.EventArgs) Handles btSalvar.Click
        Call Salvar()
    End Sub
    ''' <summary>
    ''' Validates the form, then builds one MySQL "insert ... set" or "update ... set" statement.
    ''' Both use the same column list and differ only in the verb and the WHERE clause.
    ''' </summary>
    Private Sub Salvar()
        Dim sMsg As String
        Dim stSql As String

        ' Required fields handed to TestarCampos. An empty returned message means they passed.
        Dim aControle() As Control = {txtCod_id, txtDist, txtPac, txtCodIdSub, txtCodIdTuni, txtTi, _
                                      txtCm, txtTuc, txtA1, txtCodIdTsitcont}

        sMsg = TestarCampos(aControle)
        ' The three hidden ids are checked only after TestarCampos passes. CDbl on an empty string
        ' throws, and this check keeps the conversions below from reaching it.
        If sMsg.Length = 0 AndAlso (txtIdSub.Text.Length = 0 OrElse txtIdTuni.Text.Length = 0 OrElse txtIdTsitcont.Text.Length = 0) Then
            sMsg = "Localize a subestação, o tipo de unidade e a situação contábil antes de salvar."
        End If
        If sMsg.Length > 0 Then
            MsgBox(sMsg, MsgBoxStyle.Exclamation, "Atenção")
        Else
            stSql = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
            ' A loaded record (txtId not empty) switches the statement to an update of that id.
            If txtId.Text.Length > 0 Then
                stSql = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
            End If
            stSql = stSql & "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
            stSql = stSql & "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
            stSql = stSql & "`pac`='" & Set_String_MySql(txtPac.Text, True) & "',"
            ' The numeric ids are written unquoted through Set_Double_MySql. The codes and
            ' descriptions are quoted strings.
            stSql = stSql & "`id_sub`=" & Set_Double_MySql(CDbl(txtIdSub.Text)) & ","
            stSql = stSql & "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
            stSql = stSql & "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"
            stSql = stSql & "`id_tuni`=" & Set_Double_MySql(CDbl(txtIdTuni.Text)) & ","
            stSql = stSql & "`tip_unid`='" & Set_String_MySql(txtCodIdTuni.Text, True) & "',"
            stSql = stSql & "`unidade_tuni`='" & Set_String_MySql(txtUnidadeTuni.Text, True) & "',"
            stSql = stSql & "`ds_tuni`='" & Set_String_MySql(txtDescrTuni.Text, True) & "',"
            stSql = stSql & "`odi`='" & Set_String_MySql(txtOdi.Text, True) & "',"
            stSql = stSql & "`ti`='" & Set_String_MySql(txtTi.Text, True) & "',"
            stSql = stSql & "`cm`='" & Set_String_MySql(txtCm.Text, True) & "',"
            stSql = stSql & "`tuc`='" & Set_String_MySql(txtTuc.Text, True) & "',"
            stSql = stSql & "`a1`='" & Set_String_MySql(txtA1.Text, True) & "',"
            stSql = stSql & "`a2`='" & Set_String_MySql(txtA2.Text, True) & "',"
            stSql = stSql & "`a3`='" & Set_String_MySql(txtA3.Text, True) & "',"
            stSql = stSql & "`a4`='" & Set_String_MySql(txtA4.Text, True) & "',"
            stSql = stSql & "`a5`='" & Set_String_MySql(txtA5.Text, True) & "',"
            stSql = stSql & "`a6`='" & Set_String_MySql(txtA6.Text, True) & "',"
            stSql = stSql & "`iduc`='" & Set_String_MySql(txtIduc.Text, True) & "',"
            stSql = stSql & "`id_tsitcont`=" & Set_Double_MySql(CDbl(txtIdTsitcont.Text)) & ","
            stSql = stSql & "`sitcont`='" & Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
            stSql = stSql & "`ds_tsitcont`='" & Set_String_MySql(txtDescrTsitcont.Text, True) & "',"
            ' Only the date part of the picker's value is written, as year-month-day text, and the
            ' time is dropped.
            stSql = stSql & "`dat_imo`='" & Format(dtpDat_imo.Value, "yyyy-MM-dd") & "',"
            ' Last column, so no trailing comma. A new column must go before this line, ending
            ' with a comma.
            stSql = stSql & "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"
            If txtId.Text.Length > 0 Then
                ' Same unquoted, possibly zero-padded id as in Excluir. Without this clause the
                ' update would hit every row.
                stSql = stSql & " where `id`=" & txtId.Text
            End If
            If Execute(stSql, True, True, 0) Then
                ' After an insert, the new id is put in txtId so pressing save again updates this
                ' row instead of inserting a copy. This value is not zero-padded, unlike the one
                ' Localizar shows.
                If txtId.Text.Length = 0 Then txtId.Text = CStr(Get_Last_Insert_ID(tabela, ""))
                MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
            End If
        End If

    End Sub

    Private Sub btLimparSubestacao_Click(sender As System.Object, e As System.EventArgs) Handles btLimparSubestacao.Click
        ' Clearing the hidden id as well means Salvar blocks until another substation lookup
        ' succeeds. The two clear handlers below work the same way for their lookups.
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub

    Private Sub btLimparTipoUnidade_Click(sender As System.Object, e As System.EventArgs) Handles btLimparTipoUnidade.Click
        txtIdTuni.Clear()
        txtCodIdTuni.Clear()
        txtUnidadeTuni.Clear()
        txtDescrTuni.Clear()
        txtCodIdTuni.Focus()
    End Sub
    Private Sub btLimparSituacaoContabil_Click(sender As System.Object, e As System.EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

    Private Sub txtCodIdSub_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Same key handling as the main code field: F3 opens the substation search, and Enter
            ' with a non-empty code looks it up directly.
            Call PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then
                LocalizarSubestacao(txtCodIdSub.Text)
            End If
        End If
    End Sub
    Private Sub txtCodIdTuni_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTuni.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 opens the unit type search, and Enter looks up the typed code.
            Call PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
        End If

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If txtCodIdTuni.Text <> "" Then
                LocalizarTipoUnidade(txtCodIdTuni.Text)
            End If
        End If
    End Sub
    Private Sub txtCodIdTsitcont_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTsitcont.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 opens the accounting situation search, and Enter looks up the typed code.
            Call PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
        End If

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If txtCodIdTsitcont.Text <> "" Then
                LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
            End If
        End If
    End Sub

    Private Sub frmCadastroEquipTransforMedida_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Form-wide shortcuts go through PerformClick, so Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E run
        ' the same handlers as the buttons. Esc closes the form. The form's KeyDown only sees keys
        ' typed into child controls when KeyPreview is enabled.
        If e.Control Then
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
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub frmCadastroEquipTransforMedida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The form must be shown with an owner. If Owner is Nothing, reading its Icon throws a
        ' NullReferenceException during Load.
        Icon = Owner.Icon
    End Sub
End Class
