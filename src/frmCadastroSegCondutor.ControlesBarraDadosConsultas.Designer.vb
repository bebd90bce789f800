Partial Class frmCadastroSegCondutor
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btNovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSalvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btExcluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPesquisar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btFechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents txtDist As System.Windows.Forms.TextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents lblCod_id As System.Windows.Forms.Label
    Friend WithEvents txtCod_id As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdTcabogeom As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcabogeom As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizarTipoGeometriaCabo As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcabogeom As System.Windows.Forms.TextBox
    Friend WithEvents btLimparTipoGeometriaCabo As System.Windows.Forms.Button
    Friend WithEvents btLimparTipoFormacaoCabo As System.Windows.Forms.Button
    Friend WithEvents lblCodIdTcabofor As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcabofor As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizarTipoFormacaoCabo As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcabofor As System.Windows.Forms.TextBox
    Friend WithEvents btLimparTipoBitolaFase1 As System.Windows.Forms.Button
    Friend WithEvents lblCodIdTcabobit_1 As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcabobit_1 As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizarTipoBitolaFase1 As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcabobit_1 As System.Windows.Forms.TextBox
    Friend WithEvents btLimparTipoBitolaFase3 As System.Windows.Forms.Button
    Friend WithEvents lblCodIdTcabobit_3 As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcabobit_3 As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizarTipoBitolaFase3 As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcabobit_3 As System.Windows.Forms.TextBox
    Friend WithEvents btLimparTipoBitolaFase2 As System.Windows.Forms.Button
    Friend WithEvents lblCodIdTcabobit_2 As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcabobit_2 As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizarTipoBitolaFase2 As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcabobit_2 As System.Windows.Forms.TextBox
    Friend WithEvents btLimparTipoBitolaNeutro As System.Windows.Forms.Button
    Friend WithEvents lblCodIdTcabobit_neu As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcabobit_neu As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizarTipoBitolaNeutro As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcabobit_neu As System.Windows.Forms.TextBox
    Friend WithEvents btLimparTipoMaterialFase1 As System.Windows.Forms.Button
    Friend WithEvents lblCodIdTcabomat_1 As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcabomat_1 As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizarTipoMaterialFase1 As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcabomat_1 As System.Windows.Forms.TextBox
    Friend WithEvents btLimparTipoMaterialFase3 As System.Windows.Forms.Button
    Friend WithEvents lblCodIdTcabomat_3 As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcabomat_3 As System.Windows.Forms.TextBox

End Class
