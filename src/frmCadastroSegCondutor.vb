' Declares the controls of a Windows Forms screen as fields the rest of the partial class can
' reach, along with the name of the table the screen keeps. Every control field is Friend
' WithEvents, so code in the same assembly can read these fields, and methods of this class can
' bind to their events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroSegCondutor
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Labels and text boxes come in pairs sharing a name stem, label first; this group covers A6
    ''' down to A1 with the _fas suffix. Because the fields are WithEvents, assigning a new control
    ''' to one moves any Handles-bound handlers to the new control.
    ''' </summary>
    Friend WithEvents lblA6_fas As System.Windows.Forms.Label
    Friend WithEvents txtA6_fas As System.Windows.Forms.TextBox
    Friend WithEvents lblA5_fas As System.Windows.Forms.Label
    Friend WithEvents txtA5_fas As System.Windows.Forms.TextBox
    Friend WithEvents lblA4_fas As System.Windows.Forms.Label
    Friend WithEvents txtA4_fas As System.Windows.Forms.TextBox
    Friend WithEvents lblA3_fas As System.Windows.Forms.Label
    Friend WithEvents txtA3_fas As System.Windows.Forms.TextBox
    Friend WithEvents lblA2_fas As System.Windows.Forms.Label
    Friend WithEvents txtA2_fas As System.Windows.Forms.TextBox
    Friend WithEvents lblA1_fas As System.Windows.Forms.Label
    Friend WithEvents txtA1_fas As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The same label-then-box pairing for A6 down to A1, with the _neu suffix, runs parallel to
    ''' the _fas group above.
    ''' </summary>
    Friend WithEvents lblA6_neu As System.Windows.Forms.Label
    Friend WithEvents txtA6_neu As System.Windows.Forms.TextBox
    Friend WithEvents lblA5_neu As System.Windows.Forms.Label
    Friend WithEvents txtA5_neu As System.Windows.Forms.TextBox
    Friend WithEvents lblA4_neu As System.Windows.Forms.Label
    Friend WithEvents txtA4_neu As System.Windows.Forms.TextBox
    Friend WithEvents lblA3_neu As System.Windows.Forms.Label
    Friend WithEvents txtA3_neu As System.Windows.Forms.TextBox
    Friend WithEvents lblA2_neu As System.Windows.Forms.Label
    Friend WithEvents txtA2_neu As System.Windows.Forms.TextBox
    Friend WithEvents lblA1_neu As System.Windows.Forms.Label
    Friend WithEvents txtA1_neu As System.Windows.Forms.TextBox
    Friend WithEvents lblCm_neu As System.Windows.Forms.Label
    Friend WithEvents txtCm_neu As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblTuc_neu As System.Windows.Forms.Label
    Friend WithEvents txtTuc_neu As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The text box is declared before its label here, unlike the pairs above; field order does not
    ''' set the layout.
    ''' </summary>
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    ''' <summary>
    ''' These Id text boxes have no labels; the bit, iso and mat stems each have _1, _2, _3 and _neu
    ''' variants, while for and geom have one box each.
    ''' </summary>
    Friend WithEvents txtIdTcabobit_neu As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcabobit_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcabobit_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcabobit_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcabofor As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcabogeom As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcaboiso_neu As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcaboiso_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcaboiso_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcaboiso_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcabomat_neu As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcabomat_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcabomat_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcabomat_1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The table this screen keeps.
    ''' </summary>
    Private tabela As String = "segcon"

End Class
