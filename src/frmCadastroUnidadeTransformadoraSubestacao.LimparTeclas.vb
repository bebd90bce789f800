' Gives the form keyboard shortcuts that fire its toolbar buttons, a button that empties the
' phase-connection fields, and copies the owner form's icon when the form loads.
Partial Public Class frmCadastroUnidadeTransformadoraSubestacao
    Inherits System.Windows.Forms.Form

    Private Sub btLimparFasesConexao_t_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao_t.Click
        Me.txtIdTfascon_t.Clear()
        Me.txtCodIdTfascon_t.Clear()
        Me.txtQuantFiosTfascon_t.Clear()
        Me.txtFasesTfascon_t.Clear()

        ' Focus goes to the code field, not the id field, so the user can type a new entry right
        ' away.
        Me.txtCodIdTfascon_t.Focus()
    End Sub
    Private Sub frmCadastroUnidadeTransformadoraSubestacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    ' SuppressKeyPress keeps the keystroke from also reaching the focused control.
                    e.SuppressKeyPress = True
                    btNovo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    ' Ctrl+L runs the search button.
                    btPesquisar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
            End Select

        Else
            ' Without Ctrl, only Escape is handled, and it closes the form through the close
            ' button's own handler.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select

        End If
    End Sub

    Private Sub frmCadastroUnidadeTransformadoraSubestacao_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form must be shown with an owner, because the icon is read from Me.Owner.
        Me.Icon = Me.Owner.Icon
    End Sub

End Class
