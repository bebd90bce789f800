' Designer-generated part of a Windows Forms data-entry form that declares its controls: text
' boxes, labels, check boxes, a date picker, a panel and paired Localiza/Limpar buttons. Fields
' are Friend WithEvents, so any method of this class can bind their events with Handles clauses,
' and code in the same assembly can read them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroUnidadeTransformadoraDistribuicao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field stays Nothing until it is assigned; touching a control before the
    ''' form's initialization code runs throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents txtPer_tot As System.Windows.Forms.TextBox
    Friend WithEvents lblPer_tot As System.Windows.Forms.Label
    Friend WithEvents txtPer_fer As System.Windows.Forms.TextBox
    Friend WithEvents lblPer_fer As System.Windows.Forms.Label
    Friend WithEvents lblDat_con As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value is always a DateTime and never empty, so this field cannot signal a
    ''' missing date the way a blank text box can.
    ''' </summary>
    Friend WithEvents dtpDat_con As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Controls are grouped by suffix (TransfSubestacao, Subestacao, Conjunto, TipoTransformador),
    ''' each with Localiza and Limpar buttons and Id/CodId text boxes. Renaming a field means
    ''' updating every Handles clause that names it.
    ''' </summary>
    Friend WithEvents btLimparTransfSubestacao As System.Windows.Forms.Button
    Friend WithEvents lblCodIdUntrs As System.Windows.Forms.Label
    Friend WithEvents btLocalizaTransfSubestacao As System.Windows.Forms.Button
    Friend WithEvents txtCodIdUntrs As System.Windows.Forms.TextBox
    Friend WithEvents txtIdSub As System.Windows.Forms.TextBox
    Friend WithEvents txtIdUntrs As System.Windows.Forms.TextBox
    Friend WithEvents btLimparSubestacao As System.Windows.Forms.Button
    Friend WithEvents lblNomSub As System.Windows.Forms.Label
    Friend WithEvents lblCodIdSub As System.Windows.Forms.Label
    Friend WithEvents txtNomSub As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSubestacao As System.Windows.Forms.Button
    Friend WithEvents txtCodIdSub As System.Windows.Forms.TextBox
    Friend WithEvents txtIdConj As System.Windows.Forms.TextBox
    Friend WithEvents btLimparConjunto As System.Windows.Forms.Button
    ''' <summary>
    ''' Check boxes expose a Boolean Checked state.
    ''' </summary>
    Friend WithEvents chkSistInteConj As System.Windows.Forms.CheckBox
    Friend WithEvents chkSistSsubtConj As System.Windows.Forms.CheckBox
    Friend WithEvents lblNomConj As System.Windows.Forms.Label
    Friend WithEvents lblCodIdConj As System.Windows.Forms.Label
    Friend WithEvents txtNomConj As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaConjunto As System.Windows.Forms.Button
    Friend WithEvents txtCodIdConj As System.Windows.Forms.TextBox
    Friend WithEvents txtMun As System.Windows.Forms.TextBox
    Friend WithEvents lblMun As System.Windows.Forms.Label
    Friend WithEvents chkBanc As System.Windows.Forms.CheckBox
    Friend WithEvents txtIdTtranf As System.Windows.Forms.TextBox
    Friend WithEvents btLimparTipoTransformador As System.Windows.Forms.Button
    Friend WithEvents lblDescrTtranf As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTtranf As System.Windows.Forms.Label
    Friend WithEvents txtDescrTtranf As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaTipoTransformador As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTtranf As System.Windows.Forms.TextBox
    Friend WithEvents chkMrt As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Controls placed on this panel move and hide along with it.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this field Private. It is shared by every partial part of this
    ''' class.
    ''' </summary>
    Dim tabela As String = "untrd"
End Class
