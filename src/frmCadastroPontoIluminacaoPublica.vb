' Declares part of a Windows Forms window class marked as designer-generated. It holds a component
' container, Friend WithEvents controls (check boxes, a date picker and a description box with
' their labels, "btLimpar" buttons and "txtId" text boxes) and one private string field. Because
' the class is Partial, these declarations merge at compile time with other Partial declarations
' of the same class, so code in those parts can use these members directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroPontoIluminacaoPublica
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to a control's events with a Handles clause,
    ''' and Friend exposes the field to any code in the same assembly.
    ''' </summary>
    Friend WithEvents chkLiv As System.Windows.Forms.CheckBox
    Friend WithEvents chkSemred As System.Windows.Forms.CheckBox
    Friend WithEvents lblDat_con As System.Windows.Forms.Label
    Friend WithEvents dtpDat_con As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    ''' <summary>
    ''' The thirteen btLimpar buttons declared here match in count the thirteen txtId text boxes
    ''' that follow.
    ''' </summary>
    Friend WithEvents btLimparConjunto As System.Windows.Forms.Button
    Friend WithEvents btLimparAreaLocalizacao As System.Windows.Forms.Button
    Friend WithEvents btLimparSituacaoAtivacao As System.Windows.Forms.Button
    Friend WithEvents btLimparGrupoTarifario As System.Windows.Forms.Button
    Friend WithEvents btLimparTensao As System.Windows.Forms.Button
    Friend WithEvents btLimparGrupoTensao As System.Windows.Forms.Button
    Friend WithEvents btLimparFasesConexao As System.Windows.Forms.Button
    Friend WithEvents btLimparPontoNotavel As System.Windows.Forms.Button
    Friend WithEvents btLimparTransformadoraDistribuicao As System.Windows.Forms.Button
    Friend WithEvents btLimparClasse_Subclasse As System.Windows.Forms.Button
    Friend WithEvents btLimparMediaTensao As System.Windows.Forms.Button
    Friend WithEvents btLimparTransformadoraSubestacao As System.Windows.Forms.Button
    Friend WithEvents btLimparSubestacao As System.Windows.Forms.Button
    Friend WithEvents txtIdConj As System.Windows.Forms.TextBox
    Friend WithEvents txtIdUntrs As System.Windows.Forms.TextBox
    Friend WithEvents txtIdSub As System.Windows.Forms.TextBox
    Friend WithEvents txtIdUntrd As System.Windows.Forms.TextBox
    Friend WithEvents txtIdCtmt As System.Windows.Forms.TextBox
    Friend WithEvents txtIdPonnot As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTclasubcla As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTfascon As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTgruten As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTten As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTgrutar As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTsitati As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTare As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Set to "pip" when each form instance is created; being Private, it is reachable only inside
    ''' this class, including its other Partial parts.
    ''' </summary>
    Private tabela As String = "pip"

End Class
