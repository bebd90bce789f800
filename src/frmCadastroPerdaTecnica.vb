' Edits one row of the `pt` table in the Integracao.BD_Bdgd database: a row is loaded by its
' cod_id, then saved as an insert or an update, or deleted by id. Category fields come from
' `tcatpt` in Integracao.BD_Dda_Nss. They are looked up by code when the user presses Enter on the
' category box, or at save time if no category id is held. The txtId text is the shared state: it
' is empty for a new record and holds the row id once a row is loaded or inserted, and that choice
' drives insert versus update and what gets deleted. The search helpers receive this form and the
' name of one of its public Subs as a string, so renaming Localizar or
' LocalizarCategoriaPerdaTecnica means changing those strings too.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

Public Class frmCadastroPerdaTecnica

    ''' <summary>
    ''' Table name used by every statement on BD_Bdgd here and passed to Get_Last_Insert_ID, so both
    ''' lookups and saves target the same table.
    ''' </summary>
    Private tabela As String = "pt"

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Private Sub btLocalizaCategoria_Click(sender As Object, e As EventArgs) Handles btLocalizaCategoria.Click
        PesquisarCategoriaPerdaTecnica(Me, "LocalizarCategoriaPerdaTecnica", "")
    End Sub

    ''' <summary>
    ''' Fills the category fields from `tcatpt` by code. If no row matches, the id and description
    ''' are cleared and the typed code stays.
    ''' </summary>
    Public Sub LocalizarCategoriaPerdaTecnica(idcodigo As String)

        ' Backslashes are doubled and single quotes doubled before the code is placed inside the
        ' quoted literal. For example, O'B\1 becomes O''B\\1.
        Dim sql As String = "select * from " &
                            Integracao.BD_Dda_Nss &
                            ".`tcatpt` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        Dim rs As New ADODB.Recordset

        ' If the query fails, the category fields are left exactly as they were.
        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then

                txtIdTcatpt.Text = Set_String_MySql(CStr(rs.Fields("id").Value), False)
                txtCodIdTcatpt.Text = ValidarCampo(rs.Fields("cod_id"), "")
                txtDescrTcatpt.Text = ValidarCampo(rs.Fields("descr"), "")

            Else
                txtIdTcatpt.Clear()
                txtDescrTcatpt.Clear()
            End If
        End If

    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub
    Private Sub Excluir()

        ' Only a loaded or freshly saved record has an id, so with an empty txtId nothing is
        ' deleted and no prompt appears.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", vbQuestion + vbYesNo, "Exclusão") = vbYes Then
                Dim sql As String = "DELETE FROM " & Integracao.BD_Bdgd & ".`" &
                    tabela & "` WHERE `id` = " &
                    txtId.Text

                ' The form is cleared and focus returns to the code box whatever Execute returns.
                Execute(sql, True, True, 0)
                Form_Clear(Me)
                txtCod_id.Select()
            End If

        End If
    End Sub


    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        PesquisarPerdaTecnica(Me, "Localizar", "")
    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        ' F3 opens the search dialog. Enter looks up the typed code, and an empty box is ignored.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPerdaTecnica(Me, "Localizar", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCod_id.Text = "" Then
                Localizar(txtCod_id.Text)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Loads the `pt` row whose cod_id matches. It uses the same escaping as the category lookup.
    ''' </summary>
    Public Sub Localizar(idcodigo As String)
        Dim sql As String = "select * from " &
                            Integracao.BD_Bdgd &
                            ".`" & tabela & "` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        Dim rs As New ADODB.Recordset
        ' The form is cleared before querying, so a code with no match leaves every field empty,
        ' including txtId. The next save is then an insert.
        Form_Clear(Me)
        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                ' The id is shown zero-padded to five digits, for example 42 as "00042". This
                ' padded text is later placed unquoted in WHERE `id` = 00042, which MySQL reads as
                ' the number 42.
                txtId.Text = Format(rs.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(rs.Fields("cod_id"), "")
                txtDist.Text = ValidarCampo(rs.Fields("dist"), "")
                ' The category id, code and description come from the copies stored on the `pt`
                ' row, not from a fresh read of `tcatpt`.
                txtIdTcatpt.Text = ValidarCampo(rs.Fields("id_tcatpt"), "")
                txtCodIdTcatpt.Text = ValidarCampo(rs.Fields("categ"), "")
                txtDescrTcatpt.Text = ValidarCampo(rs.Fields("ds_tcatpt"), "")
                txtEne_01.Text = ValidarCampo(rs.Fields("ene_01"), "")
                txtEne_02.Text = ValidarCampo(rs.Fields("ene_02"), "")
                txtEne_03.Text = ValidarCampo(rs.Fields("ene_03"), "")
                txtEne_04.Text = ValidarCampo(rs.Fields("ene_04"), "")
                txtEne_05.Text = ValidarCampo(rs.Fields("ene_05"), "")
                txtEne_06.Text = ValidarCampo(rs.Fields("ene_06"), "")
                txtEne_07.Text = ValidarCampo(rs.Fields("ene_07"), "")
                txtEne_08.Text = ValidarCampo(rs.Fields("ene_08"), "")
                txtEne_09.Text = ValidarCampo(rs.Fields("ene_09"), "")
                txtEne_10.Text = ValidarCampo(rs.Fields("ene_10"), "")
                txtEne_11.Text = ValidarCampo(rs.Fields("ene_11"), "")
                txtEne_12.Text = ValidarCampo(rs.Fields("ene_12"), "")
                txtDescr.Text = ValidarCampo(rs.Fields("descr"), "")

            End If
        End If
    End Sub

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub
    Private Sub Salvar()

        ' These controls are handed to TestarCampos. Any non-empty message it returns is shown and
        ' the save stops. txtDescr is not among them.
        Dim vetor() As System.Windows.Forms.Control = {txtCod_id,
                                                       txtDist,
                                                       txtCodIdTcatpt,
                                                       txtEne_01,
                                                       txtEne_02,
                                                       txtEne_03,
                                                       txtEne_04,
                                                       txtEne_05,
                                                       txtEne_06,
                                                       txtEne_07,
                                                       txtEne_08,
                                                       txtEne_09,
                                                       txtEne_10,
                                                       txtEne_11,
                                                       txtEne_12
                                                       }

        Dim obg_Msg As String = TestarCampos(vetor)

        If obg_Msg.Length > 0 Then
            MsgBox(obg_Msg, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If

        ' An empty category id means the code was typed without Enter or was cleared. It is looked
        ' up now, and if it is still empty afterwards no `tcatpt` row matched.
        If txtIdTcatpt.Text.Length = 0 Then
            LocalizarCategoriaPerdaTecnica(txtCodIdTcatpt.Text)
            If txtIdTcatpt.Text.Length = 0 Then
                MsgBox("Categoria não encontrada.", MsgBoxStyle.Exclamation, "Atenção")
                Exit Sub
            End If
        End If

        ' MySQL accepts INSERT ... SET, so insert and update share one column list. Only the
        ' leading verb and the trailing WHERE differ.
        Dim sql As String = "insert into " &
                            Integracao.BD_Bdgd &
                            ".`" & tabela & "` set "
        If txtId.Text.Length > 0 Then
            sql = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If

        sql &= "cod_id='" & Set_String_MySql(txtCod_id.Text, True) & "',"

        sql &= "dist='" & Set_String_MySql(txtDist.Text, True) & "',"

        ' Numeric columns are written unquoted after CDbl converts the box text. String columns go
        ' through Set_String_MySql inside quotes.
        sql &= "id_tcatpt=" & Set_Double_MySql(CDbl(txtIdTcatpt.Text)) & ","

        sql &= "categ='" & Set_String_MySql(txtCodIdTcatpt.Text, True) & "',"

        sql &= "ds_tcatpt='" & Set_String_MySql(txtDescrTcatpt.Text, True) & "',"

        sql &= "ene_01=" & Set_Double_MySql(CDbl(txtEne_01.Text)) & ","
        sql &= "ene_02=" & Set_Double_MySql(CDbl(txtEne_02.Text)) & ","
        sql &= "ene_03=" & Set_Double_MySql(CDbl(txtEne_03.Text)) & ","
        sql &= "ene_04=" & Set_Double_MySql(CDbl(txtEne_04.Text)) & ","
        sql &= "ene_05=" & Set_Double_MySql(CDbl(txtEne_05.Text)) & ","
        sql &= "ene_06=" & Set_Double_MySql(CDbl(txtEne_06.Text)) & ","
        sql &= "ene_07=" & Set_Double_MySql(CDbl(txtEne_07.Text)) & ","
        sql &= "ene_08=" & Set_Double_MySql(CDbl(txtEne_08.Text)) & ","
        sql &= "ene_09=" & Set_Double_MySql(CDbl(txtEne_09.Text)) & ","
        sql &= "ene_10=" & Set_Double_MySql(CDbl(txtEne_10.Text)) & ","
        sql &= "ene_11=" & Set_Double_MySql(CDbl(txtEne_11.Text)) & ","
        sql &= "ene_12=" & Set_Double_MySql(CDbl(txtEne_12.Text)) & ","

        sql &= "descr='" & Set_String_MySql(txtDescr.Text, True) & "'"

        ' The WHERE clause is added only for an update, keyed on the id currently shown.
        If txtId.Text.Length > 0 Then
            sql &= " where `id` =" & txtId.Text
        End If

        ' After a successful insert, txtId receives the new id. A second save of the same form
        ' therefore becomes an update instead of a duplicate insert.
        If Execute(sql, True, True, 0) Then
            If txtId.Text.Length = 0 Then
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If

    End Sub


    ''' <summary>
    ''' One handler serves all twelve ene boxes, passing each key to SomenteDouble with the box that
    ''' raised it.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEne_12.KeyPress, txtEne_11.KeyPress, txtEne_10.KeyPress, txtEne_09.KeyPress, txtEne_08.KeyPress, txtEne_07.KeyPress, txtEne_06.KeyPress, txtEne_05.KeyPress, txtEne_04.KeyPress, txtEne_03.KeyPress, txtEne_02.KeyPress, txtEne_01.KeyPress
        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' Clearing the id as well as the code forces Salvar to look up the category again before
    ''' saving.
    ''' </summary>
    Private Sub btLimparCategoria_Click(sender As Object, e As EventArgs) Handles btLimparCategoria.Click
        txtIdTcatpt.Clear()
        txtCodIdTcatpt.Clear()
        txtDescrTcatpt.Clear()
        txtCodIdTcatpt.Focus()
    End Sub

    Private Sub txtCodIdTcatpt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcatpt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarCategoriaPerdaTecnica(Me, "LocalizarCategoriaPerdaTecnica", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTcatpt.Text = "" Then
                LocalizarCategoriaPerdaTecnica(txtCodIdTcatpt.Text)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Ctrl+N/S/L/E and Escape go through PerformClick, so shortcuts run the same handlers as the
    ''' buttons.
    ''' </summary>
    Private Sub frmCadastroPerdaTecnica_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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

    Private Sub frmCadastroPerdaTecnica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form must be shown with an owner, because Me.Owner is read without a check.
        Me.Icon = Me.Owner.Icon
    End Sub
End Class
