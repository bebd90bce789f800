' Edits one record of the `eqcr` table in the Integracao.BD_Bdgd database: a record is loaded by
' its cod_id, edited in the text boxes, then inserted, updated or deleted by id. Each record
' points to a substation row from `sub` and a situação contábil row from `tsitcont` in
' Integracao.BD_Dda_Nss, and copies their id, code and description into its own columns. txtId is
' the shared state that picks the mode: empty means a new record and an insert, filled means an
' update or delete of that id. Lookups start from the search module, from F3 or Enter in the code
' boxes, or from Ctrl shortcuts that click the same buttons.
Imports Falcon_Sup.Mod_Hand
Imports ADODB
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports System.Windows.Forms

Public Class frmCadastroEquipCompReativo

    'Valores default ao abrir o formulário.
    Dim tabela As String = "eqcr"

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    'Localizar uma subestação.
    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        ' The callback is named by a string, so renaming LocalizarSubestacao is not checked by the
        ' compiler and would break this link.
        modPesquisa.PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub
    ''' <summary>
    ''' Fills the three substation boxes from the `sub` row whose cod_id matches. Salvar also calls
    ''' it to resolve an id when the code was typed rather than picked. If the query itself fails,
    ''' the boxes are left as they were.
    ''' </summary>
    Public Sub LocalizarSubestacao(idCodigo As String)

        Dim SQL_String As String = "select * from " & Integracao.BD_Bdgd & ".`sub` " & _
            "where `cod_id` = '" & Set_String_MySql(idCodigo, True) & "'"

        Dim Db_Rst As New ADODB.Recordset

        If Query_Consult(SQL_String, Db_Rst, True, True) Then
            If Db_Rst.RecordCount > 0 Then
                txtIdSub.Text = Set_String_MySql(CStr(Db_Rst.Fields("id").Value), False)
                txtCodIdSub.Text = CStr(ValidarCampo(Db_Rst.Fields("cod_id"), ""))
                txtNomSub.Text = CStr(ValidarCampo(Db_Rst.Fields("nom"), ""))
            Else
                ' The typed code stays in txtCodIdSub while the id is cleared, so Salvar later
                ' finds no id and refuses to save.
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If

    End Sub

    'Localizar uma situação contábil.
    Private Sub btLocalizaSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoContabil.Click
        modPesquisa.PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
    End Sub
    ''' <summary>
    ''' Same pattern as LocalizarSubestacao, but reading `tsitcont` from the Integracao.BD_Dda_Nss
    ''' database and filling the situação contábil boxes.
    ''' </summary>
    Public Sub LocalizarSituacaoContabil(idCodigo As String)

        Dim SQL_String As String = "select * from " & Integracao.BD_Dda_Nss & ".`tsitcont` " & _
            "where `cod_id` = '" & Set_String_MySql(idCodigo, True) & "'"

        Dim Db_Rst As New ADODB.Recordset

        If Query_Consult(SQL_String, Db_Rst, True, True) Then
            If Db_Rst.RecordCount > 0 Then
                txtIdTsitcont.Text = Set_String_MySql(CStr(Db_Rst.Fields("id").Value), False)
                txtCodIdTsitcont.Text = CStr(ValidarCampo(Db_Rst.Fields("cod_id"), ""))
                txtDescrTsitcont.Text = CStr(ValidarCampo(Db_Rst.Fields("descr"), ""))
            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If
        End If

    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub 'Realizar a exclusão.
    Private Sub Excluir()

        ' Deletion needs a loaded record, because the id is taken from txtId. On a new, unsaved
        ' form nothing happens.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = MsgBoxResult.Yes Then

                'Preparar uma msg de SQL
                Dim SQLString As String = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text

                'Executar a query
                Dim applied As Integer = 0
                ' The form is cleared after this call, and focus returns to the code box for the
                ' next entry.
                Call Execute(SQLString, True, True, applied)

                'Limpar valores da tela
                Form_Clear(Me)

                'Setar o comando no primeiro campo.
                txtCod_id.Select()

            End If
        End If

    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        modPesquisa.PesquisarEquipCompReativo(Me, "Localizar", "")
    End Sub 'Localizar. 
    ''' <summary>
    ''' Loads the `eqcr` row whose cod_id equals the given code into every box. Called back by the
    ''' search module by name and by Enter in txtCod_id.
    ''' </summary>
    Sub Localizar(idcodigo As String)

        Dim SQLString As String = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` " & _
            "where `cod_id`= '" & Set_String_MySql(idcodigo, True) & "'"

        Dim rst As New ADODB.Recordset

        ' The form is cleared before the query, so when no row matches, no field is refilled from
        ' this code.
        Form_Clear(Me)

        If Query_Consult(SQLString, rst, True, True) Then
            If rst.RecordCount > 0 Then
                ' The id is shown zero-padded to five digits: id 42 appears as 00042. Salvar and
                ' Excluir put this text straight into `where id=`, where MySQL compares 00042 as
                ' the number 42.
                txtId.Text = Format(rst.Fields("id").Value, "00000")
                txtCod_id.Text = CStr(ValidarCampo(rst.Fields("cod_id"), ""))
                txtDist.Text = CStr(ValidarCampo(rst.Fields("dist"), ""))
                txtPac_1.Text = CStr(ValidarCampo(rst.Fields("pac_1"), ""))
                txtPac_2.Text = CStr(ValidarCampo(rst.Fields("pac_2"), ""))
                txtIdSub.Text = CStr(ValidarCampo(rst.Fields("id_sub"), ""))
                ' The record keeps its own copies of the substation id, code and name, so these
                ' boxes are filled from `eqcr` without querying `sub`.
                txtCodIdSub.Text = CStr(ValidarCampo(rst.Fields("sub"), ""))
                txtNomSub.Text = CStr(ValidarCampo(rst.Fields("ds_sub"), ""))
                txtOdi.Text = CStr(ValidarCampo(rst.Fields("odi"), ""))
                txtTi.Text = CStr(ValidarCampo(rst.Fields("ti"), ""))
                txtCm.Text = CStr(ValidarCampo(rst.Fields("cm"), ""))
                txtTuc.Text = CStr(ValidarCampo(rst.Fields("tuc"), ""))
                txtA1.Text = CStr(ValidarCampo(rst.Fields("a1"), ""))
                txtA2.Text = CStr(ValidarCampo(rst.Fields("a2"), ""))
                txtA3.Text = CStr(ValidarCampo(rst.Fields("a3"), ""))
                txtA4.Text = CStr(ValidarCampo(rst.Fields("a4"), ""))
                txtA5.Text = CStr(ValidarCampo(rst.Fields("a5"), ""))
                txtA6.Text = CStr(ValidarCampo(rst.Fields("a6"), ""))
                txtIduc.Text = CStr(ValidarCampo(rst.Fields("iduc"), ""))
                txtIdTsitcont.Text = CStr(ValidarCampo(rst.Fields("id_tsitcont"), ""))
                txtCodIdTsitcont.Text = CStr(ValidarCampo(rst.Fields("sitcont"), ""))
                txtDescrTsitcont.Text = CStr(ValidarCampo(rst.Fields("ds_tsitcont"), ""))
                ' Unlike the other columns, the date is not passed through ValidarCampo.
                dtpDat_imo.Text = CStr(rst.Fields("dat_imo").Value)
                txtDescr.Text = CStr(ValidarCampo(rst.Fields("descr"), ""))
            End If
        End If

    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        ' F3 opens the record search, and Enter loads the typed code directly. SuppressKeyPress
        ' keeps either key from reaching the text box.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarEquipCompReativo(Me, "Localizar", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If
    End Sub

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub 'Salvar
    ''' <summary>
    ''' Validates, resolves the linked ids, then builds one MySQL statement in `set col=value` form.
    ''' The same column list serves INSERT and UPDATE, and only the head and the where clause
    ''' differ.
    ''' </summary>
    Private Sub Salvar()

        'Testaremos de o código foi informado.
        Dim CamposTexto() As Control = New Control() _
            {txtCod_id,
             txtDist,
             txtPac_1,
             txtCodIdSub,
             txtTi,
             txtCm,
             txtTuc,
             txtA1,
             txtCodIdTsitcont}

        ' TestarCampos returns a message for the required boxes in the array, and any non-empty
        ' text blocks the save. Pac_2, Odi, A2 to A6, Iduc and Descr are not in the array.
        Dim TestandoOsCampos As String = TestarCampos(CamposTexto)

        If TestandoOsCampos.Length > 0 Then
            MsgBox(TestandoOsCampos, MsgBoxStyle.Exclamation, "Atenção")

        Else

            'Buscar os ids quando o código foi digitado sem a pesquisa.
            If txtIdSub.Text.Length = 0 Then LocalizarSubestacao(txtCodIdSub.Text)
            ' Both ids must exist before the statement is built. CDbl on an empty txtIdSub or
            ' txtIdTsitcont below would throw, and this check exits first.
            If txtIdTsitcont.Text.Length = 0 Then LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
            If txtIdSub.Text.Length = 0 OrElse txtIdTsitcont.Text.Length = 0 Then
                MsgBox("Subestação ou situação contábil não encontrada.", MsgBoxStyle.Exclamation, "Atenção")
                Exit Sub
            End If

            'Preparar o comando SQL
            Dim SQLString As String = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

            'Caso Id tenha sido carregado o comando SQL será atualizado os campos.
            If txtId.Text.Length > 0 Then
                ' With a loaded id, the statement becomes an update of that row.
                SQLString = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
            End If

            SQLString &= "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
            SQLString &= "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
            SQLString &= "`pac_1`='" & Set_String_MySql(txtPac_1.Text, True) & "',"
            SQLString &= "`pac_2`='" & Set_String_MySql(txtPac_2.Text, True) & "',"
            ' The two linked ids are written as numbers, unquoted, while every other text column
            ' is quoted.
            SQLString &= "`id_sub`=" & Set_Double_MySql(CDbl(txtIdSub.Text)) & ","
            SQLString &= "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
            SQLString &= "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"
            SQLString &= "`odi`='" & Set_String_MySql(txtOdi.Text, True) & "',"
            SQLString &= "`ti`='" & Set_String_MySql(txtTi.Text, True) & "',"
            SQLString &= "`cm`='" & Set_String_MySql(txtCm.Text, True) & "',"
            SQLString &= "`tuc`='" & Set_String_MySql(txtTuc.Text, True) & "',"
            SQLString &= "`a1`='" & Set_String_MySql(txtA1.Text, True) & "',"
            SQLString &= "`a2`='" & Set_String_MySql(txtA2.Text, True) & "',"
            SQLString &= "`a3`='" & Set_String_MySql(txtA3.Text, True) & "',"
            SQLString &= "`a4`='" & Set_String_MySql(txtA4.Text, True) & "',"
            SQLString &= "`a5`='" & Set_String_MySql(txtA5.Text, True) & "',"
            SQLString &= "`a6`='" & Set_String_MySql(txtA6.Text, True) & "',"
            SQLString &= "`iduc`='" & Set_String_MySql(txtIduc.Text, True) & "',"
            SQLString &= "`id_tsitcont`=" & Set_Double_MySql(CDbl(txtIdTsitcont.Text)) & ","
            SQLString &= "`sitcont`='" & Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
            SQLString &= "`ds_tsitcont`='" & Set_String_MySql(txtDescrTsitcont.Text, True) & "',"
            ' The date picker value is written in year-month-day form, without the time part.
            SQLString &= "`dat_imo`='" & Format(dtpDat_imo.Value, "yyyy-MM-dd") & "',"
            SQLString &= "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"
            If txtId.Text.Length > 0 Then
                ' The where clause is added only for updates. An insert ends after the last
                ' column.
                SQLString &= " where `id`=" & txtId.Text
            End If

            'Executar a query
            Dim applied As Integer = 0
            If Execute(SQLString, True, True, applied) Then
                ' After a successful insert, the new id is stored in txtId, so a second save of
                ' the same form becomes an update instead of a duplicate insert.
                If txtId.Text.Length = 0 Then txtId.Text = CStr(Get_Last_Insert_ID(tabela, ""))
                MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
            End If

        End If

    End Sub 'Realizar a inclusão no banco.

    ''' <summary>
    ''' Clearing the id as well as the code makes Salvar look the substation up again from whatever
    ''' code is typed next.
    ''' </summary>
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub

    ''' <summary>
    ''' Same reset as for the substation, for the situação contábil boxes.
    ''' </summary>
    Private Sub btLimparSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

    ''' <summary>
    ''' Same F3 and Enter handling as txtCod_id, applied to the substation code.
    ''' </summary>
    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then
                LocalizarSubestacao(txtCodIdSub.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter handling, applied to the situação contábil code.
    ''' </summary>
    Private Sub txtCodIdTsitcont_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitcont.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitcont.Text <> "" Then
                LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
            End If
        End If
    End Sub

    Private Sub frmCadastroEquipCompReativo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Shortcuts call PerformClick, so they run exactly the button handlers. A form-level
        ' KeyDown sees keys while a child control has focus only when KeyPreview is enabled.
        If e.Control = True Then
            Select Case e.KeyCode
                Case Keys.N
                    'Ctrl + N = Novo Registro'
                    e.SuppressKeyPress = True
                    btNovo.PerformClick()
                Case Keys.S
                    'Ctrl + S = Salvar'
                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()
                Case Keys.L
                    'Ctrl + L = Localizar Registro'
                    e.SuppressKeyPress = True
                    btPesquisar.PerformClick()
                Case Keys.E
                    'Ctrl + E = Excluir Registro'
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    'Esc'
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub frmCadastroEquipCompReativo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form expects to be shown with an Owner, and its icon is copied from that owner when
        ' it loads.
        Me.Icon = Me.Owner.Icon
    End Sub

End Class
