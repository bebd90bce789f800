' The New button passes the whole form to Form_Clear, then selects txtCod_id for typing.
Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeGeradoraAltaTensao
    Inherits System.Windows.Forms.Form

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Call Form_Clear(Me)
        txtCod_id.Select()
    End Sub

End Class
