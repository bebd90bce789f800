Partial Class frmCadastroUnidadeGeradoraMediaTensao
    Inherits System.Windows.Forms.Form

End Class
