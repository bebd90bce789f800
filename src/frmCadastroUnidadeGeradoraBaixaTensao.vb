<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCadastroUnidadeGeradoraBaixaTensao
    Inherits System.Windows.Forms.Form

    'Necessário pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btPesquisarCnae As Button
    Friend WithEvents btLimparTFASCON As Button
    Friend WithEvents btPesquisarTFASCON As Button
    Friend WithEvents btLimparGrupoTensao As Button
    Friend WithEvents btPesquisarGrupoTensao As Button
    Friend WithEvents btLimparTensaoFornecimento As Button
    Friend WithEvents btPesquisarTensaoFornecimento As Button
    Friend WithEvents btLimparTSITATI As Button
    Friend WithEvents btPesquisarTSITATI As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    ''' <summary>
    ''' As a TextBox, the connection date is held as plain text. The control enforces no date
    ''' format, so a value read from it may not parse as a date.
    ''' </summary>
    Friend WithEvents txtDat_con As TextBox

    ''' <summary>
    ''' Dim at class level makes this field Private to the form.
    ''' </summary>
    Dim tabela As String = "ugbt" ' Nome da tabela a ser manipulada no formulario

End Class
