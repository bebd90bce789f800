<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroEquipTransforSubestação
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtIdTfascon As TextBox
    Friend WithEvents txtIdTten_pri As TextBox
    Friend WithEvents txtIdTten_sec As TextBox
    Friend WithEvents txtIdTten_ter As TextBox
    Friend WithEvents txtIdTsitcont As TextBox

    ''' <summary>
    ''' A class-level Dim is Private, so only this form, across all its partial files, can see it:
    ''' the BDGD table of substation transformer equipment.
    ''' </summary>
    Dim tabela As String = "eqtrs"
End Class
