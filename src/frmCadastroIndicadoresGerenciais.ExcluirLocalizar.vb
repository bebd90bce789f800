' Handles this form's close, delete and search actions and the code box's F3 and Enter keys.
' Deleting reads the record id from txtId and runs a DELETE on the table named by tabela in the
' Integracao.BD_Bdgd database, while F3 and the search button both open the same "Localizar"
' search.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports System.Windows

Partial Public Class frmCadastroIndicadoresGerenciais
    Inherits System.Windows.Forms.Form

#Region " Components Declaration"
#End Region

#Region " Component -> Button Fechar"
    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Close()
    End Sub
#End Region

#Region " Component -> Button Excluir"
    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    ''' <summary>
    ''' Nothing happens when txtId is empty or not a valid Long, and only the parsed number goes
    ''' into the SQL text.
    ''' </summary>
    Private Sub Excluir()
        Dim id As Long
        If txtId.Text.Length > 0 AndAlso Long.TryParse(txtId.Text, id) Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = MsgBoxResult.Yes Then
                Execute("DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & id.ToString(), True, True, 0)
                ' After deleting, the form is reset and focus returns to the code box.
                Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub
#End Region

#Region " Component -> Button Pesquisar"
    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        PesquisarIndicadoresGerenciais(Me, "Localizar", "")
    End Sub
#End Region

#Region " Component -> Txt Codigo"
    Private Sub txtCod_id_KeyDown(sender As Object, e As Forms.KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Forms.Keys.F3 Then
            ' Suppressing the key stops the textbox from also handling F3 or Enter.
            e.SuppressKeyPress = True
            PesquisarIndicadoresGerenciais(Me, "Localizar", "")
        End If
        If e.KeyCode = Forms.Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty code skips the lookup.
            If txtCod_id.Text <> "" Then Localizar(txtCod_id.Text)
        End If
    End Sub
#End Region

End Class
