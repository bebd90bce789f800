Partial Class frmCadastroUnidadeConsumidoraMediaTensao
    Inherits System.Windows.Forms.Form


End Class
