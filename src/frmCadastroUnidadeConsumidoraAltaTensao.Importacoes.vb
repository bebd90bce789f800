Imports LanvoVex.UtilitarioGeral
Imports LanvoVex.DBGeo
Imports System.Windows.Forms.ListView
Imports ADODB

Partial Public Class frmCadastroUnidadeConsumidoraAltaTensao
    Inherits System.Windows.Forms.Form

End Class
