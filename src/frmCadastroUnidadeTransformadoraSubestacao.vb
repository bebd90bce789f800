<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCadastroUnidadeTransformadoraSubestacao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared Friend WithEvents, like every control field after it, so other code in the same
    ''' assembly can reach these controls directly, and handlers bound with Handles clauses follow
    ''' whatever instance the field holds, moving to a new control when one is assigned.
    ''' </summary>
    Friend WithEvents txtCodIdTfascon_p As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The controls ending in _s and those ending in _t mirror each other member for member and
    ''' differ only in suffix, so an edit to one group must be repeated in the other.
    ''' </summary>
    Friend WithEvents btLimparFasesConexao_s As System.Windows.Forms.Button
    Friend WithEvents lblFasesTfascon_s As System.Windows.Forms.Label
    Friend WithEvents txtFasesTfascon_s As System.Windows.Forms.TextBox
    Friend WithEvents lblQuantFiosTfascon_s As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTfascon_s As System.Windows.Forms.Label
    Friend WithEvents txtQuantFiosTfascon_s As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaFasesConexao_s As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTfascon_s As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the only text box in the _s group without a matching label field.
    ''' </summary>
    Friend WithEvents txtIdTfascon_s As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Like its _s counterpart, this text box has no matching label field.
    ''' </summary>
    Friend WithEvents txtIdTfascon_t As System.Windows.Forms.TextBox
    Friend WithEvents btLimparFasesConexao_t As System.Windows.Forms.Button
    Friend WithEvents lblFasesTfascon_t As System.Windows.Forms.Label
    Friend WithEvents txtFasesTfascon_t As System.Windows.Forms.TextBox
    Friend WithEvents lblQuantFiosTfascon_t As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTfascon_t As System.Windows.Forms.Label
    Friend WithEvents txtQuantFiosTfascon_t As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaFasesConexao_t As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTfascon_t As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Unlike the fields above, this is plain form state, not a designer control.
    ''' </summary>
    Private tabela As String = "untrs"
End Class
