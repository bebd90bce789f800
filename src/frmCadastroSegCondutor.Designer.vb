Partial Class frmCadastroSegCondutor
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroSegCondutor))
Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
Me.btNovo = New System.Windows.Forms.ToolStripButton()
Me.btSalvar = New System.Windows.Forms.ToolStripButton()
Me.btExcluir = New System.Windows.Forms.ToolStripButton()
Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
Me.btFechar = New System.Windows.Forms.ToolStripButton()
Me.GroupBox1 = New System.Windows.Forms.GroupBox()
Me.txtIdTcaboiso_neu = New System.Windows.Forms.TextBox()
Me.txtIdTcaboiso_3 = New System.Windows.Forms.TextBox()
Me.txtIdTcaboiso_2 = New System.Windows.Forms.TextBox()
Me.txtIdTcaboiso_1 = New System.Windows.Forms.TextBox()
Me.txtIdTcabomat_neu = New System.Windows.Forms.TextBox()
Me.txtIdTcabomat_3 = New System.Windows.Forms.TextBox()
Me.txtIdTcabomat_2 = New System.Windows.Forms.TextBox()
Me.txtIdTcabomat_1 = New System.Windows.Forms.TextBox()
Me.txtIdTcabobit_neu = New System.Windows.Forms.TextBox()
Me.txtIdTcabobit_3 = New System.Windows.Forms.TextBox()
Me.txtIdTcabobit_2 = New System.Windows.Forms.TextBox()
Me.txtIdTcabobit_1 = New System.Windows.Forms.TextBox()
Me.txtIdTcabofor = New System.Windows.Forms.TextBox()
Me.txtIdTcabogeom = New System.Windows.Forms.TextBox()
Me.txtDescr = New System.Windows.Forms.TextBox()
Me.lblDescr = New System.Windows.Forms.Label()
Me.lblTuc_neu = New System.Windows.Forms.Label()
Me.txtTuc_neu = New System.Windows.Forms.TextBox()
Me.lblA6_neu = New System.Windows.Forms.Label()
Me.txtA6_neu = New System.Windows.Forms.TextBox()
Me.lblA5_neu = New System.Windows.Forms.Label()
Me.txtA5_neu = New System.Windows.Forms.TextBox()
Me.lblA4_neu = New System.Windows.Forms.Label()
Me.txtA4_neu = New System.Windows.Forms.TextBox()
Me.lblA3_neu = New System.Windows.Forms.Label()
Me.txtA3_neu = New System.Windows.Forms.TextBox()
Me.lblA2_neu = New System.Windows.Forms.Label()
Me.txtA2_neu = New System.Windows.Forms.TextBox()
Me.lblA1_neu = New System.Windows.Forms.Label()
Me.txtA1_neu = New System.Windows.Forms.TextBox()
Me.lblCm_neu = New System.Windows.Forms.Label()
Me.txtCm_neu = New System.Windows.Forms.TextBox()
Me.Panel6 = New System.Windows.Forms.Panel()
Me.lblA6_fas = New System.Windows.Forms.Label()
Me.txtA6_fas = New System.Windows.Forms.TextBox()
Me.lblA5_fas = New System.Windows.Forms.Label()
Me.txtA5_fas = New System.Windows.Forms.TextBox()
Me.lblA4_fas = New System.Windows.Forms.Label()
Me.txtA4_fas = New System.Windows.Forms.TextBox()
Me.lblA3_fas = New System.Windows.Forms.Label()
Me.txtA3_fas = New System.Windows.Forms.TextBox()
Me.lblA2_fas = New System.Windows.Forms.Label()
Me.txtA2_fas = New System.Windows.Forms.TextBox()
Me.lblA1_fas = New System.Windows.Forms.Label()
Me.txtA1_fas = New System.Windows.Forms.TextBox()
Me.Panel5 = New System.Windows.Forms.Panel()
Me.lblTuc_fas = New System.Windows.Forms.Label()
Me.txtTuc_fas = New System.Windows.Forms.TextBox()
Me.lblCm_fas = New System.Windows.Forms.Label()
Me.txtCm_fas = New System.Windows.Forms.TextBox()
Me.lblCmax = New System.Windows.Forms.Label()
Me.txtCmax = New System.Windows.Forms.TextBox()
Me.lblCnom = New System.Windows.Forms.Label()
Me.txtCnom = New System.Windows.Forms.TextBox()
Me.lblFtrcnv = New System.Windows.Forms.Label()
Me.txtFtrcnv = New System.Windows.Forms.TextBox()
Me.lblX1 = New System.Windows.Forms.Label()
Me.txtX1 = New System.Windows.Forms.TextBox()
Me.lblR1 = New System.Windows.Forms.Label()
Me.txtR1 = New System.Windows.Forms.TextBox()
Me.lblCnd_fas = New System.Windows.Forms.Label()
Me.txtCnd_fas = New System.Windows.Forms.TextBox()
Me.btLimparTipoIsolacaoFase3 = New System.Windows.Forms.Button()
Me.lblCodIdTcaboiso_3 = New System.Windows.Forms.Label()
Me.txtDescrTcaboiso_3 = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoIsolacaoFase3 = New System.Windows.Forms.Button()
Me.txtCodIdTcaboiso_3 = New System.Windows.Forms.TextBox()
Me.btLimparTipoIsolacaoFase2 = New System.Windows.Forms.Button()
Me.lblCodIdTcaboiso_2 = New System.Windows.Forms.Label()
Me.txtDescrTcaboiso_2 = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoIsolacaoFase2 = New System.Windows.Forms.Button()
Me.txtCodIdTcaboiso_2 = New System.Windows.Forms.TextBox()
Me.Panel4 = New System.Windows.Forms.Panel()
Me.btLimparTipoIsolacaoNeutro = New System.Windows.Forms.Button()
Me.lblCodIdTcaboiso_neu = New System.Windows.Forms.Label()
Me.txtDescrTcaboiso_neu = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoIsolacaoNeutro = New System.Windows.Forms.Button()
Me.txtCodIdTcaboiso_neu = New System.Windows.Forms.TextBox()
Me.btLimparTipoIsolacaoFase1 = New System.Windows.Forms.Button()
Me.lblCodIdTcaboiso_1 = New System.Windows.Forms.Label()
Me.txtDescrTcaboiso_1 = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoIsolacaoFase1 = New System.Windows.Forms.Button()
Me.txtCodIdTcaboiso_1 = New System.Windows.Forms.TextBox()
Me.Panel3 = New System.Windows.Forms.Panel()
Me.btLimparTipoMaterialNeutro = New System.Windows.Forms.Button()
Me.lblCodIdTcabomat_neu = New System.Windows.Forms.Label()
Me.txtDescrTcabomat_neu = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoMaterialNeutro = New System.Windows.Forms.Button()
Me.txtCodIdTcabomat_neu = New System.Windows.Forms.TextBox()
Me.Panel2 = New System.Windows.Forms.Panel()
Me.Panel1 = New System.Windows.Forms.Panel()
Me.btLimparTipoMaterialFase3 = New System.Windows.Forms.Button()
Me.lblCodIdTcabomat_3 = New System.Windows.Forms.Label()
Me.txtDescrTcabomat_3 = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoMaterialFase3 = New System.Windows.Forms.Button()
Me.txtCodIdTcabomat_3 = New System.Windows.Forms.TextBox()
Me.btLimparTipoMaterialFase2 = New System.Windows.Forms.Button()
Me.lblCodIdTcabomat_2 = New System.Windows.Forms.Label()
Me.txtDescrTcabomat_2 = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoMaterialFase2 = New System.Windows.Forms.Button()
Me.txtCodIdTcabomat_2 = New System.Windows.Forms.TextBox()
Me.btLimparTipoMaterialFase1 = New System.Windows.Forms.Button()
Me.lblCodIdTcabomat_1 = New System.Windows.Forms.Label()
Me.txtDescrTcabomat_1 = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoMaterialFase1 = New System.Windows.Forms.Button()
Me.txtCodIdTcabomat_1 = New System.Windows.Forms.TextBox()
Me.btLimparTipoBitolaNeutro = New System.Windows.Forms.Button()
Me.lblCodIdTcabobit_neu = New System.Windows.Forms.Label()
Me.txtDescrTcabobit_neu = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoBitolaNeutro = New System.Windows.Forms.Button()
Me.txtCodIdTcabobit_neu = New System.Windows.Forms.TextBox()
Me.btLimparTipoBitolaFase3 = New System.Windows.Forms.Button()
Me.lblCodIdTcabobit_3 = New System.Windows.Forms.Label()
Me.txtDescrTcabobit_3 = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoBitolaFase3 = New System.Windows.Forms.Button()
Me.txtCodIdTcabobit_3 = New System.Windows.Forms.TextBox()
Me.btLimparTipoBitolaFase2 = New System.Windows.Forms.Button()
Me.lblCodIdTcabobit_2 = New System.Windows.Forms.Label()
Me.txtDescrTcabobit_2 = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoBitolaFase2 = New System.Windows.Forms.Button()
Me.txtCodIdTcabobit_2 = New System.Windows.Forms.TextBox()
Me.btLimparTipoBitolaFase1 = New System.Windows.Forms.Button()
Me.lblCodIdTcabobit_1 = New System.Windows.Forms.Label()
Me.txtDescrTcabobit_1 = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoBitolaFase1 = New System.Windows.Forms.Button()
Me.txtCodIdTcabobit_1 = New System.Windows.Forms.TextBox()
Me.btLimparTipoFormacaoCabo = New System.Windows.Forms.Button()
Me.lblCodIdTcabofor = New System.Windows.Forms.Label()
Me.txtDescrTcabofor = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoFormacaoCabo = New System.Windows.Forms.Button()
Me.txtCodIdTcabofor = New System.Windows.Forms.TextBox()
Me.btLimparTipoGeometriaCabo = New System.Windows.Forms.Button()
Me.lblCodIdTcabogeom = New System.Windows.Forms.Label()
Me.txtDescrTcabogeom = New System.Windows.Forms.TextBox()
Me.btLocalizarTipoGeometriaCabo = New System.Windows.Forms.Button()
Me.txtCodIdTcabogeom = New System.Windows.Forms.TextBox()
Me.txtDist = New System.Windows.Forms.TextBox()
Me.lblDist = New System.Windows.Forms.Label()
Me.lblCod_id = New System.Windows.Forms.Label()
Me.txtCod_id = New System.Windows.Forms.TextBox()
Me.txtId = New System.Windows.Forms.TextBox()
Me.ToolStrip1.SuspendLayout()
Me.GroupBox1.SuspendLayout()
Me.SuspendLayout()
'
'ToolStrip1
'
Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
Me.ToolStrip1.Name = "ToolStrip1"
Me.ToolStrip1.Size = New System.Drawing.Size(1038, 54)
Me.ToolStrip1.TabIndex = 1
Me.ToolStrip1.Text = "ToolStrip1"
'
'btNovo
'
Me.btNovo.Image = My.Resources.Resources.add
Me.btNovo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
Me.btNovo.ImageTransparentColor = System.Drawing.Color.Magenta
Me.btNovo.Name = "btNovo"
Me.btNovo.Size = New System.Drawing.Size(40, 51)
Me.btNovo.Text = "&Novo"
Me.btNovo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
'
'btSalvar
'
Me.btSalvar.Image = My.Resources.Resources.accept
Me.btSalvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
Me.btSalvar.ImageTransparentColor = System.Drawing.Color.Magenta
Me.btSalvar.Name = "btSalvar"
Me.btSalvar.Size = New System.Drawing.Size(42, 51)
Me.btSalvar.Text = "&Salvar"
Me.btSalvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
'
'btExcluir
'
Me.btExcluir.Image = My.Resources.Resources.remove
Me.btExcluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
Me.btExcluir.ImageTransparentColor = System.Drawing.Color.Magenta
Me.btExcluir.Name = "btExcluir"
Me.btExcluir.Size = New System.Drawing.Size(45, 51)
Me.btExcluir.Text = "&Excluir"
Me.btExcluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
'
'ToolStripSeparator1
'
Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 54)
'
'btPesquisar
'
Me.btPesquisar.Image = My.Resources.Resources.search
Me.btPesquisar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
Me.btPesquisar.ImageTransparentColor = System.Drawing.Color.Magenta
Me.btPesquisar.Name = "btPesquisar"
Me.btPesquisar.Size = New System.Drawing.Size(61, 51)
Me.btPesquisar.Text = "&Localizar"
Me.btPesquisar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
'
'ToolStripSeparator2
'
Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 54)
'
'btFechar
'
Me.btFechar.Image = My.Resources.Resources.home
Me.btFechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
Me.btFechar.ImageTransparentColor = System.Drawing.Color.Magenta
Me.btFechar.Name = "btFechar"
Me.btFechar.Size = New System.Drawing.Size(46, 51)
Me.btFechar.Text = "&Fechar"
Me.btFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
'
'GroupBox1
'
Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.GroupBox1.Controls.Add(Me.txtIdTcaboiso_neu)
Me.GroupBox1.Controls.Add(Me.txtIdTcaboiso_3)
Me.GroupBox1.Controls.Add(Me.txtIdTcaboiso_2)
Me.GroupBox1.Controls.Add(Me.txtIdTcaboiso_1)
Me.GroupBox1.Controls.Add(Me.txtIdTcabomat_neu)
Me.GroupBox1.Controls.Add(Me.txtIdTcabomat_3)
Me.GroupBox1.Controls.Add(Me.txtIdTcabomat_2)
Me.GroupBox1.Controls.Add(Me.txtIdTcabomat_1)
Me.GroupBox1.Controls.Add(Me.txtIdTcabobit_neu)
Me.GroupBox1.Controls.Add(Me.txtIdTcabobit_3)
Me.GroupBox1.Controls.Add(Me.txtIdTcabobit_2)
Me.GroupBox1.Controls.Add(Me.txtIdTcabobit_1)
Me.GroupBox1.Controls.Add(Me.txtIdTcabofor)
Me.GroupBox1.Controls.Add(Me.txtIdTcabogeom)
Me.GroupBox1.Controls.Add(Me.txtDescr)
Me.GroupBox1.Controls.Add(Me.lblDescr)
Me.GroupBox1.Controls.Add(Me.lblTuc_neu)
Me.GroupBox1.Controls.Add(Me.txtTuc_neu)
Me.GroupBox1.Controls.Add(Me.lblA6_neu)
Me.GroupBox1.Controls.Add(Me.txtA6_neu)
Me.GroupBox1.Controls.Add(Me.lblA5_neu)
Me.GroupBox1.Controls.Add(Me.txtA5_neu)
Me.GroupBox1.Controls.Add(Me.lblA4_neu)
Me.GroupBox1.Controls.Add(Me.txtA4_neu)
Me.GroupBox1.Controls.Add(Me.lblA3_neu)
Me.GroupBox1.Controls.Add(Me.txtA3_neu)
Me.GroupBox1.Controls.Add(Me.lblA2_neu)
Me.GroupBox1.Controls.Add(Me.txtA2_neu)
Me.GroupBox1.Controls.Add(Me.lblA1_neu)
Me.GroupBox1.Controls.Add(Me.txtA1_neu)
Me.GroupBox1.Controls.Add(Me.lblCm_neu)
Me.GroupBox1.Controls.Add(Me.txtCm_neu)
Me.GroupBox1.Controls.Add(Me.Panel6)
Me.GroupBox1.Controls.Add(Me.lblA6_fas)
Me.GroupBox1.Controls.Add(Me.txtA6_fas)
Me.GroupBox1.Controls.Add(Me.lblA5_fas)
Me.GroupBox1.Controls.Add(Me.txtA5_fas)
Me.GroupBox1.Controls.Add(Me.lblA4_fas)
Me.GroupBox1.Controls.Add(Me.txtA4_fas)
Me.GroupBox1.Controls.Add(Me.lblA3_fas)
Me.GroupBox1.Controls.Add(Me.txtA3_fas)
Me.GroupBox1.Controls.Add(Me.lblA2_fas)
Me.GroupBox1.Controls.Add(Me.txtA2_fas)
Me.GroupBox1.Controls.Add(Me.lblA1_fas)
Me.GroupBox1.Controls.Add(Me.txtA1_fas)
Me.GroupBox1.Controls.Add(Me.Panel5)
Me.GroupBox1.Controls.Add(Me.lblTuc_fas)
Me.GroupBox1.Controls.Add(Me.txtTuc_fas)
Me.GroupBox1.Controls.Add(Me.lblCm_fas)
Me.GroupBox1.Controls.Add(Me.txtCm_fas)
Me.GroupBox1.Controls.Add(Me.lblCmax)
Me.GroupBox1.Controls.Add(Me.txtCmax)
Me.GroupBox1.Controls.Add(Me.lblCnom)
Me.GroupBox1.Controls.Add(Me.txtCnom)
Me.GroupBox1.Controls.Add(Me.lblFtrcnv)
Me.GroupBox1.Controls.Add(Me.txtFtrcnv)
Me.GroupBox1.Controls.Add(Me.lblX1)
Me.GroupBox1.Controls.Add(Me.txtX1)
Me.GroupBox1.Controls.Add(Me.lblR1)
Me.GroupBox1.Controls.Add(Me.txtR1)
Me.GroupBox1.Controls.Add(Me.lblCnd_fas)
Me.GroupBox1.Controls.Add(Me.txtCnd_fas)
Me.GroupBox1.Controls.Add(Me.btLimparTipoIsolacaoFase3)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcaboiso_3)
Me.GroupBox1.Controls.Add(Me.txtDescrTcaboiso_3)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoIsolacaoFase3)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcaboiso_3)
Me.GroupBox1.Controls.Add(Me.btLimparTipoIsolacaoFase2)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcaboiso_2)
Me.GroupBox1.Controls.Add(Me.txtDescrTcaboiso_2)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoIsolacaoFase2)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcaboiso_2)
Me.GroupBox1.Controls.Add(Me.Panel4)
Me.GroupBox1.Controls.Add(Me.btLimparTipoIsolacaoNeutro)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcaboiso_neu)
Me.GroupBox1.Controls.Add(Me.txtDescrTcaboiso_neu)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoIsolacaoNeutro)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcaboiso_neu)
Me.GroupBox1.Controls.Add(Me.btLimparTipoIsolacaoFase1)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcaboiso_1)
Me.GroupBox1.Controls.Add(Me.txtDescrTcaboiso_1)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoIsolacaoFase1)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcaboiso_1)
Me.GroupBox1.Controls.Add(Me.Panel3)
Me.GroupBox1.Controls.Add(Me.btLimparTipoMaterialNeutro)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabomat_neu)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabomat_neu)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoMaterialNeutro)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabomat_neu)
Me.GroupBox1.Controls.Add(Me.Panel2)
Me.GroupBox1.Controls.Add(Me.Panel1)
Me.GroupBox1.Controls.Add(Me.btLimparTipoMaterialFase3)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabomat_3)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabomat_3)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoMaterialFase3)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabomat_3)
Me.GroupBox1.Controls.Add(Me.btLimparTipoMaterialFase2)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabomat_2)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabomat_2)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoMaterialFase2)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabomat_2)
Me.GroupBox1.Controls.Add(Me.btLimparTipoMaterialFase1)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabomat_1)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabomat_1)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoMaterialFase1)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabomat_1)
Me.GroupBox1.Controls.Add(Me.btLimparTipoBitolaNeutro)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabobit_neu)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabobit_neu)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoBitolaNeutro)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabobit_neu)
Me.GroupBox1.Controls.Add(Me.btLimparTipoBitolaFase3)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabobit_3)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabobit_3)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoBitolaFase3)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabobit_3)
Me.GroupBox1.Controls.Add(Me.btLimparTipoBitolaFase2)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabobit_2)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabobit_2)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoBitolaFase2)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabobit_2)
Me.GroupBox1.Controls.Add(Me.btLimparTipoBitolaFase1)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabobit_1)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabobit_1)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoBitolaFase1)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabobit_1)
Me.GroupBox1.Controls.Add(Me.btLimparTipoFormacaoCabo)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabofor)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabofor)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoFormacaoCabo)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabofor)
Me.GroupBox1.Controls.Add(Me.btLimparTipoGeometriaCabo)
Me.GroupBox1.Controls.Add(Me.lblCodIdTcabogeom)
Me.GroupBox1.Controls.Add(Me.txtDescrTcabogeom)
Me.GroupBox1.Controls.Add(Me.btLocalizarTipoGeometriaCabo)
Me.GroupBox1.Controls.Add(Me.txtCodIdTcabogeom)
Me.GroupBox1.Controls.Add(Me.txtDist)
Me.GroupBox1.Controls.Add(Me.lblDist)
Me.GroupBox1.Controls.Add(Me.lblCod_id)
Me.GroupBox1.Controls.Add(Me.txtCod_id)
Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
Me.GroupBox1.Name = "GroupBox1"
Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
Me.GroupBox1.Size = New System.Drawing.Size(1014, 510)
Me.GroupBox1.TabIndex = 0
Me.GroupBox1.TabStop = False
Me.GroupBox1.Text = "Dados - Segmento Condutor"
'
'txtIdTcaboiso_neu
'
Me.txtIdTcaboiso_neu.Enabled = False
Me.txtIdTcaboiso_neu.Location = New System.Drawing.Point(1098, 247)
Me.txtIdTcaboiso_neu.Name = "txtIdTcaboiso_neu"
Me.txtIdTcaboiso_neu.ReadOnly = True
Me.txtIdTcaboiso_neu.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcaboiso_neu.TabIndex = 416
Me.txtIdTcaboiso_neu.TabStop = False
Me.txtIdTcaboiso_neu.Visible = False
'
'txtIdTcaboiso_3
'
Me.txtIdTcaboiso_3.Enabled = False
Me.txtIdTcaboiso_3.Location = New System.Drawing.Point(1032, 247)
Me.txtIdTcaboiso_3.Name = "txtIdTcaboiso_3"
Me.txtIdTcaboiso_3.ReadOnly = True
Me.txtIdTcaboiso_3.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcaboiso_3.TabIndex = 415
Me.txtIdTcaboiso_3.TabStop = False
Me.txtIdTcaboiso_3.Visible = False
'
'txtIdTcaboiso_2
'
Me.txtIdTcaboiso_2.Enabled = False
Me.txtIdTcaboiso_2.Location = New System.Drawing.Point(1098, 218)
Me.txtIdTcaboiso_2.Name = "txtIdTcaboiso_2"
Me.txtIdTcaboiso_2.ReadOnly = True
Me.txtIdTcaboiso_2.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcaboiso_2.TabIndex = 414
Me.txtIdTcaboiso_2.TabStop = False
Me.txtIdTcaboiso_2.Visible = False
'
'txtIdTcaboiso_1
'
Me.txtIdTcaboiso_1.Enabled = False
Me.txtIdTcaboiso_1.Location = New System.Drawing.Point(1032, 218)
Me.txtIdTcaboiso_1.Name = "txtIdTcaboiso_1"
Me.txtIdTcaboiso_1.ReadOnly = True
Me.txtIdTcaboiso_1.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcaboiso_1.TabIndex = 413
Me.txtIdTcaboiso_1.TabStop = False
Me.txtIdTcaboiso_1.Visible = False
'
'txtIdTcabomat_neu
'
Me.txtIdTcabomat_neu.Enabled = False
Me.txtIdTcabomat_neu.Location = New System.Drawing.Point(1098, 181)
Me.txtIdTcabomat_neu.Name = "txtIdTcabomat_neu"
Me.txtIdTcabomat_neu.ReadOnly = True
Me.txtIdTcabomat_neu.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabomat_neu.TabIndex = 412
Me.txtIdTcabomat_neu.TabStop = False
Me.txtIdTcabomat_neu.Visible = False
'
'txtIdTcabomat_3
'
Me.txtIdTcabomat_3.Enabled = False
Me.txtIdTcabomat_3.Location = New System.Drawing.Point(1032, 181)
Me.txtIdTcabomat_3.Name = "txtIdTcabomat_3"
Me.txtIdTcabomat_3.ReadOnly = True
Me.txtIdTcabomat_3.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabomat_3.TabIndex = 411
Me.txtIdTcabomat_3.TabStop = False
Me.txtIdTcabomat_3.Visible = False
'
'txtIdTcabomat_2
'
Me.txtIdTcabomat_2.Enabled = False
Me.txtIdTcabomat_2.Location = New System.Drawing.Point(1098, 152)
Me.txtIdTcabomat_2.Name = "txtIdTcabomat_2"
Me.txtIdTcabomat_2.ReadOnly = True
Me.txtIdTcabomat_2.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabomat_2.TabIndex = 410
Me.txtIdTcabomat_2.TabStop = False
Me.txtIdTcabomat_2.Visible = False
'
'txtIdTcabomat_1
'
Me.txtIdTcabomat_1.Enabled = False
Me.txtIdTcabomat_1.Location = New System.Drawing.Point(1032, 152)
Me.txtIdTcabomat_1.Name = "txtIdTcabomat_1"
Me.txtIdTcabomat_1.ReadOnly = True
Me.txtIdTcabomat_1.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabomat_1.TabIndex = 409
Me.txtIdTcabomat_1.TabStop = False
Me.txtIdTcabomat_1.Visible = False
'
'txtIdTcabobit_neu
'
Me.txtIdTcabobit_neu.Enabled = False
Me.txtIdTcabobit_neu.Location = New System.Drawing.Point(1098, 117)
Me.txtIdTcabobit_neu.Name = "txtIdTcabobit_neu"
Me.txtIdTcabobit_neu.ReadOnly = True
Me.txtIdTcabobit_neu.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabobit_neu.TabIndex = 408
Me.txtIdTcabobit_neu.TabStop = False
Me.txtIdTcabobit_neu.Visible = False
'
'txtIdTcabobit_3
'
Me.txtIdTcabobit_3.Enabled = False
Me.txtIdTcabobit_3.Location = New System.Drawing.Point(1032, 116)
Me.txtIdTcabobit_3.Name = "txtIdTcabobit_3"
Me.txtIdTcabobit_3.ReadOnly = True
Me.txtIdTcabobit_3.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabobit_3.TabIndex = 407
Me.txtIdTcabobit_3.TabStop = False
Me.txtIdTcabobit_3.Visible = False
'
'txtIdTcabobit_2
'
Me.txtIdTcabobit_2.Enabled = False
Me.txtIdTcabobit_2.Location = New System.Drawing.Point(1098, 87)
Me.txtIdTcabobit_2.Name = "txtIdTcabobit_2"
Me.txtIdTcabobit_2.ReadOnly = True
Me.txtIdTcabobit_2.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabobit_2.TabIndex = 406
Me.txtIdTcabobit_2.TabStop = False
Me.txtIdTcabobit_2.Visible = False
'
'txtIdTcabobit_1
'
Me.txtIdTcabobit_1.Enabled = False
Me.txtIdTcabobit_1.Location = New System.Drawing.Point(1032, 87)
Me.txtIdTcabobit_1.Name = "txtIdTcabobit_1"
Me.txtIdTcabobit_1.ReadOnly = True
Me.txtIdTcabobit_1.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabobit_1.TabIndex = 405
Me.txtIdTcabobit_1.TabStop = False
Me.txtIdTcabobit_1.Visible = False
'
'txtIdTcabofor
'
Me.txtIdTcabofor.Enabled = False
Me.txtIdTcabofor.Location = New System.Drawing.Point(1098, 51)
Me.txtIdTcabofor.Name = "txtIdTcabofor"
Me.txtIdTcabofor.ReadOnly = True
Me.txtIdTcabofor.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabofor.TabIndex = 404
Me.txtIdTcabofor.TabStop = False
Me.txtIdTcabofor.Visible = False
'
'txtIdTcabogeom
'
Me.txtIdTcabogeom.Enabled = False
Me.txtIdTcabogeom.Location = New System.Drawing.Point(1032, 51)
Me.txtIdTcabogeom.Name = "txtIdTcabogeom"
Me.txtIdTcabogeom.ReadOnly = True
Me.txtIdTcabogeom.Size = New System.Drawing.Size(50, 23)
Me.txtIdTcabogeom.TabIndex = 278
Me.txtIdTcabogeom.TabStop = False
Me.txtIdTcabogeom.Visible = False
'
'txtDescr
'
Me.txtDescr.AccessibleDescription = "Descrição Livre"
Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescr.Location = New System.Drawing.Point(207, 470)
Me.txtDescr.MaxLength = 255
Me.txtDescr.Multiline = True
Me.txtDescr.Name = "txtDescr"
Me.txtDescr.Size = New System.Drawing.Size(791, 23)
Me.txtDescr.TabIndex = 81
'
'lblDescr
'
Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblDescr.Location = New System.Drawing.Point(112, 474)
Me.lblDescr.Name = "lblDescr"
Me.lblDescr.Size = New System.Drawing.Size(89, 15)
Me.lblDescr.TabIndex = 403
Me.lblDescr.Text = "Descrição Livre:"
'
'lblTuc_neu
'
Me.lblTuc_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblTuc_neu.AutoSize = True
Me.lblTuc_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblTuc_neu.Location = New System.Drawing.Point(262, 416)
Me.lblTuc_neu.Name = "lblTuc_neu"
Me.lblTuc_neu.Size = New System.Drawing.Size(186, 15)
Me.lblTuc_neu.TabIndex = 401
Me.lblTuc_neu.Text = "Código Neutro Unidade Cadastro:"
Me.lblTuc_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtTuc_neu
'
Me.txtTuc_neu.AccessibleDescription = "Código Neutro Unidade Cadastro"
Me.txtTuc_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtTuc_neu.Location = New System.Drawing.Point(454, 412)
Me.txtTuc_neu.MaxLength = 3
Me.txtTuc_neu.Name = "txtTuc_neu"
Me.txtTuc_neu.Size = New System.Drawing.Size(40, 23)
Me.txtTuc_neu.TabIndex = 74
'
'lblA6_neu
'
Me.lblA6_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA6_neu.AutoSize = True
Me.lblA6_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA6_neu.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA6_neu.Location = New System.Drawing.Point(787, 445)
Me.lblA6_neu.Name = "lblA6_neu"
Me.lblA6_neu.Size = New System.Drawing.Size(138, 15)
Me.lblA6_neu.TabIndex = 399
Me.lblA6_neu.Text = "Código Neutro Atrib. A6:"
Me.lblA6_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA6_neu
'
Me.txtA6_neu.AccessibleDescription = "Código Neutro Atrib. A6"
Me.txtA6_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA6_neu.Location = New System.Drawing.Point(931, 441)
Me.txtA6_neu.MaxLength = 2
Me.txtA6_neu.Name = "txtA6_neu"
Me.txtA6_neu.Size = New System.Drawing.Size(40, 23)
Me.txtA6_neu.TabIndex = 80
'
'lblA5_neu
'
Me.lblA5_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA5_neu.AutoSize = True
Me.lblA5_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA5_neu.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA5_neu.Location = New System.Drawing.Point(562, 445)
Me.lblA5_neu.Name = "lblA5_neu"
Me.lblA5_neu.Size = New System.Drawing.Size(153, 15)
Me.lblA5_neu.TabIndex = 398
Me.lblA5_neu.Text = "Código Neutro Atributo A5:"
Me.lblA5_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA5_neu
'
Me.txtA5_neu.AccessibleDescription = "Código Neutro Atributo A5"
Me.txtA5_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA5_neu.Location = New System.Drawing.Point(721, 441)
Me.txtA5_neu.MaxLength = 2
Me.txtA5_neu.Name = "txtA5_neu"
Me.txtA5_neu.Size = New System.Drawing.Size(40, 23)
Me.txtA5_neu.TabIndex = 79
'
'lblA4_neu
'
Me.lblA4_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA4_neu.AutoSize = True
Me.lblA4_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA4_neu.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA4_neu.Location = New System.Drawing.Point(295, 445)
Me.lblA4_neu.Name = "lblA4_neu"
Me.lblA4_neu.Size = New System.Drawing.Size(153, 15)
Me.lblA4_neu.TabIndex = 397
Me.lblA4_neu.Text = "Código Neutro Atributo A4:"
Me.lblA4_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA4_neu
'
Me.txtA4_neu.AccessibleDescription = "Código Neutro Atributo A4"
Me.txtA4_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA4_neu.Location = New System.Drawing.Point(454, 441)
Me.txtA4_neu.MaxLength = 2
Me.txtA4_neu.Name = "txtA4_neu"
Me.txtA4_neu.Size = New System.Drawing.Size(40, 23)
Me.txtA4_neu.TabIndex = 78
'
'lblA3_neu
'
Me.lblA3_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA3_neu.AutoSize = True
Me.lblA3_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA3_neu.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA3_neu.Location = New System.Drawing.Point(48, 445)
Me.lblA3_neu.Name = "lblA3_neu"
Me.lblA3_neu.Size = New System.Drawing.Size(153, 15)
Me.lblA3_neu.TabIndex = 396
Me.lblA3_neu.Text = "Código Neutro Atributo A3:"
Me.lblA3_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA3_neu
'
Me.txtA3_neu.AccessibleDescription = "Código Neutro Atributo A3"
Me.txtA3_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA3_neu.Location = New System.Drawing.Point(207, 441)
Me.txtA3_neu.MaxLength = 2
Me.txtA3_neu.Name = "txtA3_neu"
Me.txtA3_neu.Size = New System.Drawing.Size(40, 23)
Me.txtA3_neu.TabIndex = 77
'
'lblA2_neu
'
Me.lblA2_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA2_neu.AutoSize = True
Me.lblA2_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA2_neu.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA2_neu.Location = New System.Drawing.Point(787, 416)
Me.lblA2_neu.Name = "lblA2_neu"
Me.lblA2_neu.Size = New System.Drawing.Size(138, 15)
Me.lblA2_neu.TabIndex = 395
Me.lblA2_neu.Text = "Código Neutro Atrib. A2:"
Me.lblA2_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA2_neu
'
Me.txtA2_neu.AccessibleDescription = "Código Neutro Atrib. A2"
Me.txtA2_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA2_neu.Location = New System.Drawing.Point(931, 412)
Me.txtA2_neu.MaxLength = 2
Me.txtA2_neu.Name = "txtA2_neu"
Me.txtA2_neu.Size = New System.Drawing.Size(40, 23)
Me.txtA2_neu.TabIndex = 76
'
'lblA1_neu
'
Me.lblA1_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA1_neu.AutoSize = True
Me.lblA1_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA1_neu.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA1_neu.Location = New System.Drawing.Point(524, 416)
Me.lblA1_neu.Name = "lblA1_neu"
Me.lblA1_neu.Size = New System.Drawing.Size(191, 15)
Me.lblA1_neu.TabIndex = 394
Me.lblA1_neu.Text = "Código Neutro Atrib. Tipo de Bem:"
Me.lblA1_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA1_neu
'
Me.txtA1_neu.AccessibleDescription = "Código Neutro Atrib. Tipo de Bem"
Me.txtA1_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA1_neu.Location = New System.Drawing.Point(721, 412)
Me.txtA1_neu.MaxLength = 2
Me.txtA1_neu.Name = "txtA1_neu"
Me.txtA1_neu.Size = New System.Drawing.Size(40, 23)
Me.txtA1_neu.TabIndex = 75
'
'lblCm_neu
'
Me.lblCm_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCm_neu.AutoSize = True
Me.lblCm_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCm_neu.Location = New System.Drawing.Point(25, 416)
Me.lblCm_neu.Name = "lblCm_neu"
Me.lblCm_neu.Size = New System.Drawing.Size(176, 15)
Me.lblCm_neu.TabIndex = 392
Me.lblCm_neu.Text = "Código Neutro Centro Modular:"
Me.lblCm_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtCm_neu
'
Me.txtCm_neu.AccessibleDescription = "Código Neutro Centro Modular"
Me.txtCm_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCm_neu.Location = New System.Drawing.Point(207, 412)
Me.txtCm_neu.MaxLength = 3
Me.txtCm_neu.Name = "txtCm_neu"
Me.txtCm_neu.Size = New System.Drawing.Size(40, 23)
Me.txtCm_neu.TabIndex = 73
'
'Panel6
'
Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Panel6.BackColor = System.Drawing.Color.Silver
Me.Panel6.Location = New System.Drawing.Point(22, 405)
Me.Panel6.Name = "Panel6"
Me.Panel6.Size = New System.Drawing.Size(976, 1)
Me.Panel6.TabIndex = 383
'
'lblA6_fas
'
Me.lblA6_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA6_fas.AutoSize = True
Me.lblA6_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA6_fas.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA6_fas.Location = New System.Drawing.Point(786, 380)
Me.lblA6_fas.Name = "lblA6_fas"
Me.lblA6_fas.Size = New System.Drawing.Size(139, 15)
Me.lblA6_fas.TabIndex = 382
Me.lblA6_fas.Text = "Código Fase Atributo A6:"
Me.lblA6_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA6_fas
'
Me.txtA6_fas.AccessibleDescription = "Código Fase Atributo A6"
Me.txtA6_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA6_fas.Location = New System.Drawing.Point(931, 376)
Me.txtA6_fas.MaxLength = 2
Me.txtA6_fas.Name = "txtA6_fas"
Me.txtA6_fas.Size = New System.Drawing.Size(40, 23)
Me.txtA6_fas.TabIndex = 72
'
'lblA5_fas
'
Me.lblA5_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA5_fas.AutoSize = True
Me.lblA5_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA5_fas.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA5_fas.Location = New System.Drawing.Point(576, 380)
Me.lblA5_fas.Name = "lblA5_fas"
Me.lblA5_fas.Size = New System.Drawing.Size(139, 15)
Me.lblA5_fas.TabIndex = 381
Me.lblA5_fas.Text = "Código Fase Atributo A5:"
Me.lblA5_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA5_fas
'
Me.txtA5_fas.AccessibleDescription = "Código Fase Atributo A5"
Me.txtA5_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA5_fas.Location = New System.Drawing.Point(721, 376)
Me.txtA5_fas.MaxLength = 2
Me.txtA5_fas.Name = "txtA5_fas"
Me.txtA5_fas.Size = New System.Drawing.Size(40, 23)
Me.txtA5_fas.TabIndex = 71
'
'lblA4_fas
'
Me.lblA4_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA4_fas.AutoSize = True
Me.lblA4_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA4_fas.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA4_fas.Location = New System.Drawing.Point(309, 380)
Me.lblA4_fas.Name = "lblA4_fas"
Me.lblA4_fas.Size = New System.Drawing.Size(139, 15)
Me.lblA4_fas.TabIndex = 380
Me.lblA4_fas.Text = "Código Fase Atributo A4:"
Me.lblA4_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA4_fas
'
Me.txtA4_fas.AccessibleDescription = "Código Fase Atributo A4"
Me.txtA4_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA4_fas.Location = New System.Drawing.Point(454, 376)
Me.txtA4_fas.MaxLength = 2
Me.txtA4_fas.Name = "txtA4_fas"
Me.txtA4_fas.Size = New System.Drawing.Size(40, 23)
Me.txtA4_fas.TabIndex = 70
'
'lblA3_fas
'
Me.lblA3_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA3_fas.AutoSize = True
Me.lblA3_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA3_fas.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA3_fas.Location = New System.Drawing.Point(62, 380)
Me.lblA3_fas.Name = "lblA3_fas"
Me.lblA3_fas.Size = New System.Drawing.Size(139, 15)
Me.lblA3_fas.TabIndex = 379
Me.lblA3_fas.Text = "Código Fase Atributo A3:"
Me.lblA3_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA3_fas
'
Me.txtA3_fas.AccessibleDescription = "Código Fase Atributo A3"
Me.txtA3_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA3_fas.Location = New System.Drawing.Point(207, 376)
Me.txtA3_fas.MaxLength = 2
Me.txtA3_fas.Name = "txtA3_fas"
Me.txtA3_fas.Size = New System.Drawing.Size(40, 23)
Me.txtA3_fas.TabIndex = 69
'
'lblA2_fas
'
Me.lblA2_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA2_fas.AutoSize = True
Me.lblA2_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA2_fas.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA2_fas.Location = New System.Drawing.Point(786, 351)
Me.lblA2_fas.Name = "lblA2_fas"
Me.lblA2_fas.Size = New System.Drawing.Size(139, 15)
Me.lblA2_fas.TabIndex = 378
Me.lblA2_fas.Text = "Código Fase Atributo A2:"
Me.lblA2_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA2_fas
'
Me.txtA2_fas.AccessibleDescription = "Código Fase Atributo A2"
Me.txtA2_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA2_fas.Location = New System.Drawing.Point(931, 347)
Me.txtA2_fas.MaxLength = 2
Me.txtA2_fas.Name = "txtA2_fas"
Me.txtA2_fas.Size = New System.Drawing.Size(40, 23)
Me.txtA2_fas.TabIndex = 68
'
'lblA1_fas
'
Me.lblA1_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblA1_fas.AutoSize = True
Me.lblA1_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblA1_fas.ImageAlign = System.Drawing.ContentAlignment.TopRight
Me.lblA1_fas.Location = New System.Drawing.Point(523, 351)
Me.lblA1_fas.Name = "lblA1_fas"
Me.lblA1_fas.Size = New System.Drawing.Size(192, 15)
Me.lblA1_fas.TabIndex = 377
Me.lblA1_fas.Text = "Código Fase Atributo Tipo de Bem:"
Me.lblA1_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtA1_fas
'
Me.txtA1_fas.AccessibleDescription = "Código Fase Atributo Tipo de Bem"
Me.txtA1_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtA1_fas.Location = New System.Drawing.Point(721, 347)
Me.txtA1_fas.MaxLength = 2
Me.txtA1_fas.Name = "txtA1_fas"
Me.txtA1_fas.Size = New System.Drawing.Size(40, 23)
Me.txtA1_fas.TabIndex = 67
'
'Panel5
'
Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Panel5.BackColor = System.Drawing.Color.Silver
Me.Panel5.Location = New System.Drawing.Point(22, 340)
Me.Panel5.Name = "Panel5"
Me.Panel5.Size = New System.Drawing.Size(976, 1)
Me.Panel5.TabIndex = 370
'
'lblTuc_fas
'
Me.lblTuc_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblTuc_fas.AutoSize = True
Me.lblTuc_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblTuc_fas.Location = New System.Drawing.Point(276, 351)
Me.lblTuc_fas.Name = "lblTuc_fas"
Me.lblTuc_fas.Size = New System.Drawing.Size(172, 15)
Me.lblTuc_fas.TabIndex = 369
Me.lblTuc_fas.Text = "Código Fase Unidade Cadastro:"
Me.lblTuc_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtTuc_fas
'
Me.txtTuc_fas.AccessibleDescription = "Código Fase Unidade Cadastro"
Me.txtTuc_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtTuc_fas.Location = New System.Drawing.Point(454, 347)
Me.txtTuc_fas.MaxLength = 3
Me.txtTuc_fas.Name = "txtTuc_fas"
Me.txtTuc_fas.Size = New System.Drawing.Size(40, 23)
Me.txtTuc_fas.TabIndex = 66
'
'lblCm_fas
'
Me.lblCm_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCm_fas.AutoSize = True
Me.lblCm_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCm_fas.Location = New System.Drawing.Point(39, 351)
Me.lblCm_fas.Name = "lblCm_fas"
Me.lblCm_fas.Size = New System.Drawing.Size(162, 15)
Me.lblCm_fas.TabIndex = 368
Me.lblCm_fas.Text = "Código Fase Centro Modular:"
Me.lblCm_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtCm_fas
'
Me.txtCm_fas.AccessibleDescription = "Código Fase Centro Modular"
Me.txtCm_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCm_fas.Location = New System.Drawing.Point(207, 347)
Me.txtCm_fas.MaxLength = 3
Me.txtCm_fas.Name = "txtCm_fas"
Me.txtCm_fas.Size = New System.Drawing.Size(40, 23)
Me.txtCm_fas.TabIndex = 65
'
'lblCmax
'
Me.lblCmax.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCmax.AutoSize = True
Me.lblCmax.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCmax.Location = New System.Drawing.Point(665, 315)
Me.lblCmax.Name = "lblCmax"
Me.lblCmax.Size = New System.Drawing.Size(174, 15)
Me.lblCmax.TabIndex = 365
Me.lblCmax.Text = "Corrente Máxima Condutor (A):"
Me.lblCmax.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtCmax
'
Me.txtCmax.AccessibleDescription = "Corrente Máxima Condutor (A)"
Me.txtCmax.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCmax.Location = New System.Drawing.Point(845, 311)
Me.txtCmax.MaxLength = 14
Me.txtCmax.Name = "txtCmax"
Me.txtCmax.Size = New System.Drawing.Size(70, 23)
Me.txtCmax.TabIndex = 64
Me.txtCmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'lblCnom
'
Me.lblCnom.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCnom.AutoSize = True
Me.lblCnom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCnom.Location = New System.Drawing.Point(347, 315)
Me.lblCnom.Name = "lblCnom"
Me.lblCnom.Size = New System.Drawing.Size(178, 15)
Me.lblCnom.TabIndex = 364
Me.lblCnom.Text = "Corrente Nominal Condutor (A):"
Me.lblCnom.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtCnom
'
Me.txtCnom.AccessibleDescription = "Corrente Nominal Condutor (A)"
Me.txtCnom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCnom.Location = New System.Drawing.Point(528, 311)
Me.txtCnom.MaxLength = 14
Me.txtCnom.Name = "txtCnom"
Me.txtCnom.Size = New System.Drawing.Size(70, 23)
Me.txtCnom.TabIndex = 63
Me.txtCnom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'lblFtrcnv
'
Me.lblFtrcnv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblFtrcnv.AutoSize = True
Me.lblFtrcnv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblFtrcnv.Location = New System.Drawing.Point(89, 315)
Me.lblFtrcnv.Name = "lblFtrcnv"
Me.lblFtrcnv.Size = New System.Drawing.Size(112, 15)
Me.lblFtrcnv.TabIndex = 363
Me.lblFtrcnv.Text = "Fator de Conversão:"
Me.lblFtrcnv.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtFtrcnv
'
Me.txtFtrcnv.AccessibleDescription = "Fator de Conversão"
Me.txtFtrcnv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtFtrcnv.Location = New System.Drawing.Point(207, 311)
Me.txtFtrcnv.MaxLength = 14
Me.txtFtrcnv.Name = "txtFtrcnv"
Me.txtFtrcnv.Size = New System.Drawing.Size(70, 23)
Me.txtFtrcnv.TabIndex = 62
Me.txtFtrcnv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'lblX1
'
Me.lblX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblX1.AutoSize = True
Me.lblX1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblX1.Location = New System.Drawing.Point(614, 286)
Me.lblX1.Name = "lblX1"
Me.lblX1.Size = New System.Drawing.Size(225, 15)
Me.lblX1.TabIndex = 359
Me.lblX1.Text = "Reatância Sequência Positiva (ohms/km):"
Me.lblX1.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtX1
'
Me.txtX1.AccessibleDescription = "Reatância Sequência Positiva (ohms/km):"
Me.txtX1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtX1.Location = New System.Drawing.Point(845, 282)
Me.txtX1.MaxLength = 14
Me.txtX1.Name = "txtX1"
Me.txtX1.Size = New System.Drawing.Size(70, 23)
Me.txtX1.TabIndex = 61
Me.txtX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'lblR1
'
Me.lblR1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblR1.AutoSize = True
Me.lblR1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblR1.Location = New System.Drawing.Point(293, 286)
Me.lblR1.Name = "lblR1"
Me.lblR1.Size = New System.Drawing.Size(232, 15)
Me.lblR1.TabIndex = 358
Me.lblR1.Text = "Resistência Sequência Positiva (ohms/km):"
Me.lblR1.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtR1
'
Me.txtR1.AccessibleDescription = "Resistência Sequência Positiva (ohms/km)"
Me.txtR1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtR1.Location = New System.Drawing.Point(528, 282)
Me.txtR1.MaxLength = 14
Me.txtR1.Name = "txtR1"
Me.txtR1.Size = New System.Drawing.Size(70, 23)
Me.txtR1.TabIndex = 60
Me.txtR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'lblCnd_fas
'
Me.lblCnd_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCnd_fas.AutoSize = True
Me.lblCnd_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCnd_fas.Location = New System.Drawing.Point(35, 286)
Me.lblCnd_fas.Name = "lblCnd_fas"
Me.lblCnd_fas.Size = New System.Drawing.Size(166, 15)
Me.lblCnd_fas.TabIndex = 357
Me.lblCnd_fas.Text = "Número Condutores por Fase:"
Me.lblCnd_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtCnd_fas
'
Me.txtCnd_fas.AccessibleDescription = "Número Condutores por Fase"
Me.txtCnd_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCnd_fas.Location = New System.Drawing.Point(207, 282)
Me.txtCnd_fas.MaxLength = 11
Me.txtCnd_fas.Name = "txtCnd_fas"
Me.txtCnd_fas.Size = New System.Drawing.Size(70, 23)
Me.txtCnd_fas.TabIndex = 59
Me.txtCnd_fas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'btLimparTipoIsolacaoFase3
'
Me.btLimparTipoIsolacaoFase3.Image = CType(resources.GetObject("btLimparTipoIsolacaoFase3.Image"), System.Drawing.Image)
Me.btLimparTipoIsolacaoFase3.Location = New System.Drawing.Point(302, 246)
Me.btLimparTipoIsolacaoFase3.Name = "btLimparTipoIsolacaoFase3"
Me.btLimparTipoIsolacaoFase3.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoIsolacaoFase3.TabIndex = 53
Me.btLimparTipoIsolacaoFase3.UseVisualStyleBackColor = True
'
'lblCodIdTcaboiso_3
'
Me.lblCodIdTcaboiso_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcaboiso_3.AutoSize = True
Me.lblCodIdTcaboiso_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcaboiso_3.Location = New System.Drawing.Point(28, 250)
Me.lblCodIdTcaboiso_3.Name = "lblCodIdTcaboiso_3"
Me.lblCodIdTcaboiso_3.Size = New System.Drawing.Size(173, 15)
Me.lblCodIdTcaboiso_3.TabIndex = 314
Me.lblCodIdTcaboiso_3.Text = "Código Tipo Isolação da Fase 3:"
Me.lblCodIdTcaboiso_3.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcaboiso_3
'
Me.txtDescrTcaboiso_3.AccessibleDescription = ""
Me.txtDescrTcaboiso_3.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcaboiso_3.Enabled = False
Me.txtDescrTcaboiso_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcaboiso_3.Location = New System.Drawing.Point(330, 246)
Me.txtDescrTcaboiso_3.MaxLength = 255
Me.txtDescrTcaboiso_3.Name = "txtDescrTcaboiso_3"
Me.txtDescrTcaboiso_3.Size = New System.Drawing.Size(164, 23)
Me.txtDescrTcaboiso_3.TabIndex = 54
'
'btLocalizarTipoIsolacaoFase3
'
Me.btLocalizarTipoIsolacaoFase3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoIsolacaoFase3.Image = My.Resources.Resources.search1
Me.btLocalizarTipoIsolacaoFase3.Location = New System.Drawing.Point(279, 246)
Me.btLocalizarTipoIsolacaoFase3.Name = "btLocalizarTipoIsolacaoFase3"
Me.btLocalizarTipoIsolacaoFase3.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoIsolacaoFase3.TabIndex = 52
Me.btLocalizarTipoIsolacaoFase3.UseVisualStyleBackColor = True
'
'txtCodIdTcaboiso_3
'
Me.txtCodIdTcaboiso_3.AccessibleDescription = "Código Tipo Isolação da Fase 3"
Me.txtCodIdTcaboiso_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcaboiso_3.Location = New System.Drawing.Point(207, 246)
Me.txtCodIdTcaboiso_3.MaxLength = 2
Me.txtCodIdTcaboiso_3.Name = "txtCodIdTcaboiso_3"
Me.txtCodIdTcaboiso_3.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcaboiso_3.TabIndex = 51
'
'btLimparTipoIsolacaoFase2
'
Me.btLimparTipoIsolacaoFase2.Image = CType(resources.GetObject("btLimparTipoIsolacaoFase2.Image"), System.Drawing.Image)
Me.btLimparTipoIsolacaoFase2.Location = New System.Drawing.Point(785, 217)
Me.btLimparTipoIsolacaoFase2.Name = "btLimparTipoIsolacaoFase2"
Me.btLimparTipoIsolacaoFase2.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoIsolacaoFase2.TabIndex = 49
Me.btLimparTipoIsolacaoFase2.UseVisualStyleBackColor = True
'
'lblCodIdTcaboiso_2
'
Me.lblCodIdTcaboiso_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcaboiso_2.AutoSize = True
Me.lblCodIdTcaboiso_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcaboiso_2.Location = New System.Drawing.Point(512, 221)
Me.lblCodIdTcaboiso_2.Name = "lblCodIdTcaboiso_2"
Me.lblCodIdTcaboiso_2.Size = New System.Drawing.Size(173, 15)
Me.lblCodIdTcaboiso_2.TabIndex = 309
Me.lblCodIdTcaboiso_2.Text = "Código Tipo Isolação da Fase 2:"
Me.lblCodIdTcaboiso_2.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcaboiso_2
'
Me.txtDescrTcaboiso_2.AccessibleDescription = ""
Me.txtDescrTcaboiso_2.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcaboiso_2.Enabled = False
Me.txtDescrTcaboiso_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcaboiso_2.Location = New System.Drawing.Point(814, 217)
Me.txtDescrTcaboiso_2.MaxLength = 255
Me.txtDescrTcaboiso_2.Name = "txtDescrTcaboiso_2"
Me.txtDescrTcaboiso_2.Size = New System.Drawing.Size(184, 23)
Me.txtDescrTcaboiso_2.TabIndex = 50
'
'btLocalizarTipoIsolacaoFase2
'
Me.btLocalizarTipoIsolacaoFase2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoIsolacaoFase2.Image = My.Resources.Resources.search1
Me.btLocalizarTipoIsolacaoFase2.Location = New System.Drawing.Point(762, 217)
Me.btLocalizarTipoIsolacaoFase2.Name = "btLocalizarTipoIsolacaoFase2"
Me.btLocalizarTipoIsolacaoFase2.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoIsolacaoFase2.TabIndex = 48
Me.btLocalizarTipoIsolacaoFase2.UseVisualStyleBackColor = True
'
'txtCodIdTcaboiso_2
'
Me.txtCodIdTcaboiso_2.AccessibleDescription = "Código Tipo Isolação da Fase 2"
Me.txtCodIdTcaboiso_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcaboiso_2.Location = New System.Drawing.Point(691, 217)
Me.txtCodIdTcaboiso_2.MaxLength = 2
Me.txtCodIdTcaboiso_2.Name = "txtCodIdTcaboiso_2"
Me.txtCodIdTcaboiso_2.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcaboiso_2.TabIndex = 47
'
'Panel4
'
Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Panel4.BackColor = System.Drawing.Color.Silver
Me.Panel4.Location = New System.Drawing.Point(22, 275)
Me.Panel4.Name = "Panel4"
Me.Panel4.Size = New System.Drawing.Size(976, 1)
Me.Panel4.TabIndex = 304
'
'btLimparTipoIsolacaoNeutro
'
Me.btLimparTipoIsolacaoNeutro.Image = CType(resources.GetObject("btLimparTipoIsolacaoNeutro.Image"), System.Drawing.Image)
Me.btLimparTipoIsolacaoNeutro.Location = New System.Drawing.Point(785, 246)
Me.btLimparTipoIsolacaoNeutro.Name = "btLimparTipoIsolacaoNeutro"
Me.btLimparTipoIsolacaoNeutro.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoIsolacaoNeutro.TabIndex = 57
Me.btLimparTipoIsolacaoNeutro.UseVisualStyleBackColor = True
'
'lblCodIdTcaboiso_neu
'
Me.lblCodIdTcaboiso_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcaboiso_neu.AutoSize = True
Me.lblCodIdTcaboiso_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcaboiso_neu.Location = New System.Drawing.Point(506, 250)
Me.lblCodIdTcaboiso_neu.Name = "lblCodIdTcaboiso_neu"
Me.lblCodIdTcaboiso_neu.Size = New System.Drawing.Size(179, 15)
Me.lblCodIdTcaboiso_neu.TabIndex = 303
Me.lblCodIdTcaboiso_neu.Text = "Código Tipo Isolação do Neutro:"
Me.lblCodIdTcaboiso_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcaboiso_neu
'
Me.txtDescrTcaboiso_neu.AccessibleDescription = ""
Me.txtDescrTcaboiso_neu.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcaboiso_neu.Enabled = False
Me.txtDescrTcaboiso_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcaboiso_neu.Location = New System.Drawing.Point(814, 246)
Me.txtDescrTcaboiso_neu.MaxLength = 255
Me.txtDescrTcaboiso_neu.Name = "txtDescrTcaboiso_neu"
Me.txtDescrTcaboiso_neu.Size = New System.Drawing.Size(184, 23)
Me.txtDescrTcaboiso_neu.TabIndex = 58
'
'btLocalizarTipoIsolacaoNeutro
'
Me.btLocalizarTipoIsolacaoNeutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoIsolacaoNeutro.Image = My.Resources.Resources.search1
Me.btLocalizarTipoIsolacaoNeutro.Location = New System.Drawing.Point(762, 246)
Me.btLocalizarTipoIsolacaoNeutro.Name = "btLocalizarTipoIsolacaoNeutro"
Me.btLocalizarTipoIsolacaoNeutro.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoIsolacaoNeutro.TabIndex = 56
Me.btLocalizarTipoIsolacaoNeutro.UseVisualStyleBackColor = True
'
'txtCodIdTcaboiso_neu
'
Me.txtCodIdTcaboiso_neu.AccessibleDescription = "Código Tipo Isolação do Neutro"
Me.txtCodIdTcaboiso_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcaboiso_neu.Location = New System.Drawing.Point(691, 246)
Me.txtCodIdTcaboiso_neu.MaxLength = 2
Me.txtCodIdTcaboiso_neu.Name = "txtCodIdTcaboiso_neu"
Me.txtCodIdTcaboiso_neu.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcaboiso_neu.TabIndex = 55
'
'btLimparTipoIsolacaoFase1
'
Me.btLimparTipoIsolacaoFase1.Image = CType(resources.GetObject("btLimparTipoIsolacaoFase1.Image"), System.Drawing.Image)
Me.btLimparTipoIsolacaoFase1.Location = New System.Drawing.Point(302, 217)
Me.btLimparTipoIsolacaoFase1.Name = "btLimparTipoIsolacaoFase1"
Me.btLimparTipoIsolacaoFase1.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoIsolacaoFase1.TabIndex = 45
Me.btLimparTipoIsolacaoFase1.UseVisualStyleBackColor = True
'
'lblCodIdTcaboiso_1
'
Me.lblCodIdTcaboiso_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcaboiso_1.AutoSize = True
Me.lblCodIdTcaboiso_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcaboiso_1.Location = New System.Drawing.Point(28, 221)
Me.lblCodIdTcaboiso_1.Name = "lblCodIdTcaboiso_1"
Me.lblCodIdTcaboiso_1.Size = New System.Drawing.Size(173, 15)
Me.lblCodIdTcaboiso_1.TabIndex = 300
Me.lblCodIdTcaboiso_1.Text = "Código Tipo Isolação da Fase 1:"
Me.lblCodIdTcaboiso_1.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcaboiso_1
'
Me.txtDescrTcaboiso_1.AccessibleDescription = ""
Me.txtDescrTcaboiso_1.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcaboiso_1.Enabled = False
Me.txtDescrTcaboiso_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcaboiso_1.Location = New System.Drawing.Point(330, 217)
Me.txtDescrTcaboiso_1.MaxLength = 255
Me.txtDescrTcaboiso_1.Name = "txtDescrTcaboiso_1"
Me.txtDescrTcaboiso_1.Size = New System.Drawing.Size(164, 23)
Me.txtDescrTcaboiso_1.TabIndex = 46
'
'btLocalizarTipoIsolacaoFase1
'
Me.btLocalizarTipoIsolacaoFase1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoIsolacaoFase1.Image = My.Resources.Resources.search1
Me.btLocalizarTipoIsolacaoFase1.Location = New System.Drawing.Point(279, 217)
Me.btLocalizarTipoIsolacaoFase1.Name = "btLocalizarTipoIsolacaoFase1"
Me.btLocalizarTipoIsolacaoFase1.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoIsolacaoFase1.TabIndex = 44
Me.btLocalizarTipoIsolacaoFase1.UseVisualStyleBackColor = True
'
'txtCodIdTcaboiso_1
'
Me.txtCodIdTcaboiso_1.AccessibleDescription = "Código Tipo Isolação da Fase 1"
Me.txtCodIdTcaboiso_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcaboiso_1.Location = New System.Drawing.Point(207, 217)
Me.txtCodIdTcaboiso_1.MaxLength = 2
Me.txtCodIdTcaboiso_1.Name = "txtCodIdTcaboiso_1"
Me.txtCodIdTcaboiso_1.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcaboiso_1.TabIndex = 43
'
'Panel3
'
Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Panel3.BackColor = System.Drawing.Color.Silver
Me.Panel3.Location = New System.Drawing.Point(22, 210)
Me.Panel3.Name = "Panel3"
Me.Panel3.Size = New System.Drawing.Size(976, 1)
Me.Panel3.TabIndex = 283
'
'btLimparTipoMaterialNeutro
'
Me.btLimparTipoMaterialNeutro.Image = CType(resources.GetObject("btLimparTipoMaterialNeutro.Image"), System.Drawing.Image)
Me.btLimparTipoMaterialNeutro.Location = New System.Drawing.Point(785, 181)
Me.btLimparTipoMaterialNeutro.Name = "btLimparTipoMaterialNeutro"
Me.btLimparTipoMaterialNeutro.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoMaterialNeutro.TabIndex = 41
Me.btLimparTipoMaterialNeutro.UseVisualStyleBackColor = True
'
'lblCodIdTcabomat_neu
'
Me.lblCodIdTcabomat_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabomat_neu.AutoSize = True
Me.lblCodIdTcabomat_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabomat_neu.Location = New System.Drawing.Point(506, 185)
Me.lblCodIdTcabomat_neu.Name = "lblCodIdTcabomat_neu"
Me.lblCodIdTcabomat_neu.Size = New System.Drawing.Size(179, 15)
Me.lblCodIdTcabomat_neu.TabIndex = 282
Me.lblCodIdTcabomat_neu.Text = "Código Tipo Material do Neutro:"
Me.lblCodIdTcabomat_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabomat_neu
'
Me.txtDescrTcabomat_neu.AccessibleDescription = ""
Me.txtDescrTcabomat_neu.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabomat_neu.Enabled = False
Me.txtDescrTcabomat_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabomat_neu.Location = New System.Drawing.Point(814, 181)
Me.txtDescrTcabomat_neu.MaxLength = 255
Me.txtDescrTcabomat_neu.Name = "txtDescrTcabomat_neu"
Me.txtDescrTcabomat_neu.Size = New System.Drawing.Size(184, 23)
Me.txtDescrTcabomat_neu.TabIndex = 42
'
'btLocalizarTipoMaterialNeutro
'
Me.btLocalizarTipoMaterialNeutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoMaterialNeutro.Image = My.Resources.Resources.search1
Me.btLocalizarTipoMaterialNeutro.Location = New System.Drawing.Point(762, 181)
Me.btLocalizarTipoMaterialNeutro.Name = "btLocalizarTipoMaterialNeutro"
Me.btLocalizarTipoMaterialNeutro.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoMaterialNeutro.TabIndex = 40
Me.btLocalizarTipoMaterialNeutro.UseVisualStyleBackColor = True
'
'txtCodIdTcabomat_neu
'
Me.txtCodIdTcabomat_neu.AccessibleDescription = "Código Tipo Material do Neutro"
Me.txtCodIdTcabomat_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabomat_neu.Location = New System.Drawing.Point(691, 181)
Me.txtCodIdTcabomat_neu.MaxLength = 2
Me.txtCodIdTcabomat_neu.Name = "txtCodIdTcabomat_neu"
Me.txtCodIdTcabomat_neu.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabomat_neu.TabIndex = 39
'
'Panel2
'
Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Panel2.BackColor = System.Drawing.Color.Silver
Me.Panel2.Location = New System.Drawing.Point(22, 145)
Me.Panel2.Name = "Panel2"
Me.Panel2.Size = New System.Drawing.Size(976, 1)
Me.Panel2.TabIndex = 277
'
'Panel1
'
Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.Panel1.BackColor = System.Drawing.Color.Silver
Me.Panel1.Location = New System.Drawing.Point(22, 80)
Me.Panel1.Name = "Panel1"
Me.Panel1.Size = New System.Drawing.Size(976, 1)
Me.Panel1.TabIndex = 276
'
'btLimparTipoMaterialFase3
'
Me.btLimparTipoMaterialFase3.Image = CType(resources.GetObject("btLimparTipoMaterialFase3.Image"), System.Drawing.Image)
Me.btLimparTipoMaterialFase3.Location = New System.Drawing.Point(302, 181)
Me.btLimparTipoMaterialFase3.Name = "btLimparTipoMaterialFase3"
Me.btLimparTipoMaterialFase3.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoMaterialFase3.TabIndex = 37
Me.btLimparTipoMaterialFase3.UseVisualStyleBackColor = True
'
'lblCodIdTcabomat_3
'
Me.lblCodIdTcabomat_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabomat_3.AutoSize = True
Me.lblCodIdTcabomat_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabomat_3.Location = New System.Drawing.Point(28, 185)
Me.lblCodIdTcabomat_3.Name = "lblCodIdTcabomat_3"
Me.lblCodIdTcabomat_3.Size = New System.Drawing.Size(173, 15)
Me.lblCodIdTcabomat_3.TabIndex = 222
Me.lblCodIdTcabomat_3.Text = "Código Tipo Material da Fase 3:"
Me.lblCodIdTcabomat_3.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabomat_3
'
Me.txtDescrTcabomat_3.AccessibleDescription = ""
Me.txtDescrTcabomat_3.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabomat_3.Enabled = False
Me.txtDescrTcabomat_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabomat_3.Location = New System.Drawing.Point(330, 181)
Me.txtDescrTcabomat_3.MaxLength = 255
Me.txtDescrTcabomat_3.Name = "txtDescrTcabomat_3"
Me.txtDescrTcabomat_3.Size = New System.Drawing.Size(164, 23)
Me.txtDescrTcabomat_3.TabIndex = 38
'
'btLocalizarTipoMaterialFase3
'
Me.btLocalizarTipoMaterialFase3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoMaterialFase3.Image = My.Resources.Resources.search1
Me.btLocalizarTipoMaterialFase3.Location = New System.Drawing.Point(279, 181)
Me.btLocalizarTipoMaterialFase3.Name = "btLocalizarTipoMaterialFase3"
Me.btLocalizarTipoMaterialFase3.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoMaterialFase3.TabIndex = 36
Me.btLocalizarTipoMaterialFase3.UseVisualStyleBackColor = True
'
'txtCodIdTcabomat_3
'
Me.txtCodIdTcabomat_3.AccessibleDescription = "Código Tipo Material da Fase 3"
Me.txtCodIdTcabomat_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabomat_3.Location = New System.Drawing.Point(207, 181)
Me.txtCodIdTcabomat_3.MaxLength = 2
Me.txtCodIdTcabomat_3.Name = "txtCodIdTcabomat_3"
Me.txtCodIdTcabomat_3.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabomat_3.TabIndex = 35
'
'btLimparTipoMaterialFase2
'
Me.btLimparTipoMaterialFase2.Image = CType(resources.GetObject("btLimparTipoMaterialFase2.Image"), System.Drawing.Image)
Me.btLimparTipoMaterialFase2.Location = New System.Drawing.Point(785, 152)
Me.btLimparTipoMaterialFase2.Name = "btLimparTipoMaterialFase2"
Me.btLimparTipoMaterialFase2.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoMaterialFase2.TabIndex = 33
Me.btLimparTipoMaterialFase2.UseVisualStyleBackColor = True
'
'lblCodIdTcabomat_2
'
Me.lblCodIdTcabomat_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabomat_2.AutoSize = True
Me.lblCodIdTcabomat_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabomat_2.Location = New System.Drawing.Point(512, 156)
Me.lblCodIdTcabomat_2.Name = "lblCodIdTcabomat_2"
Me.lblCodIdTcabomat_2.Size = New System.Drawing.Size(173, 15)
Me.lblCodIdTcabomat_2.TabIndex = 217
Me.lblCodIdTcabomat_2.Text = "Código Tipo Material da Fase 2:"
Me.lblCodIdTcabomat_2.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabomat_2
'
Me.txtDescrTcabomat_2.AccessibleDescription = ""
Me.txtDescrTcabomat_2.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabomat_2.Enabled = False
Me.txtDescrTcabomat_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabomat_2.Location = New System.Drawing.Point(814, 152)
Me.txtDescrTcabomat_2.MaxLength = 255
Me.txtDescrTcabomat_2.Name = "txtDescrTcabomat_2"
Me.txtDescrTcabomat_2.Size = New System.Drawing.Size(184, 23)
Me.txtDescrTcabomat_2.TabIndex = 34
'
'btLocalizarTipoMaterialFase2
'
Me.btLocalizarTipoMaterialFase2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoMaterialFase2.Image = My.Resources.Resources.search1
Me.btLocalizarTipoMaterialFase2.Location = New System.Drawing.Point(762, 152)
Me.btLocalizarTipoMaterialFase2.Name = "btLocalizarTipoMaterialFase2"
Me.btLocalizarTipoMaterialFase2.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoMaterialFase2.TabIndex = 32
Me.btLocalizarTipoMaterialFase2.UseVisualStyleBackColor = True
'
'txtCodIdTcabomat_2
'
Me.txtCodIdTcabomat_2.AccessibleDescription = "Código Tipo Material da Fase 2"
Me.txtCodIdTcabomat_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabomat_2.Location = New System.Drawing.Point(691, 152)
Me.txtCodIdTcabomat_2.MaxLength = 2
Me.txtCodIdTcabomat_2.Name = "txtCodIdTcabomat_2"
Me.txtCodIdTcabomat_2.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabomat_2.TabIndex = 31
'
'btLimparTipoMaterialFase1
'
Me.btLimparTipoMaterialFase1.Image = CType(resources.GetObject("btLimparTipoMaterialFase1.Image"), System.Drawing.Image)
Me.btLimparTipoMaterialFase1.Location = New System.Drawing.Point(302, 152)
Me.btLimparTipoMaterialFase1.Name = "btLimparTipoMaterialFase1"
Me.btLimparTipoMaterialFase1.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoMaterialFase1.TabIndex = 29
Me.btLimparTipoMaterialFase1.UseVisualStyleBackColor = True
'
'lblCodIdTcabomat_1
'
Me.lblCodIdTcabomat_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabomat_1.AutoSize = True
Me.lblCodIdTcabomat_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabomat_1.Location = New System.Drawing.Point(28, 156)
Me.lblCodIdTcabomat_1.Name = "lblCodIdTcabomat_1"
Me.lblCodIdTcabomat_1.Size = New System.Drawing.Size(173, 15)
Me.lblCodIdTcabomat_1.TabIndex = 212
Me.lblCodIdTcabomat_1.Text = "Código Tipo Material da Fase 1:"
Me.lblCodIdTcabomat_1.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabomat_1
'
Me.txtDescrTcabomat_1.AccessibleDescription = ""
Me.txtDescrTcabomat_1.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabomat_1.Enabled = False
Me.txtDescrTcabomat_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabomat_1.Location = New System.Drawing.Point(330, 152)
Me.txtDescrTcabomat_1.MaxLength = 255
Me.txtDescrTcabomat_1.Name = "txtDescrTcabomat_1"
Me.txtDescrTcabomat_1.Size = New System.Drawing.Size(164, 23)
Me.txtDescrTcabomat_1.TabIndex = 30
'
'btLocalizarTipoMaterialFase1
'
Me.btLocalizarTipoMaterialFase1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoMaterialFase1.Image = My.Resources.Resources.search1
Me.btLocalizarTipoMaterialFase1.Location = New System.Drawing.Point(279, 152)
Me.btLocalizarTipoMaterialFase1.Name = "btLocalizarTipoMaterialFase1"
Me.btLocalizarTipoMaterialFase1.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoMaterialFase1.TabIndex = 28
Me.btLocalizarTipoMaterialFase1.UseVisualStyleBackColor = True
'
'txtCodIdTcabomat_1
'
Me.txtCodIdTcabomat_1.AccessibleDescription = "Código Tipo Material da Fase 1"
Me.txtCodIdTcabomat_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabomat_1.Location = New System.Drawing.Point(207, 152)
Me.txtCodIdTcabomat_1.MaxLength = 2
Me.txtCodIdTcabomat_1.Name = "txtCodIdTcabomat_1"
Me.txtCodIdTcabomat_1.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabomat_1.TabIndex = 27
'
'btLimparTipoBitolaNeutro
'
Me.btLimparTipoBitolaNeutro.Image = CType(resources.GetObject("btLimparTipoBitolaNeutro.Image"), System.Drawing.Image)
Me.btLimparTipoBitolaNeutro.Location = New System.Drawing.Point(785, 116)
Me.btLimparTipoBitolaNeutro.Name = "btLimparTipoBitolaNeutro"
Me.btLimparTipoBitolaNeutro.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoBitolaNeutro.TabIndex = 25
Me.btLimparTipoBitolaNeutro.UseVisualStyleBackColor = True
'
'lblCodIdTcabobit_neu
'
Me.lblCodIdTcabobit_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabobit_neu.AutoSize = True
Me.lblCodIdTcabobit_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabobit_neu.Location = New System.Drawing.Point(519, 120)
Me.lblCodIdTcabobit_neu.Name = "lblCodIdTcabobit_neu"
Me.lblCodIdTcabobit_neu.Size = New System.Drawing.Size(166, 15)
Me.lblCodIdTcabobit_neu.TabIndex = 207
Me.lblCodIdTcabobit_neu.Text = "Código Tipo Bitola do Neutro:"
Me.lblCodIdTcabobit_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabobit_neu
'
Me.txtDescrTcabobit_neu.AccessibleDescription = ""
Me.txtDescrTcabobit_neu.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabobit_neu.Enabled = False
Me.txtDescrTcabobit_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabobit_neu.Location = New System.Drawing.Point(814, 116)
Me.txtDescrTcabobit_neu.MaxLength = 255
Me.txtDescrTcabobit_neu.Name = "txtDescrTcabobit_neu"
Me.txtDescrTcabobit_neu.Size = New System.Drawing.Size(184, 23)
Me.txtDescrTcabobit_neu.TabIndex = 26
'
'btLocalizarTipoBitolaNeutro
'
Me.btLocalizarTipoBitolaNeutro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoBitolaNeutro.Image = My.Resources.Resources.search1
Me.btLocalizarTipoBitolaNeutro.Location = New System.Drawing.Point(762, 116)
Me.btLocalizarTipoBitolaNeutro.Name = "btLocalizarTipoBitolaNeutro"
Me.btLocalizarTipoBitolaNeutro.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoBitolaNeutro.TabIndex = 24
Me.btLocalizarTipoBitolaNeutro.UseVisualStyleBackColor = True
'
'txtCodIdTcabobit_neu
'
Me.txtCodIdTcabobit_neu.AccessibleDescription = "Código Tipo Bitola do Neutro"
Me.txtCodIdTcabobit_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabobit_neu.Location = New System.Drawing.Point(691, 116)
Me.txtCodIdTcabobit_neu.MaxLength = 3
Me.txtCodIdTcabobit_neu.Name = "txtCodIdTcabobit_neu"
Me.txtCodIdTcabobit_neu.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabobit_neu.TabIndex = 23
'
'btLimparTipoBitolaFase3
'
Me.btLimparTipoBitolaFase3.Image = CType(resources.GetObject("btLimparTipoBitolaFase3.Image"), System.Drawing.Image)
Me.btLimparTipoBitolaFase3.Location = New System.Drawing.Point(302, 116)
Me.btLimparTipoBitolaFase3.Name = "btLimparTipoBitolaFase3"
Me.btLimparTipoBitolaFase3.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoBitolaFase3.TabIndex = 21
Me.btLimparTipoBitolaFase3.UseVisualStyleBackColor = True
'
'lblCodIdTcabobit_3
'
Me.lblCodIdTcabobit_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabobit_3.AutoSize = True
Me.lblCodIdTcabobit_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabobit_3.Location = New System.Drawing.Point(41, 120)
Me.lblCodIdTcabobit_3.Name = "lblCodIdTcabobit_3"
Me.lblCodIdTcabobit_3.Size = New System.Drawing.Size(160, 15)
Me.lblCodIdTcabobit_3.TabIndex = 202
Me.lblCodIdTcabobit_3.Text = "Código Tipo Bitola da Fase 3:"
Me.lblCodIdTcabobit_3.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabobit_3
'
Me.txtDescrTcabobit_3.AccessibleDescription = ""
Me.txtDescrTcabobit_3.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabobit_3.Enabled = False
Me.txtDescrTcabobit_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabobit_3.Location = New System.Drawing.Point(330, 116)
Me.txtDescrTcabobit_3.MaxLength = 255
Me.txtDescrTcabobit_3.Name = "txtDescrTcabobit_3"
Me.txtDescrTcabobit_3.Size = New System.Drawing.Size(164, 23)
Me.txtDescrTcabobit_3.TabIndex = 22
'
'btLocalizarTipoBitolaFase3
'
Me.btLocalizarTipoBitolaFase3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoBitolaFase3.Image = My.Resources.Resources.search1
Me.btLocalizarTipoBitolaFase3.Location = New System.Drawing.Point(279, 116)
Me.btLocalizarTipoBitolaFase3.Name = "btLocalizarTipoBitolaFase3"
Me.btLocalizarTipoBitolaFase3.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoBitolaFase3.TabIndex = 20
Me.btLocalizarTipoBitolaFase3.UseVisualStyleBackColor = True
'
'txtCodIdTcabobit_3
'
Me.txtCodIdTcabobit_3.AccessibleDescription = "Código Tipo Bitola da Fase 3"
Me.txtCodIdTcabobit_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabobit_3.Location = New System.Drawing.Point(207, 116)
Me.txtCodIdTcabobit_3.MaxLength = 3
Me.txtCodIdTcabobit_3.Name = "txtCodIdTcabobit_3"
Me.txtCodIdTcabobit_3.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabobit_3.TabIndex = 19
'
'btLimparTipoBitolaFase2
'
Me.btLimparTipoBitolaFase2.Image = CType(resources.GetObject("btLimparTipoBitolaFase2.Image"), System.Drawing.Image)
Me.btLimparTipoBitolaFase2.Location = New System.Drawing.Point(785, 87)
Me.btLimparTipoBitolaFase2.Name = "btLimparTipoBitolaFase2"
Me.btLimparTipoBitolaFase2.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoBitolaFase2.TabIndex = 17
Me.btLimparTipoBitolaFase2.UseVisualStyleBackColor = True
'
'lblCodIdTcabobit_2
'
Me.lblCodIdTcabobit_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabobit_2.AutoSize = True
Me.lblCodIdTcabobit_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabobit_2.Location = New System.Drawing.Point(525, 91)
Me.lblCodIdTcabobit_2.Name = "lblCodIdTcabobit_2"
Me.lblCodIdTcabobit_2.Size = New System.Drawing.Size(160, 15)
Me.lblCodIdTcabobit_2.TabIndex = 197
Me.lblCodIdTcabobit_2.Text = "Código Tipo Bitola da Fase 2:"
Me.lblCodIdTcabobit_2.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabobit_2
'
Me.txtDescrTcabobit_2.AccessibleDescription = ""
Me.txtDescrTcabobit_2.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabobit_2.Enabled = False
Me.txtDescrTcabobit_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabobit_2.Location = New System.Drawing.Point(814, 87)
Me.txtDescrTcabobit_2.MaxLength = 255
Me.txtDescrTcabobit_2.Name = "txtDescrTcabobit_2"
Me.txtDescrTcabobit_2.Size = New System.Drawing.Size(184, 23)
Me.txtDescrTcabobit_2.TabIndex = 18
'
'btLocalizarTipoBitolaFase2
'
Me.btLocalizarTipoBitolaFase2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoBitolaFase2.Image = My.Resources.Resources.search1
Me.btLocalizarTipoBitolaFase2.Location = New System.Drawing.Point(762, 87)
Me.btLocalizarTipoBitolaFase2.Name = "btLocalizarTipoBitolaFase2"
Me.btLocalizarTipoBitolaFase2.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoBitolaFase2.TabIndex = 16
Me.btLocalizarTipoBitolaFase2.UseVisualStyleBackColor = True
'
'txtCodIdTcabobit_2
'
Me.txtCodIdTcabobit_2.AccessibleDescription = "Código Tipo Bitola da Fase 2"
Me.txtCodIdTcabobit_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabobit_2.Location = New System.Drawing.Point(691, 87)
Me.txtCodIdTcabobit_2.MaxLength = 3
Me.txtCodIdTcabobit_2.Name = "txtCodIdTcabobit_2"
Me.txtCodIdTcabobit_2.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabobit_2.TabIndex = 15
'
'btLimparTipoBitolaFase1
'
Me.btLimparTipoBitolaFase1.Image = CType(resources.GetObject("btLimparTipoBitolaFase1.Image"), System.Drawing.Image)
Me.btLimparTipoBitolaFase1.Location = New System.Drawing.Point(302, 87)
Me.btLimparTipoBitolaFase1.Name = "btLimparTipoBitolaFase1"
Me.btLimparTipoBitolaFase1.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoBitolaFase1.TabIndex = 13
Me.btLimparTipoBitolaFase1.UseVisualStyleBackColor = True
'
'lblCodIdTcabobit_1
'
Me.lblCodIdTcabobit_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabobit_1.AutoSize = True
Me.lblCodIdTcabobit_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabobit_1.Location = New System.Drawing.Point(41, 91)
Me.lblCodIdTcabobit_1.Name = "lblCodIdTcabobit_1"
Me.lblCodIdTcabobit_1.Size = New System.Drawing.Size(160, 15)
Me.lblCodIdTcabobit_1.TabIndex = 192
Me.lblCodIdTcabobit_1.Text = "Código Tipo Bitola da Fase 1:"
Me.lblCodIdTcabobit_1.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabobit_1
'
Me.txtDescrTcabobit_1.AccessibleDescription = ""
Me.txtDescrTcabobit_1.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabobit_1.Enabled = False
Me.txtDescrTcabobit_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabobit_1.Location = New System.Drawing.Point(330, 87)
Me.txtDescrTcabobit_1.MaxLength = 255
Me.txtDescrTcabobit_1.Name = "txtDescrTcabobit_1"
Me.txtDescrTcabobit_1.Size = New System.Drawing.Size(164, 23)
Me.txtDescrTcabobit_1.TabIndex = 14
'
'btLocalizarTipoBitolaFase1
'
Me.btLocalizarTipoBitolaFase1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoBitolaFase1.Image = My.Resources.Resources.search1
Me.btLocalizarTipoBitolaFase1.Location = New System.Drawing.Point(279, 87)
Me.btLocalizarTipoBitolaFase1.Name = "btLocalizarTipoBitolaFase1"
Me.btLocalizarTipoBitolaFase1.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoBitolaFase1.TabIndex = 12
Me.btLocalizarTipoBitolaFase1.UseVisualStyleBackColor = True
'
'txtCodIdTcabobit_1
'
Me.txtCodIdTcabobit_1.AccessibleDescription = "Código Tipo Bitola da Fase 1"
Me.txtCodIdTcabobit_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabobit_1.Location = New System.Drawing.Point(207, 87)
Me.txtCodIdTcabobit_1.MaxLength = 3
Me.txtCodIdTcabobit_1.Name = "txtCodIdTcabobit_1"
Me.txtCodIdTcabobit_1.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabobit_1.TabIndex = 11
'
'btLimparTipoFormacaoCabo
'
Me.btLimparTipoFormacaoCabo.Image = CType(resources.GetObject("btLimparTipoFormacaoCabo.Image"), System.Drawing.Image)
Me.btLimparTipoFormacaoCabo.Location = New System.Drawing.Point(785, 51)
Me.btLimparTipoFormacaoCabo.Name = "btLimparTipoFormacaoCabo"
Me.btLimparTipoFormacaoCabo.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoFormacaoCabo.TabIndex = 9
Me.btLimparTipoFormacaoCabo.UseVisualStyleBackColor = True
'
'lblCodIdTcabofor
'
Me.lblCodIdTcabofor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabofor.AutoSize = True
Me.lblCodIdTcabofor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabofor.Location = New System.Drawing.Point(505, 55)
Me.lblCodIdTcabofor.Name = "lblCodIdTcabofor"
Me.lblCodIdTcabofor.Size = New System.Drawing.Size(180, 15)
Me.lblCodIdTcabofor.TabIndex = 187
Me.lblCodIdTcabofor.Text = "Código Tipo Formação do Cabo:"
Me.lblCodIdTcabofor.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabofor
'
Me.txtDescrTcabofor.AccessibleDescription = ""
Me.txtDescrTcabofor.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabofor.Enabled = False
Me.txtDescrTcabofor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabofor.Location = New System.Drawing.Point(814, 51)
Me.txtDescrTcabofor.MaxLength = 255
Me.txtDescrTcabofor.Name = "txtDescrTcabofor"
Me.txtDescrTcabofor.Size = New System.Drawing.Size(184, 23)
Me.txtDescrTcabofor.TabIndex = 10
'
'btLocalizarTipoFormacaoCabo
'
Me.btLocalizarTipoFormacaoCabo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoFormacaoCabo.Image = My.Resources.Resources.search1
Me.btLocalizarTipoFormacaoCabo.Location = New System.Drawing.Point(762, 51)
Me.btLocalizarTipoFormacaoCabo.Name = "btLocalizarTipoFormacaoCabo"
Me.btLocalizarTipoFormacaoCabo.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoFormacaoCabo.TabIndex = 8
Me.btLocalizarTipoFormacaoCabo.UseVisualStyleBackColor = True
'
'txtCodIdTcabofor
'
Me.txtCodIdTcabofor.AccessibleDescription = "Código Tipo Formação do Cabo"
Me.txtCodIdTcabofor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabofor.Location = New System.Drawing.Point(691, 51)
Me.txtCodIdTcabofor.MaxLength = 2
Me.txtCodIdTcabofor.Name = "txtCodIdTcabofor"
Me.txtCodIdTcabofor.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabofor.TabIndex = 7
'
'btLimparTipoGeometriaCabo
'
Me.btLimparTipoGeometriaCabo.Image = CType(resources.GetObject("btLimparTipoGeometriaCabo.Image"), System.Drawing.Image)
Me.btLimparTipoGeometriaCabo.Location = New System.Drawing.Point(302, 51)
Me.btLimparTipoGeometriaCabo.Name = "btLimparTipoGeometriaCabo"
Me.btLimparTipoGeometriaCabo.Size = New System.Drawing.Size(23, 23)
Me.btLimparTipoGeometriaCabo.TabIndex = 5
Me.btLimparTipoGeometriaCabo.UseVisualStyleBackColor = True
'
'lblCodIdTcabogeom
'
Me.lblCodIdTcabogeom.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCodIdTcabogeom.AutoSize = True
Me.lblCodIdTcabogeom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCodIdTcabogeom.Location = New System.Drawing.Point(19, 55)
Me.lblCodIdTcabogeom.Name = "lblCodIdTcabogeom"
Me.lblCodIdTcabogeom.Size = New System.Drawing.Size(182, 15)
Me.lblCodIdTcabogeom.TabIndex = 181
Me.lblCodIdTcabogeom.Text = "Código Tipo Geometria do Cabo:"
Me.lblCodIdTcabogeom.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtDescrTcabogeom
'
Me.txtDescrTcabogeom.AccessibleDescription = ""
Me.txtDescrTcabogeom.BackColor = System.Drawing.SystemColors.Control
Me.txtDescrTcabogeom.Enabled = False
Me.txtDescrTcabogeom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDescrTcabogeom.Location = New System.Drawing.Point(330, 51)
Me.txtDescrTcabogeom.MaxLength = 255
Me.txtDescrTcabogeom.Name = "txtDescrTcabogeom"
Me.txtDescrTcabogeom.Size = New System.Drawing.Size(164, 23)
Me.txtDescrTcabogeom.TabIndex = 6
'
'btLocalizarTipoGeometriaCabo
'
Me.btLocalizarTipoGeometriaCabo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btLocalizarTipoGeometriaCabo.Image = My.Resources.Resources.search1
Me.btLocalizarTipoGeometriaCabo.Location = New System.Drawing.Point(279, 51)
Me.btLocalizarTipoGeometriaCabo.Name = "btLocalizarTipoGeometriaCabo"
Me.btLocalizarTipoGeometriaCabo.Size = New System.Drawing.Size(23, 23)
Me.btLocalizarTipoGeometriaCabo.TabIndex = 4
Me.btLocalizarTipoGeometriaCabo.UseVisualStyleBackColor = True
'
'txtCodIdTcabogeom
'
Me.txtCodIdTcabogeom.AccessibleDescription = "Código Tipo Geometria do Cabo"
Me.txtCodIdTcabogeom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCodIdTcabogeom.Location = New System.Drawing.Point(207, 51)
Me.txtCodIdTcabogeom.MaxLength = 2
Me.txtCodIdTcabogeom.Name = "txtCodIdTcabogeom"
Me.txtCodIdTcabogeom.Size = New System.Drawing.Size(70, 23)
Me.txtCodIdTcabogeom.TabIndex = 3
'
'txtDist
'
Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDist.Location = New System.Drawing.Point(432, 22)
Me.txtDist.MaxLength = 255
Me.txtDist.Name = "txtDist"
Me.txtDist.Size = New System.Drawing.Size(566, 23)
Me.txtDist.TabIndex = 2
'
'lblDist
'
Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblDist.AutoSize = True
Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblDist.Location = New System.Drawing.Point(293, 26)
Me.lblDist.Name = "lblDist"
Me.lblDist.Size = New System.Drawing.Size(133, 15)
Me.lblDist.TabIndex = 23
Me.lblDist.Text = "Código da Distr. ANEEL:"
Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'lblCod_id
'
Me.lblCod_id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCod_id.AutoSize = True
Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCod_id.Location = New System.Drawing.Point(82, 26)
Me.lblCod_id.Name = "lblCod_id"
Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
Me.lblCod_id.TabIndex = 22
Me.lblCod_id.Text = "Código Identificador:"
Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'txtCod_id
'
Me.txtCod_id.AccessibleDescription = "Código Identificador"
Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtCod_id.Location = New System.Drawing.Point(207, 22)
Me.txtCod_id.MaxLength = 20
Me.txtCod_id.Name = "txtCod_id"
Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
Me.txtCod_id.TabIndex = 1
'
'txtId
'
Me.txtId.Location = New System.Drawing.Point(960, 28)
Me.txtId.Name = "txtId"
Me.txtId.ReadOnly = True
Me.txtId.Size = New System.Drawing.Size(50, 23)
Me.txtId.TabIndex = 277
Me.txtId.TabStop = False
'
'frmCadastroSegCondutor
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(1038, 577)
Me.Controls.Add(Me.txtId)
Me.Controls.Add(Me.GroupBox1)
Me.Controls.Add(Me.ToolStrip1)
Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.KeyPreview = True
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmCadastroSegCondutor"
Me.ShowInTaskbar = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "Cadastro - Segmento Condutor"
Me.ToolStrip1.ResumeLayout(False)
Me.ToolStrip1.PerformLayout()
Me.GroupBox1.ResumeLayout(False)
Me.GroupBox1.PerformLayout()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub

End Class
