' Partial Windows Forms class declaring the form's controls as paired text boxes and labels, plus
' a private table-name string; each text box shares a prefix and number with its label, and code
' elsewhere in the class is expected to read and fill them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroCircuitoMediaTensao
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Typed as IContainer so non-visual components can be grouped under one owner and disposed
	''' along with the form.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' WithEvents lets any method in the class bind to these controls' events through Handles
	''' clauses, and Friend exposes them to the whole assembly.
	''' </summary>
	Friend WithEvents txtPntmt_07 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntmt_06 As System.Windows.Forms.Label
	Friend WithEvents txtPntmt_12 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntmt_02 As System.Windows.Forms.Label
	Friend WithEvents txtPntmt_06 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntmt_07 As System.Windows.Forms.Label
	''' <summary>
	''' This group uses numbers 01 to 12, with each txtPntbt_NN paired with the lblPntbt_NN of the
	''' same number.
	''' </summary>
	Friend WithEvents txtPntbt_01 As System.Windows.Forms.TextBox
	Friend WithEvents txtPntbt_10 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntbt_09 As System.Windows.Forms.Label
	Friend WithEvents txtPntbt_04 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntbt_08 As System.Windows.Forms.Label
	Friend WithEvents txtPntbt_09 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntbt_04 As System.Windows.Forms.Label
	Friend WithEvents lblPntbt_10 As System.Windows.Forms.Label
	Friend WithEvents lblPntbt_05 As System.Windows.Forms.Label
	Friend WithEvents txtPntbt_03 As System.Windows.Forms.TextBox
	Friend WithEvents txtPntbt_08 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntbt_11 As System.Windows.Forms.Label
	Friend WithEvents lblPntbt_03 As System.Windows.Forms.Label
	Friend WithEvents lblPntbt_01 As System.Windows.Forms.Label
	Friend WithEvents txtPntbt_11 As System.Windows.Forms.TextBox
	Friend WithEvents txtPntbt_02 As System.Windows.Forms.TextBox
	Friend WithEvents txtPntbt_05 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntbt_12 As System.Windows.Forms.Label
	Friend WithEvents txtPntbt_07 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntbt_06 As System.Windows.Forms.Label
	Friend WithEvents txtPntbt_12 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntbt_02 As System.Windows.Forms.Label
	Friend WithEvents txtPntbt_06 As System.Windows.Forms.TextBox
	Friend WithEvents lblPntbt_07 As System.Windows.Forms.Label
	''' <summary>
	''' The description text box and its label follow the same txt/lbl naming pattern as the
	''' numbered controls.
	''' </summary>
	Friend WithEvents txtDescr As System.Windows.Forms.TextBox
	Friend WithEvents lblDescr As System.Windows.Forms.Label
	Friend WithEvents txtIdUntrs As System.Windows.Forms.TextBox
	''' <summary>
	''' Dim at class level declares a Private field, so it is visible only inside this class, across
	''' its partial files. It names the medium-voltage circuit table.
	''' </summary>
	Dim tabela As String = "ctmt"

End Class
