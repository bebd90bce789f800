Partial Class frmCadastroUnidadeSeccionadoraBaixaTensao
    Inherits System.Windows.Forms.Form

End Class
