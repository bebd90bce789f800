' Maintains CNAE records in a MySQL table by building SQL text through concatenation and running
' it through Clas_MySQL, so the form can clear, load, insert, update and delete rows. The search
' button and Ctrl+L both call modPesquisa.PesquisarCnae with this form and the name of the public
' Localizar method. txtId is the shared state: empty means Salvar inserts, and filled means Salvar
' updates and Excluir deletes that id. Salvar also splits the code into section, division, group,
' class and subclass columns.
Imports Falcon_Sup

Public Class frmCadastroCnae
    ''' <summary>
    ''' Table name used by every statement here and by Get_Last_Insert_ID.
    ''' </summary>
    Dim tabela As String = "cnae"
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Call Mod_Head.Form_Clear(Me)
        ' New records start as active.
        chkAtivo.Checked = True
        txtCodigoCnae.Select()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        ' Trim rejects input made only of spaces, and whichever required field is empty first gets
        ' the focus.
        If Trim(txtCodigoCnae.Text) = "" Then
            MsgBox("O campo ""Código"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtCodigoCnae.Select()
            Exit Sub
        End If

        If Trim(txtDescricaoCnae.Text) = "" Then
            MsgBox("O campo ""Descrição"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtDescricaoCnae.Select()
            Exit Sub
        End If

        Call Salvar()
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Call Excluir()
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        Call modPesquisa.PesquisarCnae(Me, "Localizar", "")
    End Sub

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Public Sub Localizar(pId As Integer)
        Dim cSql As String = "", rsQuery As New ADODB.Recordset

        Call Mod_Head.Form_Clear(Me)

        cSql = "SELECT `codigo`, `descricao`, `situacao`  "
        cSql &= "FROM " & Clas_Main.Integracao.BD_Bdgd & "." & tabela & " "
        ' pId is an Integer, so only a number is concatenated into this WHERE.
        cSql &= "WHERE `id` = " & pId & " "

        If Clas_MySQL.Query_Consult(cSql, rsQuery, True, True) Then
            If rsQuery.RecordCount > 0 Then
                ' The id is shown zero-padded, for example 42 becomes "00042". Excluir and Salvar
                ' put this text back into WHERE, where MySQL reads 00042 as the number 42.
                txtId.Text = Format(pId, "00000")
                txtCodigoCnae.Text = rsQuery.Fields("codigo").Value.ToString()
                txtDescricaoCnae.Text = rsQuery.Fields("descricao").Value.ToString()
                ' Any situacao other than "Ativo" leaves the box unchecked.
                chkAtivo.Checked = IIf(rsQuery.Fields("situacao").Value = "Ativo", True, False)
            Else
                MsgBox("Registro não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        ' Focus returns to the code even when the query fails or finds no row.
        txtCodigoCnae.Select()
        txtCodigoCnae.SelectAll()
    End Sub

    Private Sub Excluir()
        Dim cSql As String

        ' With no loaded record, nothing is deleted and no prompt appears.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                cSql = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text

                Call Clas_MySQL.Execute(cSql, True, True, 0)

                ' The form is cleared whether or not Execute reports success.
                Call Mod_Head.Form_Clear(Me)
                txtCodigoCnae.Select()
            End If
        End If
    End Sub

    Private Sub Salvar()
        Dim cSql As String = "", CodigoCnae As String = ""

        ' Both statements use MySQL's SET form, so one column list serves insert and update, and
        ' only the update gets a WHERE.
        If txtId.Text = "" Then
            cSql = "INSERT INTO " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        Else
            cSql = "UPDATE " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        End If

        cSql &= "`codigo` = '" & Clas_Main.Set_String_MySql(txtCodigoCnae.Text, True) & "', "
        cSql &= "`descricao` = '" & Clas_Main.Set_String_MySql(txtDescricaoCnae.Text, True) & "', "
        ' This clause ends with a comma because the split code columns follow.
        cSql &= "`situacao` = '" & IIf(chkAtivo.Checked = True, "Ativo", "Inativo") & "', "

        ' Pad to eight characters with leading zeros so every Mid call below always has characters
        ' to read; for example "0111301" becomes "00111301", giving section "0", division "01",
        ' group "1", class "13", subclass "01".
        CodigoCnae = txtCodigoCnae.Text.PadLeft(8, "0"c)

        cSql &= "`secao` = '" & Clas_Main.Set_String_MySql(Microsoft.VisualBasic.Left(CodigoCnae, 1), True) & "', "
        cSql &= "`divisao` = '" & Clas_Main.Set_String_MySql(Mid(CodigoCnae, 2, 2), True) & "', "
        cSql &= "`grupo` = '" & Clas_Main.Set_String_MySql(Mid(CodigoCnae, 4, 1), True) & "', "
        cSql &= "`classe` = '" & Clas_Main.Set_String_MySql(Mid(CodigoCnae, 5, 2), True) & "', "
        cSql &= "`subclasse` = '" & Clas_Main.Set_String_MySql(Mid(CodigoCnae, 7, 2), True) & "' "
        If txtId.Text <> "" Then cSql &= "WHERE `id` = " & txtId.Text & " "

        If Clas_MySQL.Execute(cSql, True, True, 0) Then
            ' After an insert, the new id goes into txtId, so a second save updates this row
            ' instead of inserting a duplicate.
            If txtId.Text = "" Then txtId.Text = Format(Mod_Hand.Get_Last_Insert_ID(tabela, ""), "00000")
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs)
        Call Clas_Main.SomenteDouble(e.KeyChar, sender, False)
    End Sub

    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs)
        Call Clas_Main.SomenteInteger(e.KeyChar, sender, False)
    End Sub

    Private Sub frmCadastroBalancoEnergia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            If e.KeyCode = Keys.L Then
                ' SuppressKeyPress keeps the L from being typed into the focused text box.
                e.SuppressKeyPress = True
                Call modPesquisa.PesquisarCnae(Me, "Localizar", "")
            End If
        End If
    End Sub
End Class
