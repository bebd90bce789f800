' Edits rows of the `bar` table in the Integracao.BD_Bdgd database through a Windows form.
' Localizar loads a row by the code typed or picked in txtCod_id, Salvar writes the textboxes back
' as one INSERT or UPDATE, and Excluir deletes by txtId. Four related lookup groups (sub, tten,
' tpos, tsitcont) each have a search button, an F3/Enter key handler and a public Localizar*
' method that fills that group's id, code and description boxes from its own table. txtId is the
' shared state that picks the path: empty means a new row, and non-empty holds the loaded row's
' id, which Salvar and Excluir both read. Every statement is built by string concatenation and run
' through Query_Consult or Execute from the imported modules.
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Public Class frmCadastroBarramento

    ''' <summary>
    ''' Table name inside Integracao.BD_Bdgd, used by Localizar, Salvar, Excluir and
    ''' Get_Last_Insert_ID, so changing it redirects all four.
    ''' </summary>
    Private tabela As String = "bar"
    'Botao Fechar - Form
    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    ' Botao local subestacao
    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        ' Hands the form and the name of LocalizarSubestacao to PesquisarSubestacao; NameOf keeps
        ' that string in step if the method is renamed.
        PesquisarSubestacao(Me, NameOf(LocalizarSubestacao), "")
    End Sub
    ''' <summary>
    ''' Looks up one sub row by exact cod_id in Integracao.BD_Bdgd, whereas the other three lookups
    ''' read Integracao.BD_Dda_Nss. The Enter handler of txtCodIdSub calls it with the typed text.
    ''' </summary>
    Public Sub LocalizarSubestacao(ByVal idCodigo As String)
        ' Backslashes are doubled, then single quotes, so the value stays inside the quoted
        ' literal: a\b'c becomes a\\b''c.
        Dim SQL As String = "select * from " & Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim Rst As New Recordset
        ' If Query_Consult returns False, the three boxes are left as they were.
        If Query_Consult(SQL, Rst, True, True) Then
            ' When no row matches, the id and name are cleared and only the typed code remains.
            If Rst.RecordCount > 0 Then
                ' The id is copied straight from the field, while the code and name go through
                ' ValidarCampo.
                txtIdSub.Text = Rst.Fields("id").Value
                txtCodIdSub.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtNomSub.Text = ValidarCampo(Rst.Fields("nom"), "")
            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub

    'Botao local Posse
    Private Sub btLocalizaPosse_Click(sender As Object, e As EventArgs) Handles btLocalizaPosse.Click
        PesquisarPosse(Me, NameOf(LocalizarPosse), "")
    End Sub
    ''' <summary>
    ''' Same pattern as LocalizarSubestacao, against tpos. A match fills id, code and descr, a miss
    ''' clears id and descr but keeps the typed code, and a failed query changes nothing.
    ''' </summary>
    Public Sub LocalizarPosse(ByVal idCodigo As String)
        Dim SQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tpos` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim Rst As New Recordset
        If Query_Consult(SQL, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTpos.Text = Rst.Fields("id").Value
                txtCodIdTpos.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTpos.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTpos.Clear()
                txtDescrTpos.Clear()
            End If
        End If
    End Sub

    ' Botao local Tensao
    Private Sub btLocalizaTensaoNominal_Click(sender As Object, e As EventArgs) Handles btLocalizaTensaoNominal.Click
        PesquisarTensao(Me, NameOf(LocalizarTensao), "")
    End Sub
    ''' <summary>
    ''' A tten match fills four boxes, including ten in txtTen, which Salvar later writes unquoted
    ''' as ten_tten.
    ''' </summary>
    Public Sub LocalizarTensao(ByVal idCodigo As String)
        Dim SQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim Rst As New Recordset
        If Query_Consult(SQL, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTten.Text = Rst.Fields("id").Value
                txtCodIdTten.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtTen.Text = ValidarCampo(Rst.Fields("ten"), "")
                txtDescrTten.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTten.Clear()
                txtTen.Clear()
                txtDescrTten.Clear()
            End If
        End If
    End Sub

    ' Botao local Situção Contabil
    Private Sub btLocalizaSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoContabil.Click
        PesquisarSituacaoContabil(Me, NameOf(LocalizarSituacaoContabil), "")
    End Sub
    ''' <summary>
    ''' Same pattern against tsitcont, filling id, code and descr of the accounting group.
    ''' </summary>
    Public Sub LocalizarSituacaoContabil(ByVal idCodigo As String)
        Dim SQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim Rst As New Recordset
        If Query_Consult(SQL, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTsitcont.Text = Rst.Fields("id").Value
                txtCodIdTsitcont.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTsitcont.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If
        End If
    End Sub

    ' Botao excluir
    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub
    ''' <summary>
    ''' Deletes the loaded row only when txtId holds an id, which it does after Localizar or a
    ''' successful insert. With an empty txtId, nothing is asked or run.
    ''' </summary>
    Private Sub Excluir()
        If txtId.Text.Length > 0 Then

            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Exclusão") = MsgBoxResult.Yes Then
                ' txtId goes unquoted into the WHERE clause, so a loaded id shown as 00042 yields
                ' WHERE `id` = 00042.
                Dim SQL As String = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text
                Execute(SQL, True, True, 0)
                ' The form is emptied and focus returned to txtCod_id after Execute, whatever
                ' value Execute returns.
                Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub

    ' Botao pesquisar
    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' Opens the bar search, passing Localizar by name like the lookup buttons do.
        PesquisarBarramento(Me, NameOf(Localizar), "")
    End Sub

    ' TextBox Codigo Identificador (PesquisarBarramento)
    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        ' F3 opens the bar search, and Enter with a non-empty code loads it directly through
        ' Localizar. SuppressKeyPress keeps the key from reaching the textbox.
        If e.KeyCode = Keys.F3 Then ' Pesquisar
            e.SuppressKeyPress = True
            PesquisarBarramento(Me, NameOf(Localizar), "")
        End If
        If e.KeyCode = Keys.Enter Then ' Pesquisar
            e.SuppressKeyPress = True
            ' An empty code is ignored, so Enter on a blank box does not run Localizar and its
            ' Form_Clear.
            If txtCod_id.Text <> "" Then Localizar(txtCod_id.Text)
        End If
    End Sub
    ''' <summary>
    ''' Fills txtId and each data box that Salvar writes from one bar row found by exact cod_id. The
    ''' lookup groups show the codes and descriptions stored in that row, not a fresh lookup.
    ''' </summary>
    Public Sub Localizar(ByVal idcodigo As String)
        Dim SQL As String
        SQL = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rst As New Recordset
        ' Form_Clear runs before the query, so it takes effect whether or not a row is found.
        Form_Clear(Me)

        If Query_Consult(SQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                ' The id is padded to five digits for display, so 42 shows as 00042. Salvar and
                ' Excluir send this padded text back in their WHERE clauses.
                txtId.Text = Format(rst.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtIdSub.Text = ValidarCampo(rst.Fields("id_sub"), "")
                txtCodIdSub.Text = ValidarCampo(rst.Fields("sub"), "")
                txtNomSub.Text = ValidarCampo(rst.Fields("ds_sub"), "")
                txtDist.Text = ValidarCampo(rst.Fields("dist"), "")
                txtIdTten.Text = ValidarCampo(rst.Fields("id_tten"), "")
                txtCodIdTten.Text = ValidarCampo(rst.Fields("ten_nom"), "")
                txtTen.Text = ValidarCampo(rst.Fields("ten_tten"), "")
                txtDescrTten.Text = ValidarCampo(rst.Fields("ds_tten"), "")
                txtIdTpos.Text = ValidarCampo(rst.Fields("id_tpos"), "")
                txtCodIdTpos.Text = ValidarCampo(rst.Fields("pos"), "")
                txtDescrTpos.Text = ValidarCampo(rst.Fields("ds_tpos"), "")
                txtPac.Text = ValidarCampo(rst.Fields("pac"), "")
                txtOdi.Text = ValidarCampo(rst.Fields("odi"), "")
                txtTi.Text = ValidarCampo(rst.Fields("ti"), "")
                txtCm.Text = ValidarCampo(rst.Fields("cm"), "")
                txtTuc.Text = ValidarCampo(rst.Fields("tuc"), "")
                txtA1.Text = ValidarCampo(rst.Fields("a1"), "")
                txtA2.Text = ValidarCampo(rst.Fields("a2"), "")
                txtA3.Text = ValidarCampo(rst.Fields("a3"), "")
                txtA4.Text = ValidarCampo(rst.Fields("a4"), "")
                txtA5.Text = ValidarCampo(rst.Fields("a5"), "")
                txtA6.Text = ValidarCampo(rst.Fields("a6"), "")
                txtIduc.Text = ValidarCampo(rst.Fields("iduc"), "")
                txtIdTsitcont.Text = ValidarCampo(rst.Fields("id_tsitcont"), "")
                txtCodIdTsitcont.Text = ValidarCampo(rst.Fields("sitcont"), "")
                txtDescrTsitcont.Text = ValidarCampo(rst.Fields("ds_tsitcont"), "")
                txtDescr.Text = ValidarCampo(rst.Fields("descr"), "")

            End If
        End If
    End Sub

    ' Botao Salvar
    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub
    ''' <summary>
    ''' Validates the required boxes, then builds one statement whose SET list serves both INSERT
    ''' and UPDATE. Only the leading verb and the trailing WHERE depend on txtId.
    ''' </summary>
    Private Sub Salvar()

        ' These are the boxes checked by TestarCampos. txtOdi, txtA2 to txtA6, txtIduc, txtDescr
        ' and the four lookup id boxes are not in the list.
        Dim Control() As System.Windows.Forms.Control =
      {txtCod_id, txtCodIdSub, txtNomSub, txtDist, txtCodIdTten, txtTen, txtDescrTten, txtCodIdTpos, txtDescrTpos, txtPac, txtTi, txtCm, txtTuc, txtA1,
       txtCodIdTsitcont, txtDescrTsitcont}

        Dim lista As String = TestarCampos(Control)

        ' A non-empty string from TestarCampos is shown as the warning, and nothing is written.
        If lista.Length > 0 Then
            MsgBox(lista, MsgBoxStyle.Exclamation, "Atenção")
        Else
            ' MySQL accepts INSERT ... SET, which lets the same column list follow either verb.
            Dim SQL As String = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

            ' With txtId 00042, the statement becomes update <db>.`bar` set
            ' cod_id='...',...,descr='...' where `id` = 00042. With txtId empty, it is an insert
            ' with no WHERE.
            If txtId.Text.Length > 0 Then SQL = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
            SQL &= "cod_id='" & Set_String_MySql(txtCod_id.Text, True) & "',"
            ' id_sub, id_tten, ten_tten, id_tpos and id_tsitcont go through Set_Double_MySql and
            ' are written without quotes; every other column goes through Set_String_MySql inside
            ' quotes.
            SQL &= "id_sub=" & Set_Double_MySql(txtIdSub.Text) & ","
            SQL &= "sub='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
            SQL &= "ds_sub='" & Set_String_MySql(txtNomSub.Text, True) & "',"
            SQL &= "dist='" & Set_String_MySql(txtDist.Text, True) & "',"
            SQL &= "id_tten=" & Set_Double_MySql(txtIdTten.Text) & ","
            SQL &= "ten_nom='" & Set_String_MySql(txtCodIdTten.Text, True) & "',"
            SQL &= "ten_tten=" & Set_Double_MySql(txtTen.Text) & ","
            SQL &= "ds_tten='" & Set_String_MySql(txtDescrTten.Text, True) & "',"
            SQL &= "id_tpos=" & Set_Double_MySql(txtIdTpos.Text) & ","
            SQL &= "pos='" & Set_String_MySql(txtCodIdTpos.Text, True) & "',"
            SQL &= "ds_tpos='" & Set_String_MySql(txtDescrTpos.Text, True) & "',"
            SQL &= "pac='" & Set_String_MySql(txtPac.Text, True) & "',"
            SQL &= "odi='" & Set_String_MySql(txtOdi.Text, True) & "',"
            SQL &= "ti='" & Set_String_MySql(txtTi.Text, True) & "',"
            SQL &= "cm='" & Set_String_MySql(txtCm.Text, True) & "',"
            SQL &= "tuc='" & Set_String_MySql(txtTuc.Text, True) & "',"
            SQL &= "a1='" & Set_String_MySql(txtA1.Text, True) & "',"
            SQL &= "a2='" & Set_String_MySql(txtA2.Text, True) & "',"
            SQL &= "a3='" & Set_String_MySql(txtA3.Text, True) & "',"
            SQL &= "a4='" & Set_String_MySql(txtA4.Text, True) & "',"
            SQL &= "A5='" & Set_String_MySql(txtA5.Text, True) & "',"
            SQL &= "A6='" & Set_String_MySql(txtA6.Text, True) & "',"
            SQL &= "iduc='" & Set_String_MySql(txtIduc.Text, True) & "',"
            SQL &= "id_tsitcont=" & Set_Double_MySql(txtIdTsitcont.Text) & ","
            SQL &= "sitcont='" & Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
            SQL &= "ds_tsitcont='" & Set_String_MySql(txtDescrTsitcont.Text, True) & "',"
            ' descr is the last item and has no trailing comma, so adding a column after it means
            ' moving the comma.
            SQL &= "descr='" & Set_String_MySql(txtDescr.Text, True) & "'"

            If txtId.Text.Length > 0 Then SQL &= " where `id` = " & txtId.Text
            ' Only on success is txtId filled, from Get_Last_Insert_ID for a new row, so saving
            ' the same form again updates that row instead of inserting another.
            If Execute(SQL, True, True, 0) Then
                If txtId.Text.Length = 0 Then txtId.Text = Get_Last_Insert_ID(tabela, "")
                MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
            End If
        End If
    End Sub

    ' Botao Novo
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' Resets the form through Form_Clear and puts the cursor in txtCod_id for a new code.
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    ' Botoes Limpar
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        ' Each Limpar button empties one lookup group's id, code and description boxes and focuses
        ' its code box for the next F3 or Enter.
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub
    Private Sub btLimparTensaoNominal_Click(sender As Object, e As EventArgs) Handles btLimparTensaoNominal.Click
        txtIdTten.Clear()
        txtCodIdTten.Clear()
        txtTen.Clear()
        txtDescrTten.Clear()
        txtCodIdTten.Focus()
    End Sub
    Private Sub btLimparPosse_Click(sender As Object, e As EventArgs) Handles btLimparPosse.Click
        txtIdTpos.Clear()
        txtCodIdTpos.Clear()
        txtDescrTpos.Clear()
        txtCodIdTpos.Focus()
    End Sub
    Private Sub btLimparSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

    ' TextBoxes de codigo (F3 / Enter)
    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        ' Same F3/Enter scheme as txtCod_id_KeyDown, for the sub group. The next three handlers
        ' repeat it for tten, tpos and tsitcont.
        If e.KeyCode = Keys.F3 Then ' Pesquisar
            e.SuppressKeyPress = True
            PesquisarSubestacao(Me, NameOf(LocalizarSubestacao), "")
        End If
        If e.KeyCode = Keys.Enter Then ' Pesquisar
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then LocalizarSubestacao(txtCodIdSub.Text)
        End If
    End Sub
    Private Sub txtCodIdTten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTten.KeyDown
        If e.KeyCode = Keys.F3 Then ' Pesquisar
            e.SuppressKeyPress = True
            PesquisarTensao(Me, NameOf(LocalizarTensao), "")
        End If
        If e.KeyCode = Keys.Enter Then ' Pesquisar
            e.SuppressKeyPress = True
            If txtCodIdTten.Text <> "" Then LocalizarTensao(txtCodIdTten.Text)
        End If
    End Sub
    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpos.KeyDown
        If e.KeyCode = Keys.F3 Then ' Pesquisar
            e.SuppressKeyPress = True
            PesquisarPosse(Me, NameOf(LocalizarPosse), "")
        End If
        If e.KeyCode = Keys.Enter Then ' Pesquisar
            e.SuppressKeyPress = True
            If txtCodIdTpos.Text <> "" Then LocalizarPosse(txtCodIdTpos.Text)
        End If
    End Sub
    Private Sub txtCodIdTsitcont_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitcont.KeyDown
        If e.KeyCode = Keys.F3 Then ' Pesquisar
            e.SuppressKeyPress = True
            PesquisarSituacaoContabil(Me, NameOf(LocalizarSituacaoContabil), "")
        End If
        If e.KeyCode = Keys.Enter Then ' Pesquisar
            e.SuppressKeyPress = True
            If txtCodIdTsitcont.Text <> "" Then LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
        End If
    End Sub

    ' Atalhos
    Private Sub frmCadastroBarramento_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E trigger Novo, Salvar, Pesquisar and Excluir through
        ' PerformClick, so a shortcut and a mouse click run the same handler.
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    e.SuppressKeyPress = True : btNovo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True : btSalvar.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True : btPesquisar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True : btExcluir.PerformClick()
            End Select
        Else
            ' Without Ctrl, only Escape is handled, and it closes the form through btFechar.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True : btFechar.PerformClick()
            End Select

        End If

    End Sub

    Private Sub frmCadastroBarramento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Copies the owner's icon. Me.Owner must be set when the form is shown, otherwise reading
        ' Owner.Icon throws a NullReferenceException.
        Me.Icon = Me.Owner.Icon
    End Sub

End Class
