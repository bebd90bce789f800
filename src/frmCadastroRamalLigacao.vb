<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroRamalLigacao
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtIdTsitcont_fas As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTsitcont_neu As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This field is Nothing until some code assigns it. Because it is Private, only the parts of
    ''' this partial class can read or set it, unlike the Friend controls above, which any code in
    ''' the assembly can reach.
    ''' </summary>
    Private tabela As String
End Class
