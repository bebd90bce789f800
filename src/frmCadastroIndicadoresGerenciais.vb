Option Strict Off
Option Explicit On
Imports ADODB
Imports Falcon_Sup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroIndicadoresGerenciais
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the controls of a Windows Forms form: 28 label and text box pairs, five panels, and
    ''' a string field initialized to "indger". Every control field is Friend and WithEvents. Friend
    ''' lets other code in the same assembly read and set these controls. WithEvents lets methods of
    ''' this partial class attach handlers to them with Handles clauses. Each field stays Nothing
    ''' until an instance is assigned to it, so reading a control's properties before then raises a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents lblMinvc As System.Windows.Forms.Label
    ''' <summary>
    ''' Each text box is declared directly after the label that shares its suffix, for example
    ''' lblMinvc with txtMinvc. Because Option Strict is Off, numbers assigned to a text box's Text
    ''' property are converted to strings implicitly, without CStr. Reading Text into a numeric
    ''' variable converts implicitly too, and that conversion throws at run time when the text is
    ''' empty or not numeric.
    ''' </summary>
    Friend WithEvents txtMinvc As System.Windows.Forms.TextBox
    Friend WithEvents lblNcrde As System.Windows.Forms.Label
    Friend WithEvents txtNcrde As System.Windows.Forms.TextBox
    Friend WithEvents lblNcsde As System.Windows.Forms.Label
    Friend WithEvents txtNcsde As System.Windows.Forms.TextBox
    Friend WithEvents lblNrnedpau As System.Windows.Forms.Label
    Friend WithEvents txtNrnedpau As System.Windows.Forms.TextBox
    Friend WithEvents lblNrnsau As System.Windows.Forms.Label
    Friend WithEvents txtNrnsau As System.Windows.Forms.TextBox
    Friend WithEvents lblNrnedpar As System.Windows.Forms.Label
    Friend WithEvents txtNrnedpar As System.Windows.Forms.TextBox
    Friend WithEvents lblNrnsar As System.Windows.Forms.Label
    Friend WithEvents txtNrnsar As System.Windows.Forms.TextBox
    Friend WithEvents lblNruedpau As System.Windows.Forms.Label
    Friend WithEvents txtNruedpau As System.Windows.Forms.TextBox
    Friend WithEvents lblNrusau As System.Windows.Forms.Label
    Friend WithEvents txtNrusau As System.Windows.Forms.TextBox
    Friend WithEvents lblNruedpar As System.Windows.Forms.Label
    Friend WithEvents txtNruedpar As System.Windows.Forms.TextBox
    Friend WithEvents lblNrusar As System.Windows.Forms.Label
    Friend WithEvents txtNrusar As System.Windows.Forms.TextBox
    Friend WithEvents lblNvlbrp As System.Windows.Forms.Label
    Friend WithEvents txtNvlbrp As System.Windows.Forms.TextBox
    Friend WithEvents lblNvlbup As System.Windows.Forms.Label
    Friend WithEvents txtNvlbup As System.Windows.Forms.TextBox
    Friend WithEvents lblNvlbr As System.Windows.Forms.Label
    Friend WithEvents txtNvlbr As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Some suffixes differ by a single letter, such as Nvlbr and Nvlbu or Nrnsau and Nrnsar. Take
    ''' care to pick the intended pair when wiring events or reading values.
    ''' </summary>
    Friend WithEvents lblNvlbu As System.Windows.Forms.Label
    Friend WithEvents txtNvlbu As System.Windows.Forms.TextBox
    Friend WithEvents lblNlega As System.Windows.Forms.Label
    Friend WithEvents txtNlega As System.Windows.Forms.TextBox
    Friend WithEvents lblNlsga As System.Windows.Forms.Label
    Friend WithEvents txtNlsga As System.Windows.Forms.TextBox
    Friend WithEvents lblNlebu As System.Windows.Forms.Label
    Friend WithEvents txtNlebu As System.Windows.Forms.TextBox
    Friend WithEvents lblNlsbu As System.Windows.Forms.Label
    Friend WithEvents txtNlsbu As System.Windows.Forms.TextBox
    Friend WithEvents lblNlebr As System.Windows.Forms.Label
    Friend WithEvents txtNlebr As System.Windows.Forms.TextBox
    Friend WithEvents lblNlsbr As System.Windows.Forms.Label
    Friend WithEvents txtNlsbr As System.Windows.Forms.TextBox
    Friend WithEvents lblNmorpop As System.Windows.Forms.Label
    Friend WithEvents txtNmorpop As System.Windows.Forms.TextBox
    Friend WithEvents lblNacdpop As System.Windows.Forms.Label
    Friend WithEvents txtNacdpop As System.Windows.Forms.TextBox
    Friend WithEvents lblNmorftr As System.Windows.Forms.Label
    Friend WithEvents txtNmorftr As System.Windows.Forms.TextBox
    Friend WithEvents lblNacdftr As System.Windows.Forms.Label
    Friend WithEvents txtNacdftr As System.Windows.Forms.TextBox
    Friend WithEvents lblNmorfpr As System.Windows.Forms.Label
    Friend WithEvents txtNmorfpr As System.Windows.Forms.TextBox
    Friend WithEvents lblNacdfpr As System.Windows.Forms.Label
    Friend WithEvents txtNacdfpr As System.Windows.Forms.TextBox
    Friend WithEvents lblNpad As System.Windows.Forms.Label
    Friend WithEvents txtNpad As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new Panel to one of them moves every
    ''' Handles-bound handler to the new instance and detaches it from the old one. The same holds
    ''' for each label and text box above.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel5 is the last control field. The string field that follows is not WithEvents, so it
    ''' raises no events, and any method of the class can reassign it.
    ''' </summary>
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Dim at class level makes this a private field of the form, shared by every method in all
    ''' parts of this partial class.
    ''' </summary>
    Dim tabela As String = "indger"

End Class
