' Declares the controls of a Windows Forms data-entry form and the table name it works with, as a
' partial, designer-attributed piece of the form class. Every control is a Friend WithEvents
' field, so any method of the class can bind to its events with a Handles clause, and the tabela
' field is shared by every part of the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroEquipTransforDistribuicao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, a method declared with Handles on one of them is
    ''' attached when a control is assigned to the field, and assigning a different control later
    ''' moves that handler to the new instance.
    ''' </summary>
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each of these buttons can have a Click handler bound by a Handles clause anywhere in the
    ''' class.
    ''' </summary>
    Friend WithEvents btLimparSituacaoContabil As System.Windows.Forms.Button
    Friend WithEvents btLimparFasesTer As System.Windows.Forms.Button
    Friend WithEvents btLimparFasesSec As System.Windows.Forms.Button
    Friend WithEvents btLimparFasesPrim As System.Windows.Forms.Button
    Friend WithEvents btLimparTensaoTerc As System.Windows.Forms.Button
    Friend WithEvents btLimparTensaoSec As System.Windows.Forms.Button
    Friend WithEvents btLimparTensaoPrim As System.Windows.Forms.Button
    Friend WithEvents btLimparFasesConexao As System.Windows.Forms.Button
    Friend WithEvents btLimparEsquemaLigacao As System.Windows.Forms.Button
    Friend WithEvents btLimparPotenciaNominal As System.Windows.Forms.Button
    Friend WithEvents btLimparClasseTensao As System.Windows.Forms.Button
    ''' <summary>
    ''' Being Friend, these text boxes can be read or set directly by other code in the same
    ''' assembly, not only by this form.
    ''' </summary>
    Friend WithEvents txtIdTsitcont As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTfascon_t As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTfascon_s As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTfascon_p As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTten_ter As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTten_sec As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTten_pri As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTfascon As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTlig As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTpotaprt As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTclaten As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Dim at class level makes this field private to the form, though it is shared by every
    ''' partial file of the class: the BDGD table of distribution transformer equipment.
    ''' </summary>
    Dim tabela As String = "eqtrd"

End Class
