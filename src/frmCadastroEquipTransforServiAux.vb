' Maintains rows of the table named in tabela, in the BD_Bdgd database, through a Windows Forms
' screen. Localizar loads a row by its cod_id into the text boxes, Salvar writes them back as an
' insert or an update, and Excluir deletes by id. txtId is the shared state that picks the path:
' when it is empty, Salvar inserts, and when it is filled, Salvar updates and Excluir can delete.
' Three lookup groups (sub, tuni, tsitcont) turn a typed code into a hidden id plus descriptive
' text, and Salvar stores both the ids and the texts in the row. Each search is reached by a
' button, F3 or Enter, and the form-level hot keys click the same buttons.
Imports ADODB
Imports Falcon_Sup

Public Class frmCadastroEquipTransforServiAux
    ''' <summary>
    ''' Table name shared by Localizar, Salvar, Excluir and Get_Last_Insert_ID, so changing it moves
    ''' all four to another table in BD_Bdgd.
    ''' </summary>
    Dim tabela As String = "eqtrsx"

    '================================== Procedimentos ao Clicar em um Botão ========================================================
    Private Sub btFechar_Click(sender As System.Object, e As System.EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Private Sub btLocalizaSubestacao_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizaSubestacao.Click
        ' The form and a method name are passed, with the name as a string that matches the public
        ' LocalizarSubestacao below, so renaming either side breaks the link between them.
        PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub
    ''' <summary>
    ''' Looks up one row of the sub table in BD_Bdgd by exact cod_id and fills the three substation
    ''' boxes. If Query_Consult returns False, nothing on the form changes.
    ''' </summary>
    Public Sub LocalizarSubestacao(idCodigo As String)
        Dim Vsql As String
        Dim rs As ADODB.Recordset = New ADODB.Recordset
        Dim Param As Boolean

        Param = True

        Vsql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`sub` " & _
               "where `cod_id` = '" & Clas_Main.Set_String_MySql(idCodigo, True) & "'"

        If Clas_MySQL.Query_Consult(Vsql, rs, True, Param) = True Then
            ' When no row matches, the hidden id and the name are cleared; the typed code stays.
            If rs.RecordCount > 0 Then
                ' The hidden id goes through Set_String_MySql with False instead of ValidarCampo,
                ' and Salvar later reads it back with Set_Double_MySql as id_sub.
                txtIdSub.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdSub.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtNomSub.Text = Clas_Main.ValidarCampo(rs.Fields("nom"), "")
            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTipoUnidade_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizaTipoUnidade.Click
        PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
    End Sub
    ''' <summary>
    ''' Same pattern as LocalizarSubestacao, but the tuni table is read from BD_Dda_Nss, not
    ''' BD_Bdgd. Salvar stores unidade and descr as unidade_tuni and ds_tuni.
    ''' </summary>
    Public Sub LocalizarTipoUnidade(idCodigo As String)
        Dim Vsql As String
        Dim rs As ADODB.Recordset = New ADODB.Recordset
        Dim Param As Boolean

        Param = True

        Vsql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tuni` " & _
               "where `cod_id` = '" & Clas_Main.Set_String_MySql(idCodigo, True) & "'"

        If Clas_MySQL.Query_Consult(Vsql, rs, True, Param) = True Then
            If rs.RecordCount > 0 Then
                txtIdTuni.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTuni.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtUnidadeTuni.Text = Clas_Main.ValidarCampo(rs.Fields("unidade"), "")
                txtDescrTuni.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            Else
                txtIdTuni.Clear()
                txtUnidadeTuni.Clear()
                txtDescrTuni.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSituacaoContabil_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizaSituacaoContabil.Click
        PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
    End Sub
    ''' <summary>
    ''' Resolves a code against the tsitcont table, also in BD_Dda_Nss. Salvar stores its id and
    ''' descr as id_tsitcont and ds_tsitcont.
    ''' </summary>
    Public Sub LocalizarSituacaoContabil(idCodigo As String)
        Dim Vsql As String
        Dim rs As ADODB.Recordset = New ADODB.Recordset
        Dim Param As Boolean

        Param = True

        Vsql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitcont` " & _
               "where `cod_id` = '" & Clas_Main.Set_String_MySql(idCodigo, True) & "'"

        If Clas_MySQL.Query_Consult(Vsql, rs, True, Param) = True Then
            If rs.RecordCount > 0 Then
                txtIdTsitcont.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTsitcont.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtDescrTsitcont.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If
        End If
    End Sub

    '================================== Procedimentos ao Clicar em Excluir =========================================================
    Private Sub btExcluir_Click(sender As System.Object, e As System.EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub
    Private Sub Excluir()
        Dim Vsql As String
        ' Deletion needs a loaded record. In this form txtId is filled only by Localizar or by a
        ' successful insert in Salvar, so on an unsaved entry nothing happens.
        If Len(txtId.Text) > 0 Then

            If MsgBox("Deseja excluir o registro selecionado?", vbQuestion + vbYesNo, "Exclusão") = vbYes Then

                ' txtId holds zero-padded text such as 00042, and Set_Double_MySql turns it into
                ' the numeric literal for the WHERE clause.
                Vsql = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & Clas_Main.Set_Double_MySql(txtId.Text)

                Clas_MySQL.Execute(Vsql, True, True, 0)
                ' After the delete the form is emptied and focus returns to the code box, ready
                ' for the next entry.
                Form_Clear(Me)

                txtCod_id.Select()
            End If
        End If
    End Sub

    '================================== Procedimentos ao Clicar em Pesquisar = =====================================================
    Private Sub btPesquisar_Click(sender As System.Object, e As System.EventArgs) Handles btPesquisar.Click
        PesquisarEquipTransfServAux(Me, "Localizar", "")
    End Sub
    ''' <summary>
    ''' Loads the row whose cod_id equals idcodigo into every field, including the stored copies of
    ''' the lookup texts, so no lookup query runs here.
    ''' </summary>
    Public Sub Localizar(idcodigo As String) 'instrução de localização
        Dim Vsql As String
        Dim rs As ADODB.Recordset = New ADODB.Recordset
        Dim Param As Boolean

        Param = True

        Vsql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` " & _
               "where `cod_id`= '" & Clas_Main.Set_String_MySql(idcodigo, True) & "'"

        ' Form_Clear runs before the query, so whatever it resets stays reset when no row matches
        ' or the query fails.
        Form_Clear(Me)

        If Clas_MySQL.Query_Consult(Vsql, rs, True, Param) = True Then
            If rs.RecordCount > 0 Then
                ' The id is shown with at least five digits: 42 becomes 00042, while 123456 stays
                ' 123456. Update and delete parse it back to a number.
                txtId.Text = Format(rs.Fields("id").Value, "00000")
                txtCod_id.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtDist.Text = Clas_Main.ValidarCampo(rs.Fields("dist"), "")
                txtIdSub.Text = Clas_Main.ValidarCampo(rs.Fields("id_sub"), "")
                txtCodIdSub.Text = Clas_Main.ValidarCampo(rs.Fields("sub"), "")
                txtNomSub.Text = Clas_Main.ValidarCampo(rs.Fields("ds_sub"), "")
                txtIdTuni.Text = Clas_Main.ValidarCampo(rs.Fields("id_tuni"), "")
                txtCodIdTuni.Text = Clas_Main.ValidarCampo(rs.Fields("tip_unid"), "")
                txtUnidadeTuni.Text = Clas_Main.ValidarCampo(rs.Fields("unidade_tuni"), "")
                txtDescrTuni.Text = Clas_Main.ValidarCampo(rs.Fields("ds_tuni"), "")
                txtOdi.Text = Clas_Main.ValidarCampo(rs.Fields("odi"), "")
                txtTi.Text = Clas_Main.ValidarCampo(rs.Fields("ti"), "")
                txtCm.Text = Clas_Main.ValidarCampo(rs.Fields("cm"), "")
                txtTuc.Text = Clas_Main.ValidarCampo(rs.Fields("tuc"), "")
                txtA1.Text = Clas_Main.ValidarCampo(rs.Fields("a1"), "")
                txtA2.Text = Clas_Main.ValidarCampo(rs.Fields("a2"), "")
                txtA3.Text = Clas_Main.ValidarCampo(rs.Fields("a3"), "")
                txtA4.Text = Clas_Main.ValidarCampo(rs.Fields("a4"), "")
                txtA5.Text = Clas_Main.ValidarCampo(rs.Fields("a5"), "")
                txtA6.Text = Clas_Main.ValidarCampo(rs.Fields("a6"), "")
                txtIduc.Text = Clas_Main.ValidarCampo(rs.Fields("iduc"), "")
                txtIdTsitcont.Text = Clas_Main.ValidarCampo(rs.Fields("id_tsitcont"), "")
                txtCodIdTsitcont.Text = Clas_Main.ValidarCampo(rs.Fields("sitcont"), "")
                txtDescrTsitcont.Text = Clas_Main.ValidarCampo(rs.Fields("ds_tsitcont"), "")
                ' The date is assigned through Text from the raw column value, while Salvar reads
                ' it back from Value.
                dtpDat_imo.Text = rs.Fields("dat_imo").Value
                txtDescr.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            End If
        End If
    End Sub

    '================================== Procedimentos ao Pressionar Tecla no campo Codigo =========================================
    Private Sub txtCod_id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCod_id.KeyDown
        ' F3 opens the search dialog, which is handed the name Localizar as its target.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarEquipTransfServAux(Me, "Localizar", "")
        End If
        ' Keys.Enter and Keys.Return are the same value in WinForms, so either test alone would
        ' match. SuppressKeyPress keeps the key from reaching the text box.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            ' Without this check an empty code would still run Localizar, which clears the form
            ' before querying.
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If
    End Sub

    '================================== Procedimentos ao Clicar em Novo ===========================================================
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' Only Form_Clear runs here, so whether the next Salvar inserts depends on txtId being
        ' empty afterwards.
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    '================================== Procedimentos ao Clicar em Salvar =========================================================
    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub
    Private Sub Salvar()
        ' Nine required controls, indexes 0 to 8. Only visible code and data boxes are listed, not
        ' the hidden ids filled by the lookups.
        Dim Campos(0 To 8) As Control
        Dim msg As String
        Dim Vsql As String
        Dim stIns As Boolean = True
        Dim stLog As Boolean = True
        Dim stRet As Integer = 0

        Campos(0) = txtCod_id
        Campos(1) = txtDist
        Campos(2) = txtCodIdSub
        Campos(3) = txtCodIdTuni
        Campos(4) = txtTi
        Campos(5) = txtCm
        Campos(6) = txtTuc
        Campos(7) = txtA1
        Campos(8) = txtCodIdTsitcont

        ' TestarCampos returns an empty string when the listed fields pass. Any other text is
        ' shown to the user and the save stops.
        msg = Clas_Main.TestarCampos(Campos)

        If msg.Length > 0 Then
            MsgBox(msg, vbExclamation + vbOKOnly, "Atenção")
            Exit Sub
        End If

        '-------------------------------------------------------------------------INÍCIO ROTINA DE SALVAR-------------------------------------------------------------
        Vsql = "insert into " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "

        ' MySQL accepts the SET form for both INSERT and UPDATE, so one column list serves both,
        ' and a filled txtId only swaps the verb.
        If Len(txtId.Text) > 0 Then
            Vsql = "update " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If
        Vsql &= "`cod_id`='" & Clas_Main.Set_String_MySql(txtCod_id.Text, True) & "',"
        Vsql &= "`dist`='" & Clas_Main.Set_String_MySql(txtDist.Text, True) & "',"
        ' Ids are written unquoted as numbers through Set_Double_MySql, while codes and texts are
        ' escaped and wrapped in single quotes.
        Vsql &= "`id_sub`=" & Clas_Main.Set_Double_MySql(txtIdSub.Text) & ","
        Vsql &= "`sub`='" & Clas_Main.Set_String_MySql(txtCodIdSub.Text, True) & "',"
        Vsql &= "`ds_sub`='" & Clas_Main.Set_String_MySql(txtNomSub.Text, True) & "',"
        Vsql &= "`id_tuni`=" & Clas_Main.Set_Double_MySql(txtIdTuni.Text) & ","
        Vsql &= "`tip_unid`='" & Clas_Main.Set_String_MySql(txtCodIdTuni.Text, True) & "',"
        Vsql &= "`unidade_tuni`='" & Clas_Main.Set_String_MySql(txtUnidadeTuni.Text, True) & "',"
        Vsql &= "`ds_tuni`='" & Clas_Main.Set_String_MySql(txtDescrTuni.Text, True) & "',"
        Vsql &= "`odi`='" & Clas_Main.Set_String_MySql(txtOdi.Text, True) & "',"
        Vsql &= "`ti`='" & Clas_Main.Set_String_MySql(txtTi.Text, True) & "',"
        Vsql &= "`cm`='" & Clas_Main.Set_String_MySql(txtCm.Text, True) & "',"
        Vsql &= "`tuc`='" & Clas_Main.Set_String_MySql(txtTuc.Text, True) & "',"
        Vsql &= "`a1`='" & Clas_Main.Set_String_MySql(txtA1.Text, True) & "',"
        Vsql &= "`a2`='" & Clas_Main.Set_String_MySql(txtA2.Text, True) & "',"
        Vsql &= "`a3`='" & Clas_Main.Set_String_MySql(txtA3.Text, True) & "',"
        Vsql &= "`a4`='" & Clas_Main.Set_String_MySql(txtA4.Text, True) & "',"
        Vsql &= "`a5`='" & Clas_Main.Set_String_MySql(txtA5.Text, True) & "',"
        Vsql &= "`a6`='" & Clas_Main.Set_String_MySql(txtA6.Text, True) & "',"
        Vsql &= "`iduc`='" & Clas_Main.Set_String_MySql(txtIduc.Text, True) & "',"
        Vsql &= "`id_tsitcont`=" & Clas_Main.Set_Double_MySql(txtIdTsitcont.Text) & ","
        Vsql &= "`sitcont`='" & Clas_Main.Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
        Vsql &= "`ds_tsitcont`='" & Clas_Main.Set_String_MySql(txtDescrTsitcont.Text, True) & "',"
        ' The date is written as yyyy-MM-dd text, the form MySQL accepts for DATE columns.
        Vsql &= "`dat_imo`='" & Format(dtpDat_imo.Value, "yyyy-MM-dd") & "',"
        ' This last column has no trailing comma, so a column added after it needs a comma placed
        ' here.
        Vsql &= "`descr`='" & Clas_Main.Set_String_MySql(txtDescr.Text, True) & "'"

        ' The WHERE clause is appended only for an update, and an insert has none.
        If Len(txtId.Text) > 0 Then
            Vsql &= " where `id`=" & Clas_Main.Set_Double_MySql(txtId.Text)
        End If

        ' The id is fetched and the message shown only when Execute returns True. Otherwise the
        ' form keeps its values.
        If Clas_MySQL.Execute(Vsql, stIns, stLog, stRet) = True Then
            If Len(txtId.Text) = 0 Then
                ' Storing the new id means a second Salvar on the same screen updates this row
                ' instead of inserting another.
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If
            MsgBox("Registro salvo com sucesso.", vbInformation + vbOKOnly, "Salvo.")
        End If
    End Sub

    '================================== Procedimentos ao Clicar em Limpar =========================================================
    Private Sub btLimparSubestacao_Click(sender As System.Object, e As System.EventArgs) Handles btLimparSubestacao.Click
        ' The visible boxes and the hidden txtIdSub are cleared here.
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub
    Private Sub btLimparTipoUnidade_Click(sender As System.Object, e As System.EventArgs) Handles btLimparTipoUnidade.Click
        ' The visible boxes and the hidden txtIdTuni are cleared here.
        txtIdTuni.Clear()
        txtCodIdTuni.Clear()
        txtUnidadeTuni.Clear()
        txtDescrTuni.Clear()
        txtCodIdTuni.Focus()
    End Sub
    Private Sub btLimparSituacaoContabil_Click(sender As System.Object, e As System.EventArgs) Handles btLimparSituacaoContabil.Click
        ' The visible boxes and the hidden txtIdTsitcont are cleared here.
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

    '================================== Procedimentos ao Pressionar Tecla no campo Codigo Subestacao ==============================
    Private Sub txtCodIdSub_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdSub.KeyDown
        ' Same F3 and Enter handling as the main code box, but Enter runs LocalizarSubestacao,
        ' which touches only the substation boxes.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then
                LocalizarSubestacao(txtCodIdSub.Text)
            End If
        End If
    End Sub

    '================================== Procedimentos ao Pressionar Tecla no campo Codigo Tipo Unidade ==============================
    Private Sub txtCodIdTuni_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTuni.KeyDown
        ' F3 and Enter here feed only the tuni lookup, and the other fields are left alone.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
        End If
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If txtCodIdTuni.Text <> "" Then
                LocalizarTipoUnidade(txtCodIdTuni.Text)
            End If
        End If
    End Sub

    '================================== Procedimentos ao Pressionar Tecla no campo Codigo Tipo Situação Contabil ==============================
    Private Sub txtCodIdTsitcont_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTsitcont.KeyDown
        ' F3 and Enter here feed only the tsitcont lookup.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
        End If
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If txtCodIdTsitcont.Text <> "" Then
                LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
            End If
        End If
    End Sub

    '================================== Procedimentos ao Pressionar as Teclas Hot-Keys ============================================
    Private Sub frmCadastroEquipTransforServiAux_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' A form-level KeyDown sees keys typed into child controls only when KeyPreview is on. The
        ' hot keys use PerformClick so they take the same path as mouse clicks.
        If (e.Control) Then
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
                case keys.E
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
            End Select
        Else
            ' Without Control, only Escape is handled, and it closes the form through btFechar.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

    '================================== Procedimentos ao Carregar o Fomulario =====================================================
    Private Sub frmCadastroEquipTransforServiAux_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form must be shown with an owner. If Owner is Nothing, reading its Icon throws.
        Me.Icon = Owner.Icon
    End Sub
End Class
