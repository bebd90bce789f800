' Declares the controls of a designer-generated Windows Forms data-entry form: text boxes with
' matching labels, two check boxes, a date picker, lookup and clear buttons, and two panels. Each
' control field is Friend WithEvents, so code in the same assembly can reach it and handlers can
' bind to it through Handles clauses. These fields stay Nothing until the controls are created and
' assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroUnidadeConsumidoraBaixaTensao
    Inherits System.Windows.Forms.Form

    'Obrigatória pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches Handles-bound handlers from the old
    ''' instance and attaches them to the new one, so replace controls through these fields rather
    ''' than by other references.
    ''' </summary>
    Friend WithEvents txtCodIdTare As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Tsitati label, text box and button fields that follow are declared as one group with a
    ''' locate button and a clear button.
    ''' </summary>
    Friend WithEvents btLimparSituacaoAtivacao As System.Windows.Forms.Button
    Friend WithEvents lblDescrTsitati As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTsitati As System.Windows.Forms.Label
    Friend WithEvents txtDescrTsitati As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSituacaoAtivacao As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTsitati As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTsitati As System.Windows.Forms.TextBox
    Friend WithEvents chkLiv As System.Windows.Forms.CheckBox
    Friend WithEvents txtIdTare As System.Windows.Forms.TextBox
    Friend WithEvents chkSemred As System.Windows.Forms.CheckBox
    Friend WithEvents lblCar_inst As System.Windows.Forms.Label
    Friend WithEvents txtCar_inst As System.Windows.Forms.TextBox
    Friend WithEvents lblDat_con As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value is always a DateTime, so this field cannot hold an empty entry the
    ''' way the text boxes can.
    ''' </summary>
    Friend WithEvents dtpDat_con As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblFic As System.Windows.Forms.Label
    Friend WithEvents txtFic As System.Windows.Forms.TextBox
    Friend WithEvents lblDic As System.Windows.Forms.Label
    Friend WithEvents txtDic As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The twelve label and text box pairs suffixed 01 to 12 are declared out of numeric order;
    ''' declaration order does not set layout or tab order, which come from each control's own
    ''' properties.
    ''' </summary>
    Friend WithEvents lblEne_12 As System.Windows.Forms.Label
    Friend WithEvents txtEne_12 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_11 As System.Windows.Forms.Label
    Friend WithEvents txtEne_11 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_10 As System.Windows.Forms.Label
    Friend WithEvents txtEne_10 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_09 As System.Windows.Forms.Label
    Friend WithEvents txtEne_09 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_06 As System.Windows.Forms.Label
    Friend WithEvents txtEne_06 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_03 As System.Windows.Forms.Label
    Friend WithEvents txtEne_03 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_08 As System.Windows.Forms.Label
    Friend WithEvents txtEne_08 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_05 As System.Windows.Forms.Label
    Friend WithEvents txtEne_05 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_02 As System.Windows.Forms.Label
    Friend WithEvents txtEne_02 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_07 As System.Windows.Forms.Label
    Friend WithEvents txtEne_07 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_04 As System.Windows.Forms.Label
    Friend WithEvents txtEne_04 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_01 As System.Windows.Forms.Label
    Friend WithEvents txtEne_01 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label

    ''' <summary>
    ''' This is a plain field, not a control, and is not declared WithEvents.
    ''' </summary>
    Private tabela As String = "ucbt"

End Class
