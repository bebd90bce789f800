' The New button passes this form to Mod_Head.Form_Clear, then focuses txtCod_id for entry.
Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeGeradoraMediaTensao
    Inherits System.Windows.Forms.Form

    Private Sub btNovo_Click(sender As System.Object, e As System.EventArgs) Handles btNovo.Click

        Call Mod_Head.Form_Clear(Me)

        ' Runs after Form_Clear returns, so focus lands here last.
        txtCod_id.Select()

    End Sub

End Class
