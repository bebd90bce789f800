Partial Class frmCadastroUnidadeGeradoraAltaTensao
    Inherits System.Windows.Forms.Form

End Class
