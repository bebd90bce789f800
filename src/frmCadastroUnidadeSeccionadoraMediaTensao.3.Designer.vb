Partial Class frmCadastroUnidadeSeccionadoraMediaTensao
    Inherits System.Windows.Forms.Form

End Class
