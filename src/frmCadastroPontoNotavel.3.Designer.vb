Partial Class frmCadastroPontoNotavel
    Inherits System.Windows.Forms.Form

End Class
