<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroRamalLigacao
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtIdTsitcont_fas As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTsitcont_neu As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The table this screen keeps. Private, so only the parts of this partial class can read it.
    ''' </summary>
    Private tabela As String = "ramlig"
End Class
