' Maintains records of one table in the BDGD database through a Windows form: a record can be
' looked up by its code, edited, saved and deleted. Three lookup groups (substation, unit type,
' accounting situation) each copy an id, a code and descriptive text from reference tables into
' the form. Localizar loads a record into the controls, and Salvar writes them back. The hidden
' txtId box decides the mode: while it is empty, Salvar inserts a row, and once it holds an id,
' Salvar updates and Excluir may delete. Keyboard handlers route F3, Enter, Ctrl shortcuts and
' Escape to the same methods the buttons call.
Imports Falcon_Sup
Imports ADODB

Public Class frmCadastroEquipSistAterramento
    ''' <summary>
    ''' Table name shared by Localizar, Excluir, Salvar and Get_Last_Insert_ID, so changing it
    ''' points all four at another table in BD_Bdgd.
    ''' </summary>
    Private tabela As String = "eqsiat"

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

#Region "Localizar Subesubestacao"
    ' -----------------------------------------------------------------------------
    ' Localizando Subestações
    ' -----------------------------------------------------------------------------
    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        ' Passes this form and the name of its LocalizarSubestacao method as a string, so that
        ' name must stay in step with the method below.
        Call PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub
    Sub LocalizarSubestacao(idCodigo As String)
        ' Backslashes are doubled and then single quotes are doubled before the code is placed
        ' inside the quoted literal; for example O'Bri\en becomes O''Bri\\en.
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New Recordset
        If Query_Consult(sql, rs, True, True) Then
            ' When no row matches, the id and descriptive fields are cleared; the typed code stays.
            If rs.RecordCount > 0 Then
                txtIdSub.Text = Set_String_MySql(rs!id.Value, False)
                txtCodIdSub.Text = ValidarCampo(rs!cod_id, "")
                txtNomSub.Text = ValidarCampo(rs!nom, "")
            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub
#End Region

#Region "Localizar Tipo Unidade"
    ' -----------------------------------------------------------------------------
    ' Localizando Tipo Unidade
    ' -----------------------------------------------------------------------------
    Private Sub btLocalizaTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLocalizaTipoUnidade.Click
        ' The string argument names LocalizarTipoUnidade on this form, so renaming that method
        ' also requires changing this literal.
        Call PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
    End Sub
    Sub LocalizarTipoUnidade(idCodigo As String)
        ' Unit types come from the BD_Dda_Nss database rather than BD_Bdgd, which holds the
        ' substation and equipment tables.
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tuni` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New Recordset
        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtIdTuni.Text = Set_String_MySql(rs!id.Value, False)
                txtCodIdTuni.Text = ValidarCampo(rs!cod_id, "")
                txtUnidadeTuni.Text = ValidarCampo(rs!unidade, "")
                txtDescrTuni.Text = ValidarCampo(rs!descr, "")
            Else
                txtIdTuni.Clear()
                txtUnidadeTuni.Clear()
                txtDescrTuni.Clear()
            End If
        End If
    End Sub
#End Region

#Region "Localizar Situação Contábil"
    ' -----------------------------------------------------------------------------
    ' Localizar Situação Contábil
    ' -----------------------------------------------------------------------------
    Private Sub btLocalizaSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoContabil.Click
        Call PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
    End Sub
    Sub LocalizarSituacaoContabil(idCodigo As String)
        ' Reads the accounting situation reference from BD_Dda_Nss, using the same quote and
        ' backslash doubling as the other lookups.
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New Recordset
        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtIdTsitcont.Text = Set_String_MySql(rs!id.Value, False)
                txtCodIdTsitcont.Text = ValidarCampo(rs!cod_id, "")
                txtDescrTsitcont.Text = ValidarCampo(rs!descr, "")
            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If
        End If
    End Sub
#End Region

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Call Excluir()
    End Sub
    Private Sub Excluir()
        ' Deletion is possible only after a record has been loaded or saved, because only then
        ' does txtId hold an id.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = MsgBoxResult.Yes Then
                ' Val reads the zero-padded id numerically, so "00042" becomes 42 in WHERE `id` =
                ' 42.
                Call Execute("DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & CLng(Val(txtId.Text)), True, True, 0)
                ' Clearing the form also empties txtId, so the next Salvar inserts a new row
                ' instead of updating the deleted one.
                Call Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' The string "Localizar" names the public method below, which receives the code the user
        ' picks.
        Call PesquisarEquipSistAterramento(Me, "Localizar", "")
    End Sub
    Public Sub Localizar(idcodigo As String)
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New Recordset
        ' The form is cleared before the query, so a code with no matching row leaves every box
        ' empty, including txtId, and a later save inserts.
        Call Form_Clear(Me)
        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                ' The id is shown padded to five digits, for example 42 as "00042"; Excluir and
                ' Salvar turn it back into a number with CLng(Val(...)).
                txtId.Text = Format(rs!id.Value, "00000")
                txtCod_id.Text = ValidarCampo(rs!cod_id, "")
                txtDist.Text = ValidarCampo(rs!dist, "")
                ' The lookup groups are restored from columns copied into this table at save time,
                ' not by querying the reference tables again.
                txtIdSub.Text = ValidarCampo(rs!id_sub, "")
                txtCodIdSub.Text = ValidarCampo(rs!sub, "")
                txtNomSub.Text = ValidarCampo(rs!ds_sub, "")
                txtIdTuni.Text = ValidarCampo(rs!id_tuni, "")
                txtCodIdTuni.Text = ValidarCampo(rs!tip_unid, "")
                txtUnidadeTuni.Text = ValidarCampo(rs!unidade_tuni, "")
                txtDescrTuni.Text = ValidarCampo(rs!ds_tuni, "")
                txtOdi.Text = ValidarCampo(rs!odi, "")
                txtTi.Text = ValidarCampo(rs!ti, "")
                txtCm.Text = ValidarCampo(rs!cm, "")
                txtTuc.Text = ValidarCampo(rs!tuc, "")
                txtA1.Text = ValidarCampo(rs!a1, "")
                txtA2.Text = ValidarCampo(rs!a2, "")
                txtA3.Text = ValidarCampo(rs!a3, "")
                txtA4.Text = ValidarCampo(rs!a4, "")
                txtA5.Text = ValidarCampo(rs!a5, "")
                txtA6.Text = ValidarCampo(rs!a6, "")
                txtIduc.Text = ValidarCampo(rs!iduc, "")
                txtIdTsitcont.Text = ValidarCampo(rs!id_tsitcont, "")
                txtCodIdTsitcont.Text = ValidarCampo(rs!sitcont, "")
                txtDescrTsitcont.Text = ValidarCampo(rs!ds_tsitcont, "")
                txtComp.Text = ValidarCampo(rs!comp, "")
                dtpDat_imo.Text = rs!dat_imo.Value
                txtDescr.Text = ValidarCampo(rs!descr, "")
            End If
        End If
    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' Setting SuppressKeyPress stops the text box from also processing the key.
            e.SuppressKeyPress = True
            Call PesquisarEquipSistAterramento(Me, "Localizar", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty code is ignored, so pressing Enter in a blank box leaves the current form
            ' contents untouched.
            If Not txtCod_id.Text = "" Then
                Call Localizar(txtCod_id.Text)
            End If
        End If
    End Sub

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' Clearing txtId puts the form back in insert mode for the next save.
        Call Form_Clear(Me)
        Call txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Call Salvar()
    End Sub
    Private Sub Salvar()
        ' These ten controls are the required fields; TestarCampos returns a non-empty message
        ' when any of them fails, and the save stops after showing that message.
        Dim obj() As Control = {txtCod_id, txtDist, txtCodIdSub, txtCodIdTuni, txtTi, txtCm, txtTuc, txtA1, txtCodIdTsitcont, txtComp}
        Dim campos As String = TestarCampos(obj)
        If campos.Length > 0 Then
            MsgBox(campos, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        Else
            ' Insert and update share one SET list, because the MySQL INSERT ... SET form accepts
            ' the same column=value pairs as UPDATE.
            Dim sql As String = "insert into " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
            If txtId.Text.Length > 0 Then
                sql = "update " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
            End If
            sql &= "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
            sql &= "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
            ' Id and numeric columns go in unquoted through Set_Double_MySql, while text columns
            ' are wrapped in single quotes.
            sql &= "`id_sub`=" & Set_Double_MySql(txtIdSub.Text) & ","
            sql &= "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
            sql &= "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"
            sql &= "`id_tuni`=" & Set_Double_MySql(txtIdTuni.Text) & ","
            sql &= "`tip_unid`='" & Set_String_MySql(txtCodIdTuni.Text, True) & "',"
            sql &= "`unidade_tuni`='" & Set_String_MySql(txtUnidadeTuni.Text, True) & "',"
            sql &= "`ds_tuni`='" & Set_String_MySql(txtDescrTuni.Text, True) & "',"
            sql &= "`odi`='" & Set_String_MySql(txtOdi.Text, True) & "',"
            sql &= "`ti`='" & Set_String_MySql(txtTi.Text, True) & "',"
            sql &= "`cm`='" & Set_String_MySql(txtCm.Text, True) & "',"
            sql &= "`tuc`='" & Set_String_MySql(txtTuc.Text, True) & "',"
            sql &= "`a1`='" & Set_String_MySql(txtA1.Text, True) & "',"
            sql &= "`a2`='" & Set_String_MySql(txtA2.Text, True) & "',"
            sql &= "`a3`='" & Set_String_MySql(txtA3.Text, True) & "',"
            sql &= "`a4`='" & Set_String_MySql(txtA4.Text, True) & "',"
            sql &= "`a5`='" & Set_String_MySql(txtA5.Text, True) & "',"
            sql &= "`a6`='" & Set_String_MySql(txtA6.Text, True) & "',"
            sql &= "`iduc`='" & Set_String_MySql(txtIduc.Text, True) & "',"
            sql &= "`id_tsitcont`=" & Set_Double_MySql(txtIdTsitcont.Text) & ","
            sql &= "`sitcont`='" & Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
            sql &= "`ds_tsitcont`='" & Set_String_MySql(txtDescrTsitcont.Text, True) & "',"
            sql &= "`comp`=" & Set_Double_MySql(txtComp.Text) & ","
            ' The date picker value is written as yyyy-MM-dd, for example 2020-03-05, without its
            ' time part.
            sql &= "`dat_imo`='" & Format(dtpDat_imo.Value, "yyyy-MM-dd") & "',"
            sql &= "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"
            If txtId.Text.Length > 0 Then
                ' Only updates get a WHERE clause: txtId "00042" produces where `id` =42.
                sql &= " where `id` =" & CLng(Val(txtId.Text))
            End If
            If Execute(sql, True, True, 0) Then
                ' After an insert, storing the new id in txtId switches the form to update mode,
                ' so saving again changes this row instead of adding a duplicate.
                If txtId.Text.Length = 0 Then
                    txtId.Text = Get_Last_Insert_ID(tabela, "")
                End If
                MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only txtComp is filtered this way; its value is later saved unquoted through
    ''' Set_Double_MySql.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtComp.KeyPress
        Call SomenteDouble(e.KeyChar, sender, False)
    End Sub

    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        ' Clearing the id together with the code and name means the saved row will carry no
        ' substation until a new lookup fills the group again.
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        ' Focus returns to the code box, where Enter or F3 starts a new lookup.
        txtCodIdSub.Focus()
    End Sub

    Private Sub btLimparTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLimparTipoUnidade.Click
        txtIdTuni.Clear()
        txtCodIdTuni.Clear()
        txtUnidadeTuni.Clear()
        txtDescrTuni.Clear()
        txtCodIdTuni.Focus()
    End Sub

    Private Sub btLimparSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 opens the same search as the lookup button, and Enter below looks up the typed
            ' code directly.
            Call PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdSub.Text = "" Then
                Call LocalizarSubestacao(txtCodIdSub.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTuni_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTuni.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTuni.Text = "" Then
                Call LocalizarTipoUnidade(txtCodIdTuni.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTsitcont_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitcont.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTsitcont.Text = "" Then
                Call LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
            End If
        End If
    End Sub

    Private Sub frmCadastroEquipSistAterramento_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E trigger the New, Save, Search and Delete buttons, so
        ' the shortcuts follow the same confirmations and checks as clicking.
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
                ' Escape closes the form through the Close button handler.
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub frmCadastroEquipSistAterramento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form must be shown with an owner, because its icon is copied from Owner.
        Me.Icon = Me.Owner.Icon
    End Sub
End Class
