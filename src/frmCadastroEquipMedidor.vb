' Edits one row at a time of a measurement-equipment table in the BD_Bdgd database: it loads a row
' by its code, saves it as an insert or an update, and deletes it. The txtId box holds the form's
' record state. When it is empty, Salvar inserts a new row. When it is filled, Salvar updates that
' row and Excluir can delete it. Three lookup groups (unit type, phases/connection and accounting
' situation) copy the id, code and description of a reference row from the BD_Dda_Nss database
' into the form. Salvar then writes those values into the main row alongside the foreign ids.
' Search windows are opened through modPesquisa, which receives this form and the name of one of
' its public Localizar methods.
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main

Public Class frmCadastroEquipMedidor

    ''' <summary>
    ''' Table name shared by Localizar, Salvar, Excluir and Get_Last_Insert_ID, so changing it
    ''' redirects all four at once.
    ''' </summary>
    Dim tabela As String = "eqme"

#Region "Controles"

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Private Sub btLocalizaTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLocalizaTipoUnidade.Click
        modPesquisa.PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
    End Sub
    ''' <summary>
    ''' Public so it can be reached by name through modPesquisa, and also called on Enter in
    ''' txtCodIdTuni. If Query_Consult fails, the group's fields are left as they were.
    ''' </summary>
    Public Sub LocalizarTipoUnidade(idCodigo As String)
        Dim Sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tuni` where `cod_id` = '" & Set_String_MySql(idCodigo, True) & "'"
        Dim Rst As New ADODB.Recordset

        If Query_Consult(Sql, Rst) Then
            ' With no match the id and descriptive fields are cleared; the typed code stays.
            If Rst.RecordCount > 0 Then
                ' The reference id is kept as text here. Salvar turns it back into a number with
                ' Set_Double_MySql for the `id_tuni` column.
                txtIdTuni.Text = Set_String_MySql(Rst.Fields("id").Value)
                txtCodIdTuni.Text = ValidarCampo(Rst.Fields("cod_id"))
                txtUnidadeTuni.Text = ValidarCampo(Rst.Fields("unidade"))
                txtDescrTuni.Text = ValidarCampo(Rst.Fields("descr"))
            Else
                txtIdTuni.Clear()
                txtUnidadeTuni.Clear()
                txtDescrTuni.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaFasesConexao_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao.Click
        modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub
    ''' <summary>
    ''' Same pattern as LocalizarTipoUnidade, against the `tfascon` reference table. A failed query
    ''' changes nothing, and a missing code clears all but the typed code.
    ''' </summary>
    Public Sub LocalizarFasesConexao(idcodigo As String)
        Dim Sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Set_String_MySql(idcodigo, True) & "'"
        Dim Rst As New ADODB.Recordset

        If Query_Consult(Sql, Rst) Then
            If Rst.RecordCount > 0 Then
                txtIdTfascon.Text = Set_String_MySql(Rst.Fields("id").Value)
                txtCodIdTfascon.Text = ValidarCampo(Rst.Fields("cod_id"))
                txtQuant_fiosTfascon.Text = ValidarCampo(Rst.Fields("quant_fios"))
                txtFasesTfascon.Text = ValidarCampo(Rst.Fields("fases"))
            Else
                txtIdTfascon.Clear()
                txtQuant_fiosTfascon.Clear()
                txtFasesTfascon.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoContabil.Click
        modPesquisa.PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
    End Sub
    ''' <summary>
    ''' Same pattern again for the `tsitcont` reference table, which fills only id, code and
    ''' description.
    ''' </summary>
    Public Sub LocalizarSituacaoContabil(idCodigo As String)
        Dim Sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & Set_String_MySql(idCodigo, True) & "'"
        Dim Rst As New ADODB.Recordset

        If Query_Consult(Sql, Rst) Then
            If Rst.RecordCount > 0 Then
                txtIdTsitcont.Text = Set_String_MySql(Rst.Fields("id").Value)
                txtCodIdTsitcont.Text = ValidarCampo(Rst.Fields("cod_id"))
                txtDescrTsitcont.Text = ValidarCampo(Rst.Fields("descr"))
            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub
    ''' <summary>
    ''' Runs only when txtId is filled, meaning a row was loaded or already saved, and only after
    ''' the user answers Yes. On success the form is cleared, which also empties txtId, so the next
    ''' save becomes an insert.
    ''' </summary>
    Private Sub Excluir()
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", vbQuestion + vbYesNo, "Exclusão") = vbYes Then
                ' txtId holds zero-padded text such as "00042". Placed unquoted in the WHERE
                ' clause, it is read as the numeric literal 42.
                If Execute("DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text) Then
                    Call Form_Clear(Me)
                    txtCod_id.Select()
                End If
            End If
        End If
    End Sub


    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        modPesquisa.PesquisarEquipMedidor(Me, "Localizar", "")
    End Sub
    ''' <summary>
    ''' The form is cleared before the query. So a code with no matching row, or a failed query,
    ''' leaves an empty form with an empty txtId, and the next save inserts rather than updates.
    ''' </summary>
    Public Sub Localizar(idcodigo As String)
        Dim Sql As String
        Dim Rst As New ADODB.Recordset

        Sql = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Set_String_MySql(idcodigo, True) & "'"

        Call Form_Clear(Me)

        If Query_Consult(Sql, Rst) Then
            If Rst.RecordCount > 0 Then
                ' Pads the id to five digits, for example 42 becomes "00042". Salvar and Excluir
                ' use this text directly as a numeric literal.
                txtId.Text = Format(Rst.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(Rst.Fields("cod_id"))
                txtDist.Text = ValidarCampo(Rst.Fields("dist"))
                txtPac.Text = ValidarCampo(Rst.Fields("pac"))
                ' The lookup groups are refilled from the copies stored in this row, not re-read
                ' from the reference tables.
                txtIdTuni.Text = ValidarCampo(Rst.Fields("id_tuni"))
                txtCodIdTuni.Text = ValidarCampo(Rst.Fields("tip_unid"))
                txtUnidadeTuni.Text = ValidarCampo(Rst.Fields("unidade_tuni"))
                txtDescrTuni.Text = ValidarCampo(Rst.Fields("ds_tuni"))
                txtIdTfascon.Text = ValidarCampo(Rst.Fields("id_tfascon"))
                txtCodIdTfascon.Text = ValidarCampo(Rst.Fields("fas_con"))
                txtQuant_fiosTfascon.Text = ValidarCampo(Rst.Fields("quant_fios_tfascon"))
                txtFasesTfascon.Text = ValidarCampo(Rst.Fields("fases_tfascon"))
                txtTipmed.Text = ValidarCampo(Rst.Fields("tipmed"))
                txtOdi.Text = ValidarCampo(Rst.Fields("odi"))
                txtTi.Text = ValidarCampo(Rst.Fields("ti"))
                txtCm.Text = ValidarCampo(Rst.Fields("cm"))
                txtTuc.Text = ValidarCampo(Rst.Fields("tuc"))
                txtA1.Text = ValidarCampo(Rst.Fields("a1"))
                txtA2.Text = ValidarCampo(Rst.Fields("a2"))
                txtA3.Text = ValidarCampo(Rst.Fields("a3"))
                txtA4.Text = ValidarCampo(Rst.Fields("a4"))
                txtA5.Text = ValidarCampo(Rst.Fields("a5"))
                txtA6.Text = ValidarCampo(Rst.Fields("a6"))
                txtIdTsitcont.Text = ValidarCampo(Rst.Fields("id_tsitcont"))
                txtCodIdTsitcont.Text = ValidarCampo(Rst.Fields("sitcont"))
                txtDescrTsitcont.Text = ValidarCampo(Rst.Fields("ds_tsitcont"))
                dtpDat_imo.Text = Rst.Fields("dat_imo").Value
                txtDescr.Text = ValidarCampo(Rst.Fields("descr"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' F3 opens the search window and Enter loads the typed code. SuppressKeyPress keeps the key
    ''' from reaching the text box. Enter on an empty box does nothing.
    ''' </summary>
    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarEquipMedidor(Me, "Localizar", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing the form also empties txtId, which switches Salvar to insert mode.
    ''' </summary>
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Call Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub
    Private Sub Salvar()
        ' Controls checked by TestarCampos. Its returned text, when non-empty, is shown to the
        ' user and stops the save.
        Dim objs() As Control = {txtCod_id, txtDist, txtPac, txtCodIdTuni, txtCodIdTfascon, txtTipmed, txtTi, txtCm, txtTuc, txtA1, txtCodIdTsitcont}
        Dim Sql As String
        Dim Campos As String = TestarCampos(objs)

        If Campos.Length > 0 Then
            MsgBox(Campos, vbExclamation + vbOKOnly, "Atenção")
        Else
            ' Trim returns a string, and VB converts it to a number for these comparisons. "1" and
            ' "2" pass, while "0" or "3" are rejected and focus returns to the field.
            If Trim(txtTipmed.Text) < 1 Or Trim(txtTipmed.Text) > 2 Then
                MsgBox("O campo ""Tipo de Medição"" esta com o valor invalido!", vbExclamation + vbOKOnly, "Atenção")
                txtTipmed.Select()
            Else
                'grava tabela
                Sql = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
                ' One builder serves both cases because MySQL's INSERT ... SET uses the same
                ' column list as UPDATE ... SET. Only this prefix and the WHERE clause added later
                ' differ.
                If txtId.Text.Length > 0 Then Sql = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
                Sql = Sql & "`cod_id`='" & Set_String_MySql(txtCod_id.Text) & "',"
                Sql = Sql & "`dist`='" & Set_String_MySql(txtDist.Text) & "',"
                Sql = Sql & "`pac`='" & Set_String_MySql(txtPac.Text) & "',"
                ' Numeric columns go through Set_Double_MySql and are written without quotes. Text
                ' columns go through Set_String_MySql inside quotes.
                Sql = Sql & "`id_tuni`=" & Set_Double_MySql(txtIdTuni.Text) & ","
                Sql = Sql & "`tip_unid`='" & Set_String_MySql(txtCodIdTuni.Text) & "',"
                Sql = Sql & "`unidade_tuni`='" & Set_String_MySql(txtUnidadeTuni.Text) & "',"
                Sql = Sql & "`ds_tuni`='" & Set_String_MySql(txtDescrTuni.Text) & "',"
                Sql = Sql & "`id_tfascon`=" & Set_Double_MySql(txtIdTfascon.Text) & ","
                Sql = Sql & "`fas_con`='" & Set_String_MySql(txtCodIdTfascon.Text) & "',"
                Sql = Sql & "`quant_fios_tfascon`=" & Set_Double_MySql(txtQuant_fiosTfascon.Text) & ","
                Sql = Sql & "`fases_tfascon`=" & Set_Double_MySql(txtFasesTfascon.Text) & ","
                Sql = Sql & "`tipmed`=" & Set_Double_MySql(txtTipmed.Text) & ","
                Sql = Sql & "`odi`='" & Set_String_MySql(txtOdi.Text) & "',"
                Sql = Sql & "`ti`='" & Set_String_MySql(txtTi.Text) & "',"
                Sql = Sql & "`cm`='" & Set_String_MySql(txtCm.Text) & "',"
                Sql = Sql & "`tuc`='" & Set_String_MySql(txtTuc.Text) & "',"
                Sql = Sql & "`a1`='" & Set_String_MySql(txtA1.Text) & "',"
                Sql = Sql & "`a2`='" & Set_String_MySql(txtA2.Text) & "',"
                Sql = Sql & "`a3`='" & Set_String_MySql(txtA3.Text) & "',"
                Sql = Sql & "`a4`='" & Set_String_MySql(txtA4.Text) & "',"
                Sql = Sql & "`a5`='" & Set_String_MySql(txtA5.Text) & "',"
                Sql = Sql & "`a6`='" & Set_String_MySql(txtA6.Text) & "',"
                Sql = Sql & "`id_tsitcont`=" & Set_Double_MySql(txtIdTsitcont.Text) & ","
                Sql = Sql & "`sitcont`='" & Set_String_MySql(txtCodIdTsitcont.Text) & "',"
                Sql = Sql & "`ds_tsitcont`='" & Set_String_MySql(txtDescrTsitcont.Text) & "',"
                ' Written in year-month-day order, the date literal form MySQL reads, whatever the
                ' machine's regional date format.
                Sql = Sql & "`dat_imo`='" & Format(dtpDat_imo.Value, "yyyy-MM-dd") & "',"
                Sql = Sql & "`descr`='" & Set_String_MySql(txtDescr.Text) & "'"
                ' The WHERE clause is added only for updates. An insert has no target row.
                If txtId.Text.Length > 0 Then Sql = Sql & " where `id`=" & txtId.Text
                If Execute(Sql) Then
                    ' After an insert, the new id is stored in txtId, so saving again updates the
                    ' same row instead of inserting a second one. This id is not zero-padded the
                    ' way Localizar pads it.
                    If txtId.Text.Length = 0 Then txtId.Text = Get_Last_Insert_ID(tabela)
                    MsgBox("Registro salvo com sucesso.", vbInformation + vbOKOnly, "Salvo.")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets SomenteInteger filter each key typed into txtTipmed before it reaches the box.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTipmed.KeyPress
        SomenteInteger(e.KeyChar, sender)
    End Sub

    ''' <summary>
    ''' Empties the whole unit-type group, including the stored reference id, then focuses the code
    ''' box so a new code can be entered with Enter or F3.
    ''' </summary>
    Private Sub btLimparTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLimparTipoUnidade.Click
        txtIdTuni.Clear()
        txtCodIdTuni.Clear()
        txtUnidadeTuni.Clear()
        txtDescrTuni.Clear()
        txtCodIdTuni.Focus()
    End Sub

    ''' <summary>
    ''' Same reset for the phases/connection group.
    ''' </summary>
    Private Sub btLimparFasesConexao_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao.Click
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
        txtQuant_fiosTfascon.Clear()
        txtFasesTfascon.Clear()
        txtCodIdTfascon.Focus()
    End Sub

    ''' <summary>
    ''' Same reset for the accounting-situation group.
    ''' </summary>
    Private Sub btLimparSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

    Private Sub txtCodIdTuni_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTuni.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTuni.Text <> "" Then
                LocalizarTipoUnidade(txtCodIdTuni.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTfascon_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon.Text <> "" Then
                LocalizarFasesConexao(txtCodIdTfascon.Text)
            End If
        End If
    End Sub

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

    ''' <summary>
    ''' Form-wide shortcuts: Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E, plus Esc to close. A form's KeyDown
    ''' sees keys typed into child controls only when its KeyPreview property is on. PerformClick
    ''' routes each shortcut through the button's own handler, so it behaves exactly like a click.
    ''' </summary>
    Private Sub frmCadastroEquipMedidor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

#End Region

#Region "Load"

    ''' <summary>
    ''' Copies the owner's icon, so the form must be shown with an owner. If Owner is Nothing, this
    ''' line throws during Load.
    ''' </summary>
    Private Sub frmCadastroEquipMedidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = Owner.Icon
    End Sub

#End Region


End Class
