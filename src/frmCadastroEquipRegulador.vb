' Declares the designer-managed part of a Windows Forms form class: the controls it holds, as
' labels, text boxes, a panel and eight buttons, plus a table-name string kept on each form
' instance. Each control field is Friend WithEvents, so any Handles clause in this class follows
' whichever control object is currently assigned to that field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroEquipRegulador
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that reassigning this field detaches its Handles-bound handlers from the
    ''' old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents lblEne_01 As System.Windows.Forms.Label
    Friend WithEvents txtEne_01 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    ''' <summary>
    ''' Eight buttons declared alike; as WithEvents fields, each can have its own Click handler.
    ''' </summary>
    Friend WithEvents btLimparSituacaoContabil As System.Windows.Forms.Button
    Friend WithEvents btLimparTransformadorCorrente As System.Windows.Forms.Button
    Friend WithEvents btLimparTransformadorPotencial As System.Windows.Forms.Button
    Friend WithEvents btLimparCorrenteNominal As System.Windows.Forms.Button
    Friend WithEvents btLimparFasesSec As System.Windows.Forms.Button
    Friend WithEvents btLimparFasesPrim As System.Windows.Forms.Button
    Friend WithEvents btLimparTipoRegulador As System.Windows.Forms.Button
    Friend WithEvents btLimparPotenciaNominal As System.Windows.Forms.Button
    Friend WithEvents txtIdTpotaprt As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTregu As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTfascon_p As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTfascon_s As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcor As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTreltp As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTreltc As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTsitcont As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Dim at class level declares a Private field shared by every method of this form instance:
    ''' the BDGD table of regulator equipment.
    ''' </summary>
    Dim tabela As String = "eqre"

End Class
