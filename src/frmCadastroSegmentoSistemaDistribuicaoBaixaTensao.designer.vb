Partial Class frmCadastroSegmentoSistemaDistribuicaoBaixaTensao
    Inherits System.Windows.Forms.Form
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    	Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroSegmentoSistemaDistribuicaoBaixaTensao))
    	Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
    	Me.btNovo = New System.Windows.Forms.ToolStripButton()
    	Me.btSalvar = New System.Windows.Forms.ToolStripButton()
    	Me.btExcluir = New System.Windows.Forms.ToolStripButton()
    	Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
    	Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
    	Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
    	Me.btFechar = New System.Windows.Forms.ToolStripButton()
    	Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    	Me.btLimparSEGCON = New System.Windows.Forms.Button()
    	Me.btPesquisarSEGCON = New System.Windows.Forms.Button()
    	Me.btLimparTSITCONT_NEU = New System.Windows.Forms.Button()
    	Me.btPesquisarTSITCONT_NEU = New System.Windows.Forms.Button()
    	Me.btLimparTSITCONT_FAS = New System.Windows.Forms.Button()
    	Me.btPesquisarTSITCONT_FAS = New System.Windows.Forms.Button()
    	Me.btLimparTFASCON = New System.Windows.Forms.Button()
    	Me.btPesquisarTFASCON = New System.Windows.Forms.Button()
    	Me.btLimparTPOS = New System.Windows.Forms.Button()
    	Me.btPesquisarTPOS = New System.Windows.Forms.Button()
    	Me.btLimparTARE = New System.Windows.Forms.Button()
    	Me.btPesquisarTARE = New System.Windows.Forms.Button()
    	Me.btLimparCONJ = New System.Windows.Forms.Button()
    	Me.btPesquisarCONJ = New System.Windows.Forms.Button()
    	Me.btLimparSUB = New System.Windows.Forms.Button()
    	Me.btPesquisarSUB = New System.Windows.Forms.Button()
    	Me.btLimparUNTRS = New System.Windows.Forms.Button()
    	Me.btPesquisarUNTRS = New System.Windows.Forms.Button()
    	Me.btLimparCTMT = New System.Windows.Forms.Button()
    	Me.btPesquisarCTMT = New System.Windows.Forms.Button()
    	Me.btLimparUNTRD = New System.Windows.Forms.Button()
    	Me.btPesquisarUNTRD = New System.Windows.Forms.Button()
    	Me.btLimparPONNOT2 = New System.Windows.Forms.Button()
    	Me.btPesquisarPONNOT2 = New System.Windows.Forms.Button()
    	Me.btLimparPONNOT1 = New System.Windows.Forms.Button()
    	Me.btPesquisarPONNOT1 = New System.Windows.Forms.Button()
    	Me.lblDescr = New System.Windows.Forms.Label()
    	Me.lblComp = New System.Windows.Forms.Label()
    	Me.txtDescr = New System.Windows.Forms.TextBox()
    	Me.txtComp = New System.Windows.Forms.TextBox()
    	Me.txtDs_tsitcont_neu = New System.Windows.Forms.TextBox()
    	Me.txtSitcont_neu = New System.Windows.Forms.TextBox()
    	Me.txtCod_id = New System.Windows.Forms.TextBox()
    	Me.txtId_tsitcont_neu = New System.Windows.Forms.TextBox()
    	Me.lblCod_id = New System.Windows.Forms.Label()
    	Me.lblId_ponnot_1 = New System.Windows.Forms.Label()
    	Me.lblId_tsitcont_neu = New System.Windows.Forms.Label()
    	Me.txtId_ponnot_1 = New System.Windows.Forms.TextBox()
    	Me.txtPn_con_1 = New System.Windows.Forms.TextBox()
    	Me.lblId_ponnot_2 = New System.Windows.Forms.Label()
    	Me.txtId_ponnot_2 = New System.Windows.Forms.TextBox()
    	Me.txtTi_neu = New System.Windows.Forms.TextBox()
    	Me.txtPn_con_2 = New System.Windows.Forms.TextBox()
    	Me.lblTi_neu = New System.Windows.Forms.Label()
    	Me.txtId_untrd = New System.Windows.Forms.TextBox()
    	Me.txtOdi_neu = New System.Windows.Forms.TextBox()
    	Me.lblOdi_neu = New System.Windows.Forms.Label()
    	Me.lblId_untrd = New System.Windows.Forms.Label()
    	Me.txtDs_tsitcont_fas = New System.Windows.Forms.TextBox()
    	Me.txtUni_tr_d = New System.Windows.Forms.TextBox()
    	Me.txtId_ctmt = New System.Windows.Forms.TextBox()
    	Me.txtSitcont_fas = New System.Windows.Forms.TextBox()
    	Me.lblId_ctmt = New System.Windows.Forms.Label()
    	Me.txtCtmt = New System.Windows.Forms.TextBox()
    	Me.txtId_tsitcont_fas = New System.Windows.Forms.TextBox()
    	Me.lblId_tsitcont_fas = New System.Windows.Forms.Label()
    	Me.txtDs_ctmt = New System.Windows.Forms.TextBox()
    	Me.txtTi_fas = New System.Windows.Forms.TextBox()
    	Me.lblTi_fas = New System.Windows.Forms.Label()
    	Me.txtId_untrs = New System.Windows.Forms.TextBox()
    	Me.txtOdi_fas = New System.Windows.Forms.TextBox()
    	Me.lblOdi_fas = New System.Windows.Forms.Label()
    	Me.lblId_untrs = New System.Windows.Forms.Label()
    	Me.txtUni_tr_s = New System.Windows.Forms.TextBox()
    	Me.txtDs_tpos = New System.Windows.Forms.TextBox()
    	Me.txtId_sub = New System.Windows.Forms.TextBox()
    	Me.txtPos = New System.Windows.Forms.TextBox()
    	Me.lblId_sub = New System.Windows.Forms.Label()
    	Me.txtSub = New System.Windows.Forms.TextBox()
    	Me.txtId_tpos = New System.Windows.Forms.TextBox()
    	Me.lblId_tpos = New System.Windows.Forms.Label()
    	Me.txtDs_sub = New System.Windows.Forms.TextBox()
    	Me.txtTip_cnd = New System.Windows.Forms.TextBox()
    	Me.txtId_conj = New System.Windows.Forms.TextBox()
    	Me.txtId_segcon = New System.Windows.Forms.TextBox()
    	Me.lblId_segcon = New System.Windows.Forms.Label()
    	Me.lblId_conj = New System.Windows.Forms.Label()
    	Me.txtConj = New System.Windows.Forms.TextBox()
    	Me.txtPac_2 = New System.Windows.Forms.TextBox()
    	Me.lblPac_2 = New System.Windows.Forms.Label()
    	Me.txtDs_conj = New System.Windows.Forms.TextBox()
    	Me.txtPac_1 = New System.Windows.Forms.TextBox()
    	Me.lblPac_1 = New System.Windows.Forms.Label()
    	Me.txtDist = New System.Windows.Forms.TextBox()
    	Me.lblDist = New System.Windows.Forms.Label()
    	Me.txtId_tare = New System.Windows.Forms.TextBox()
    	Me.txtFases_tfascon = New System.Windows.Forms.TextBox()
    	Me.lblFases_tfascon = New System.Windows.Forms.Label()
    	Me.lblId_tare = New System.Windows.Forms.Label()
    	Me.txtAre_loc = New System.Windows.Forms.TextBox()
    	Me.txtQuant_fios_tfascon = New System.Windows.Forms.TextBox()
    	Me.lblQuant_fios_tfascon = New System.Windows.Forms.Label()
    	Me.txtDs_tare = New System.Windows.Forms.TextBox()
    	Me.txtFas_con = New System.Windows.Forms.TextBox()
    	Me.txtId_tfascon = New System.Windows.Forms.TextBox()
    	Me.lblId_tfascon = New System.Windows.Forms.Label()
    	Me.txtId = New System.Windows.Forms.TextBox()
    	Me.ToolStrip1.SuspendLayout
    	Me.GroupBox1.SuspendLayout
    	Me.SuspendLayout
    	'
    	'ToolStrip1
    	'
    	Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
    	Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
    	Me.ToolStrip1.Name = "ToolStrip1"
    	Me.ToolStrip1.Size = New System.Drawing.Size(882, 54)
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
    	Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
    	            Or System.Windows.Forms.AnchorStyles.Bottom)  _
    	            Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.GroupBox1.Controls.Add(Me.btLimparSEGCON)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarSEGCON)
    	Me.GroupBox1.Controls.Add(Me.btLimparTSITCONT_NEU)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarTSITCONT_NEU)
    	Me.GroupBox1.Controls.Add(Me.btLimparTSITCONT_FAS)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarTSITCONT_FAS)
    	Me.GroupBox1.Controls.Add(Me.btLimparTFASCON)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarTFASCON)
    	Me.GroupBox1.Controls.Add(Me.btLimparTPOS)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarTPOS)
    	Me.GroupBox1.Controls.Add(Me.btLimparTARE)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarTARE)
    	Me.GroupBox1.Controls.Add(Me.btLimparCONJ)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarCONJ)
    	Me.GroupBox1.Controls.Add(Me.btLimparSUB)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarSUB)
    	Me.GroupBox1.Controls.Add(Me.btLimparUNTRS)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarUNTRS)
    	Me.GroupBox1.Controls.Add(Me.btLimparCTMT)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarCTMT)
    	Me.GroupBox1.Controls.Add(Me.btLimparUNTRD)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarUNTRD)
    	Me.GroupBox1.Controls.Add(Me.btLimparPONNOT2)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarPONNOT2)
    	Me.GroupBox1.Controls.Add(Me.btLimparPONNOT1)
    	Me.GroupBox1.Controls.Add(Me.btPesquisarPONNOT1)
    	Me.GroupBox1.Controls.Add(Me.lblDescr)
    	Me.GroupBox1.Controls.Add(Me.lblComp)
    	Me.GroupBox1.Controls.Add(Me.txtDescr)
    	Me.GroupBox1.Controls.Add(Me.txtComp)
    	Me.GroupBox1.Controls.Add(Me.txtDs_tsitcont_neu)
    	Me.GroupBox1.Controls.Add(Me.txtSitcont_neu)
    	Me.GroupBox1.Controls.Add(Me.txtCod_id)
    	Me.GroupBox1.Controls.Add(Me.txtId_tsitcont_neu)
    	Me.GroupBox1.Controls.Add(Me.lblCod_id)
    	Me.GroupBox1.Controls.Add(Me.lblId_ponnot_1)
    	Me.GroupBox1.Controls.Add(Me.lblId_tsitcont_neu)
    	Me.GroupBox1.Controls.Add(Me.txtId_ponnot_1)
    	Me.GroupBox1.Controls.Add(Me.txtPn_con_1)
    	Me.GroupBox1.Controls.Add(Me.lblId_ponnot_2)
    	Me.GroupBox1.Controls.Add(Me.txtId_ponnot_2)
    	Me.GroupBox1.Controls.Add(Me.txtTi_neu)
    	Me.GroupBox1.Controls.Add(Me.txtPn_con_2)
    	Me.GroupBox1.Controls.Add(Me.lblTi_neu)
    	Me.GroupBox1.Controls.Add(Me.txtId_untrd)
    	Me.GroupBox1.Controls.Add(Me.txtOdi_neu)
    	Me.GroupBox1.Controls.Add(Me.lblOdi_neu)
    	Me.GroupBox1.Controls.Add(Me.lblId_untrd)
    	Me.GroupBox1.Controls.Add(Me.txtDs_tsitcont_fas)
    	Me.GroupBox1.Controls.Add(Me.txtUni_tr_d)
    	Me.GroupBox1.Controls.Add(Me.txtId_ctmt)
    	Me.GroupBox1.Controls.Add(Me.txtSitcont_fas)
    	Me.GroupBox1.Controls.Add(Me.lblId_ctmt)
    	Me.GroupBox1.Controls.Add(Me.txtCtmt)
    	Me.GroupBox1.Controls.Add(Me.txtId_tsitcont_fas)
    	Me.GroupBox1.Controls.Add(Me.lblId_tsitcont_fas)
    	Me.GroupBox1.Controls.Add(Me.txtDs_ctmt)
    	Me.GroupBox1.Controls.Add(Me.txtTi_fas)
    	Me.GroupBox1.Controls.Add(Me.lblTi_fas)
    	Me.GroupBox1.Controls.Add(Me.txtId_untrs)
    	Me.GroupBox1.Controls.Add(Me.txtOdi_fas)
    	Me.GroupBox1.Controls.Add(Me.lblOdi_fas)
    	Me.GroupBox1.Controls.Add(Me.lblId_untrs)
    	Me.GroupBox1.Controls.Add(Me.txtUni_tr_s)
    	Me.GroupBox1.Controls.Add(Me.txtDs_tpos)
    	Me.GroupBox1.Controls.Add(Me.txtId_sub)
    	Me.GroupBox1.Controls.Add(Me.txtPos)
    	Me.GroupBox1.Controls.Add(Me.lblId_sub)
    	Me.GroupBox1.Controls.Add(Me.txtSub)
    	Me.GroupBox1.Controls.Add(Me.txtId_tpos)
    	Me.GroupBox1.Controls.Add(Me.lblId_tpos)
    	Me.GroupBox1.Controls.Add(Me.txtDs_sub)
    	Me.GroupBox1.Controls.Add(Me.txtTip_cnd)
    	Me.GroupBox1.Controls.Add(Me.txtId_conj)
    	Me.GroupBox1.Controls.Add(Me.txtId_segcon)
    	Me.GroupBox1.Controls.Add(Me.lblId_segcon)
    	Me.GroupBox1.Controls.Add(Me.lblId_conj)
    	Me.GroupBox1.Controls.Add(Me.txtConj)
    	Me.GroupBox1.Controls.Add(Me.txtPac_2)
    	Me.GroupBox1.Controls.Add(Me.lblPac_2)
    	Me.GroupBox1.Controls.Add(Me.txtDs_conj)
    	Me.GroupBox1.Controls.Add(Me.txtPac_1)
    	Me.GroupBox1.Controls.Add(Me.lblPac_1)
    	Me.GroupBox1.Controls.Add(Me.txtDist)
    	Me.GroupBox1.Controls.Add(Me.lblDist)
    	Me.GroupBox1.Controls.Add(Me.txtId_tare)
    	Me.GroupBox1.Controls.Add(Me.txtFases_tfascon)
    	Me.GroupBox1.Controls.Add(Me.lblFases_tfascon)
    	Me.GroupBox1.Controls.Add(Me.lblId_tare)
    	Me.GroupBox1.Controls.Add(Me.txtAre_loc)
    	Me.GroupBox1.Controls.Add(Me.txtQuant_fios_tfascon)
    	Me.GroupBox1.Controls.Add(Me.lblQuant_fios_tfascon)
    	Me.GroupBox1.Controls.Add(Me.txtDs_tare)
    	Me.GroupBox1.Controls.Add(Me.txtFas_con)
    	Me.GroupBox1.Controls.Add(Me.txtId_tfascon)
    	Me.GroupBox1.Controls.Add(Me.lblId_tfascon)
    	Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
    	Me.GroupBox1.Name = "GroupBox1"
    	Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
    	Me.GroupBox1.Size = New System.Drawing.Size(858, 548)
    	Me.GroupBox1.TabIndex = 0
    	Me.GroupBox1.TabStop = false
    	Me.GroupBox1.Text = "Dados do Segmento do Sistema de Distribuição de [tensao] Tensão"
    	'
    	'btLimparSEGCON
    	'
    	Me.btLimparSEGCON.Image = CType(resources.GetObject("btLimparSEGCON.Image"),System.Drawing.Image)
    	Me.btLimparSEGCON.Location = New System.Drawing.Point(274, 339)
    	Me.btLimparSEGCON.Name = "btLimparSEGCON"
    	Me.btLimparSEGCON.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparSEGCON.TabIndex = 96
    	Me.btLimparSEGCON.UseVisualStyleBackColor = true
    	'
    	'btPesquisarSEGCON
    	'
    	Me.btPesquisarSEGCON.Image = CType(resources.GetObject("btPesquisarSEGCON.Image"),System.Drawing.Image)
    	Me.btPesquisarSEGCON.Location = New System.Drawing.Point(250, 339)
    	Me.btPesquisarSEGCON.Name = "btPesquisarSEGCON"
    	Me.btPesquisarSEGCON.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarSEGCON.TabIndex = 95
    	Me.btPesquisarSEGCON.UseVisualStyleBackColor = true
    	'
    	'btLimparTSITCONT_NEU
    	'
    	Me.btLimparTSITCONT_NEU.Image = CType(resources.GetObject("btLimparTSITCONT_NEU.Image"),System.Drawing.Image)
    	Me.btLimparTSITCONT_NEU.Location = New System.Drawing.Point(274, 485)
    	Me.btLimparTSITCONT_NEU.Name = "btLimparTSITCONT_NEU"
    	Me.btLimparTSITCONT_NEU.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparTSITCONT_NEU.TabIndex = 90
    	Me.btLimparTSITCONT_NEU.UseVisualStyleBackColor = true
    	'
    	'btPesquisarTSITCONT_NEU
    	'
    	Me.btPesquisarTSITCONT_NEU.Image = CType(resources.GetObject("btPesquisarTSITCONT_NEU.Image"),System.Drawing.Image)
    	Me.btPesquisarTSITCONT_NEU.Location = New System.Drawing.Point(250, 485)
    	Me.btPesquisarTSITCONT_NEU.Name = "btPesquisarTSITCONT_NEU"
    	Me.btPesquisarTSITCONT_NEU.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarTSITCONT_NEU.TabIndex = 89
    	Me.btPesquisarTSITCONT_NEU.UseVisualStyleBackColor = true
    	'
    	'btLimparTSITCONT_FAS
    	'
    	Me.btLimparTSITCONT_FAS.Image = CType(resources.GetObject("btLimparTSITCONT_FAS.Image"),System.Drawing.Image)
    	Me.btLimparTSITCONT_FAS.Location = New System.Drawing.Point(274, 427)
    	Me.btLimparTSITCONT_FAS.Name = "btLimparTSITCONT_FAS"
    	Me.btLimparTSITCONT_FAS.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparTSITCONT_FAS.TabIndex = 80
    	Me.btLimparTSITCONT_FAS.UseVisualStyleBackColor = true
    	'
    	'btPesquisarTSITCONT_FAS
    	'
    	Me.btPesquisarTSITCONT_FAS.Image = CType(resources.GetObject("btPesquisarTSITCONT_FAS.Image"),System.Drawing.Image)
    	Me.btPesquisarTSITCONT_FAS.Location = New System.Drawing.Point(250, 427)
    	Me.btPesquisarTSITCONT_FAS.Name = "btPesquisarTSITCONT_FAS"
    	Me.btPesquisarTSITCONT_FAS.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarTSITCONT_FAS.TabIndex = 79
    	Me.btPesquisarTSITCONT_FAS.UseVisualStyleBackColor = true
    	'
    	'btLimparTFASCON
    	'
    	Me.btLimparTFASCON.Image = CType(resources.GetObject("btLimparTFASCON.Image"),System.Drawing.Image)
    	Me.btLimparTFASCON.Location = New System.Drawing.Point(274, 282)
    	Me.btLimparTFASCON.Name = "btLimparTFASCON"
    	Me.btLimparTFASCON.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparTFASCON.TabIndex = 53
    	Me.btLimparTFASCON.UseVisualStyleBackColor = true
    	'
    	'btPesquisarTFASCON
    	'
    	Me.btPesquisarTFASCON.Image = CType(resources.GetObject("btPesquisarTFASCON.Image"),System.Drawing.Image)
    	Me.btPesquisarTFASCON.Location = New System.Drawing.Point(250, 282)
    	Me.btPesquisarTFASCON.Name = "btPesquisarTFASCON"
    	Me.btPesquisarTFASCON.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarTFASCON.TabIndex = 52
    	Me.btPesquisarTFASCON.UseVisualStyleBackColor = true
    	'
    	'btLimparTPOS
    	'
    	Me.btLimparTPOS.Image = CType(resources.GetObject("btLimparTPOS.Image"),System.Drawing.Image)
    	Me.btLimparTPOS.Location = New System.Drawing.Point(274, 369)
    	Me.btLimparTPOS.Name = "btLimparTPOS"
    	Me.btLimparTPOS.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparTPOS.TabIndex = 70
    	Me.btLimparTPOS.UseVisualStyleBackColor = true
    	'
    	'btPesquisarTPOS
    	'
    	Me.btPesquisarTPOS.Image = CType(resources.GetObject("btPesquisarTPOS.Image"),System.Drawing.Image)
    	Me.btPesquisarTPOS.Location = New System.Drawing.Point(250, 369)
    	Me.btPesquisarTPOS.Name = "btPesquisarTPOS"
    	Me.btPesquisarTPOS.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarTPOS.TabIndex = 69
    	Me.btPesquisarTPOS.UseVisualStyleBackColor = true
    	'
    	'btLimparTARE
    	'
    	Me.btLimparTARE.Image = CType(resources.GetObject("btLimparTARE.Image"),System.Drawing.Image)
    	Me.btLimparTARE.Location = New System.Drawing.Point(274, 253)
    	Me.btLimparTARE.Name = "btLimparTARE"
    	Me.btLimparTARE.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparTARE.TabIndex = 47
    	Me.btLimparTARE.UseVisualStyleBackColor = true
    	'
    	'btPesquisarTARE
    	'
    	Me.btPesquisarTARE.Image = CType(resources.GetObject("btPesquisarTARE.Image"),System.Drawing.Image)
    	Me.btPesquisarTARE.Location = New System.Drawing.Point(250, 253)
    	Me.btPesquisarTARE.Name = "btPesquisarTARE"
    	Me.btPesquisarTARE.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarTARE.TabIndex = 46
    	Me.btPesquisarTARE.UseVisualStyleBackColor = true
    	'
    	'btLimparCONJ
    	'
    	Me.btLimparCONJ.Image = CType(resources.GetObject("btLimparCONJ.Image"),System.Drawing.Image)
    	Me.btLimparCONJ.Location = New System.Drawing.Point(274, 224)
    	Me.btLimparCONJ.Name = "btLimparCONJ"
    	Me.btLimparCONJ.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparCONJ.TabIndex = 41
    	Me.btLimparCONJ.UseVisualStyleBackColor = true
    	'
    	'btPesquisarCONJ
    	'
    	Me.btPesquisarCONJ.Image = CType(resources.GetObject("btPesquisarCONJ.Image"),System.Drawing.Image)
    	Me.btPesquisarCONJ.Location = New System.Drawing.Point(250, 224)
    	Me.btPesquisarCONJ.Name = "btPesquisarCONJ"
    	Me.btPesquisarCONJ.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarCONJ.TabIndex = 40
    	Me.btPesquisarCONJ.UseVisualStyleBackColor = true
    	'
    	'btLimparSUB
    	'
    	Me.btLimparSUB.Image = CType(resources.GetObject("btLimparSUB.Image"),System.Drawing.Image)
    	Me.btLimparSUB.Location = New System.Drawing.Point(274, 195)
    	Me.btLimparSUB.Name = "btLimparSUB"
    	Me.btLimparSUB.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparSUB.TabIndex = 35
    	Me.btLimparSUB.UseVisualStyleBackColor = true
    	'
    	'btPesquisarSUB
    	'
    	Me.btPesquisarSUB.Image = CType(resources.GetObject("btPesquisarSUB.Image"),System.Drawing.Image)
    	Me.btPesquisarSUB.Location = New System.Drawing.Point(250, 195)
    	Me.btPesquisarSUB.Name = "btPesquisarSUB"
    	Me.btPesquisarSUB.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarSUB.TabIndex = 34
    	Me.btPesquisarSUB.UseVisualStyleBackColor = true
    	'
    	'btLimparUNTRS
    	'
    	Me.btLimparUNTRS.Image = CType(resources.GetObject("btLimparUNTRS.Image"),System.Drawing.Image)
    	Me.btLimparUNTRS.Location = New System.Drawing.Point(274, 166)
    	Me.btLimparUNTRS.Name = "btLimparUNTRS"
    	Me.btLimparUNTRS.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparUNTRS.TabIndex = 30
    	Me.btLimparUNTRS.UseVisualStyleBackColor = true
    	'
    	'btPesquisarUNTRS
    	'
    	Me.btPesquisarUNTRS.Image = CType(resources.GetObject("btPesquisarUNTRS.Image"),System.Drawing.Image)
    	Me.btPesquisarUNTRS.Location = New System.Drawing.Point(250, 166)
    	Me.btPesquisarUNTRS.Name = "btPesquisarUNTRS"
    	Me.btPesquisarUNTRS.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarUNTRS.TabIndex = 29
    	Me.btPesquisarUNTRS.UseVisualStyleBackColor = true
    	'
    	'btLimparCTMT
    	'
    	Me.btLimparCTMT.Image = CType(resources.GetObject("btLimparCTMT.Image"),System.Drawing.Image)
    	Me.btLimparCTMT.Location = New System.Drawing.Point(274, 137)
    	Me.btLimparCTMT.Name = "btLimparCTMT"
    	Me.btLimparCTMT.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparCTMT.TabIndex = 24
    	Me.btLimparCTMT.UseVisualStyleBackColor = true
    	'
    	'btPesquisarCTMT
    	'
    	Me.btPesquisarCTMT.Image = CType(resources.GetObject("btPesquisarCTMT.Image"),System.Drawing.Image)
    	Me.btPesquisarCTMT.Location = New System.Drawing.Point(250, 137)
    	Me.btPesquisarCTMT.Name = "btPesquisarCTMT"
    	Me.btPesquisarCTMT.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarCTMT.TabIndex = 23
    	Me.btPesquisarCTMT.UseVisualStyleBackColor = true
    	'
    	'btLimparUNTRD
    	'
    	Me.btLimparUNTRD.Image = CType(resources.GetObject("btLimparUNTRD.Image"),System.Drawing.Image)
    	Me.btLimparUNTRD.Location = New System.Drawing.Point(274, 108)
    	Me.btLimparUNTRD.Name = "btLimparUNTRD"
    	Me.btLimparUNTRD.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparUNTRD.TabIndex = 19
    	Me.btLimparUNTRD.UseVisualStyleBackColor = true
    	'
    	'btPesquisarUNTRD
    	'
    	Me.btPesquisarUNTRD.Image = CType(resources.GetObject("btPesquisarUNTRD.Image"),System.Drawing.Image)
    	Me.btPesquisarUNTRD.Location = New System.Drawing.Point(250, 108)
    	Me.btPesquisarUNTRD.Name = "btPesquisarUNTRD"
    	Me.btPesquisarUNTRD.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarUNTRD.TabIndex = 18
    	Me.btPesquisarUNTRD.UseVisualStyleBackColor = true
    	'
    	'btLimparPONNOT2
    	'
    	Me.btLimparPONNOT2.Image = CType(resources.GetObject("btLimparPONNOT2.Image"),System.Drawing.Image)
    	Me.btLimparPONNOT2.Location = New System.Drawing.Point(274, 79)
    	Me.btLimparPONNOT2.Name = "btLimparPONNOT2"
    	Me.btLimparPONNOT2.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparPONNOT2.TabIndex = 14
    	Me.btLimparPONNOT2.UseVisualStyleBackColor = true
    	'
    	'btPesquisarPONNOT2
    	'
    	Me.btPesquisarPONNOT2.Image = CType(resources.GetObject("btPesquisarPONNOT2.Image"),System.Drawing.Image)
    	Me.btPesquisarPONNOT2.Location = New System.Drawing.Point(250, 79)
    	Me.btPesquisarPONNOT2.Name = "btPesquisarPONNOT2"
    	Me.btPesquisarPONNOT2.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarPONNOT2.TabIndex = 13
    	Me.btPesquisarPONNOT2.UseVisualStyleBackColor = true
    	'
    	'btLimparPONNOT1
    	'
    	Me.btLimparPONNOT1.Image = CType(resources.GetObject("btLimparPONNOT1.Image"),System.Drawing.Image)
    	Me.btLimparPONNOT1.Location = New System.Drawing.Point(274, 50)
    	Me.btLimparPONNOT1.Name = "btLimparPONNOT1"
    	Me.btLimparPONNOT1.Size = New System.Drawing.Size(25, 25)
    	Me.btLimparPONNOT1.TabIndex = 9
    	Me.btLimparPONNOT1.UseVisualStyleBackColor = true
    	'
    	'btPesquisarPONNOT1
    	'
    	Me.btPesquisarPONNOT1.Image = CType(resources.GetObject("btPesquisarPONNOT1.Image"),System.Drawing.Image)
    	Me.btPesquisarPONNOT1.Location = New System.Drawing.Point(250, 50)
    	Me.btPesquisarPONNOT1.Name = "btPesquisarPONNOT1"
    	Me.btPesquisarPONNOT1.Size = New System.Drawing.Size(25, 25)
    	Me.btPesquisarPONNOT1.TabIndex = 8
    	Me.btPesquisarPONNOT1.UseVisualStyleBackColor = true
    	'
    	'lblDescr
    	'
    	Me.lblDescr.AutoSize = true
    	Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblDescr.Location = New System.Drawing.Point(99, 518)
    	Me.lblDescr.Name = "lblDescr"
    	Me.lblDescr.Size = New System.Drawing.Size(89, 15)
    	Me.lblDescr.TabIndex = 93
    	Me.lblDescr.Text = "Descrição Livre:"
    	'
    	'lblComp
    	'
    	Me.lblComp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.lblComp.AutoSize = true
    	Me.lblComp.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblComp.Location = New System.Drawing.Point(614, 25)
    	Me.lblComp.Name = "lblComp"
    	Me.lblComp.Size = New System.Drawing.Size(170, 15)
    	Me.lblComp.TabIndex = 4
    	Me.lblComp.Text = "Comp. Segmento de Rede (m):"
    	'
    	'txtDescr
    	'
    	Me.txtDescr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtDescr.Location = New System.Drawing.Point(194, 515)
    	Me.txtDescr.MaxLength = 255
    	Me.txtDescr.Name = "txtDescr"
    	Me.txtDescr.Size = New System.Drawing.Size(646, 23)
    	Me.txtDescr.TabIndex = 94
    	'
    	'txtComp
    	'
    	Me.txtComp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtComp.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtComp.Location = New System.Drawing.Point(790, 22)
    	Me.txtComp.Name = "txtComp"
    	Me.txtComp.Size = New System.Drawing.Size(50, 23)
    	Me.txtComp.TabIndex = 5
    	'
    	'txtDs_tsitcont_neu
    	'
    	Me.txtDs_tsitcont_neu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtDs_tsitcont_neu.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtDs_tsitcont_neu.Location = New System.Drawing.Point(361, 486)
    	Me.txtDs_tsitcont_neu.MaxLength = 255
    	Me.txtDs_tsitcont_neu.Name = "txtDs_tsitcont_neu"
    	Me.txtDs_tsitcont_neu.ReadOnly = true
    	Me.txtDs_tsitcont_neu.Size = New System.Drawing.Size(479, 23)
    	Me.txtDs_tsitcont_neu.TabIndex = 92
    	'
    	'txtSitcont_neu
    	'
    	Me.txtSitcont_neu.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtSitcont_neu.Location = New System.Drawing.Point(305, 486)
    	Me.txtSitcont_neu.MaxLength = 3
    	Me.txtSitcont_neu.Name = "txtSitcont_neu"
    	Me.txtSitcont_neu.ReadOnly = true
    	Me.txtSitcont_neu.Size = New System.Drawing.Size(50, 23)
    	Me.txtSitcont_neu.TabIndex = 91
    	'
    	'txtCod_id
    	'
    	Me.txtCod_id.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    	Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtCod_id.Location = New System.Drawing.Point(194, 22)
    	Me.txtCod_id.Name = "txtCod_id"
    	Me.txtCod_id.Size = New System.Drawing.Size(50, 23)
    	Me.txtCod_id.TabIndex = 1
    	'
    	'txtId_tsitcont_neu
    	'
    	Me.txtId_tsitcont_neu.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_tsitcont_neu.Location = New System.Drawing.Point(194, 486)
    	Me.txtId_tsitcont_neu.Name = "txtId_tsitcont_neu"
    	Me.txtId_tsitcont_neu.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_tsitcont_neu.TabIndex = 88
    	'
    	'lblCod_id
    	'
    	Me.lblCod_id.AutoSize = true
    	Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblCod_id.Location = New System.Drawing.Point(69, 25)
    	Me.lblCod_id.Name = "lblCod_id"
    	Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
    	Me.lblCod_id.TabIndex = 0
    	Me.lblCod_id.Text = "Código Identificador:"
    	'
    	'lblId_ponnot_1
    	'
    	Me.lblId_ponnot_1.AutoSize = true
    	Me.lblId_ponnot_1.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_ponnot_1.Location = New System.Drawing.Point(32, 54)
    	Me.lblId_ponnot_1.Name = "lblId_ponnot_1"
    	Me.lblId_ponnot_1.Size = New System.Drawing.Size(156, 15)
    	Me.lblId_ponnot_1.TabIndex = 6
    	Me.lblId_ponnot_1.Text = "Ponto Notável Conectado 1:"
    	'
    	'lblId_tsitcont_neu
    	'
    	Me.lblId_tsitcont_neu.AutoSize = true
    	Me.lblId_tsitcont_neu.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_tsitcont_neu.Location = New System.Drawing.Point(18, 489)
    	Me.lblId_tsitcont_neu.Name = "lblId_tsitcont_neu"
    	Me.lblId_tsitcont_neu.Size = New System.Drawing.Size(170, 15)
    	Me.lblId_tsitcont_neu.TabIndex = 87
    	Me.lblId_tsitcont_neu.Text = "Sit. Contábil do Ativo (Neutro):"
    	'
    	'txtId_ponnot_1
    	'
    	Me.txtId_ponnot_1.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_ponnot_1.Location = New System.Drawing.Point(194, 51)
    	Me.txtId_ponnot_1.Name = "txtId_ponnot_1"
    	Me.txtId_ponnot_1.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_ponnot_1.TabIndex = 7
    	'
    	'txtPn_con_1
    	'
    	Me.txtPn_con_1.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtPn_con_1.Location = New System.Drawing.Point(305, 51)
    	Me.txtPn_con_1.MaxLength = 20
    	Me.txtPn_con_1.Name = "txtPn_con_1"
    	Me.txtPn_con_1.ReadOnly = true
    	Me.txtPn_con_1.Size = New System.Drawing.Size(188, 23)
    	Me.txtPn_con_1.TabIndex = 10
    	'
    	'lblId_ponnot_2
    	'
    	Me.lblId_ponnot_2.AutoSize = true
    	Me.lblId_ponnot_2.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_ponnot_2.Location = New System.Drawing.Point(32, 83)
    	Me.lblId_ponnot_2.Name = "lblId_ponnot_2"
    	Me.lblId_ponnot_2.Size = New System.Drawing.Size(156, 15)
    	Me.lblId_ponnot_2.TabIndex = 11
    	Me.lblId_ponnot_2.Text = "Ponto Notável Conectado 2:"
    	'
    	'txtId_ponnot_2
    	'
    	Me.txtId_ponnot_2.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_ponnot_2.Location = New System.Drawing.Point(194, 80)
    	Me.txtId_ponnot_2.Name = "txtId_ponnot_2"
    	Me.txtId_ponnot_2.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_ponnot_2.TabIndex = 12
    	'
    	'txtTi_neu
    	'
    	Me.txtTi_neu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtTi_neu.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtTi_neu.Location = New System.Drawing.Point(790, 457)
    	Me.txtTi_neu.MaxLength = 2
    	Me.txtTi_neu.Name = "txtTi_neu"
    	Me.txtTi_neu.Size = New System.Drawing.Size(50, 23)
    	Me.txtTi_neu.TabIndex = 86
    	'
    	'txtPn_con_2
    	'
    	Me.txtPn_con_2.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtPn_con_2.Location = New System.Drawing.Point(305, 80)
    	Me.txtPn_con_2.MaxLength = 20
    	Me.txtPn_con_2.Name = "txtPn_con_2"
    	Me.txtPn_con_2.ReadOnly = true
    	Me.txtPn_con_2.Size = New System.Drawing.Size(188, 23)
    	Me.txtPn_con_2.TabIndex = 15
    	'
    	'lblTi_neu
    	'
    	Me.lblTi_neu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.lblTi_neu.AutoSize = true
    	Me.lblTi_neu.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblTi_neu.Location = New System.Drawing.Point(724, 460)
    	Me.lblTi_neu.Name = "lblTi_neu"
    	Me.lblTi_neu.Size = New System.Drawing.Size(60, 15)
    	Me.lblTi_neu.TabIndex = 85
    	Me.lblTi_neu.Text = "TI Neutro:"
    	'
    	'txtId_untrd
    	'
    	Me.txtId_untrd.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_untrd.Location = New System.Drawing.Point(194, 109)
    	Me.txtId_untrd.Name = "txtId_untrd"
    	Me.txtId_untrd.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_untrd.TabIndex = 17
    	'
    	'txtOdi_neu
    	'
    	Me.txtOdi_neu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtOdi_neu.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtOdi_neu.Location = New System.Drawing.Point(194, 457)
    	Me.txtOdi_neu.MaxLength = 99
    	Me.txtOdi_neu.Name = "txtOdi_neu"
    	Me.txtOdi_neu.Size = New System.Drawing.Size(514, 23)
    	Me.txtOdi_neu.TabIndex = 84
    	'
    	'lblOdi_neu
    	'
    	Me.lblOdi_neu.AutoSize = true
    	Me.lblOdi_neu.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblOdi_neu.Location = New System.Drawing.Point(132, 460)
    	Me.lblOdi_neu.Name = "lblOdi_neu"
    	Me.lblOdi_neu.Size = New System.Drawing.Size(56, 15)
    	Me.lblOdi_neu.TabIndex = 83
    	Me.lblOdi_neu.Text = "ODI Fase:"
    	'
    	'lblId_untrd
    	'
    	Me.lblId_untrd.AutoSize = true
    	Me.lblId_untrd.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_untrd.Location = New System.Drawing.Point(18, 112)
    	Me.lblId_untrd.Name = "lblId_untrd"
    	Me.lblId_untrd.Size = New System.Drawing.Size(171, 15)
    	Me.lblId_untrd.TabIndex = 16
    	Me.lblId_untrd.Text = "Transformador de Distribuição:"
    	'
    	'txtDs_tsitcont_fas
    	'
    	Me.txtDs_tsitcont_fas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtDs_tsitcont_fas.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtDs_tsitcont_fas.Location = New System.Drawing.Point(361, 428)
    	Me.txtDs_tsitcont_fas.MaxLength = 255
    	Me.txtDs_tsitcont_fas.Name = "txtDs_tsitcont_fas"
    	Me.txtDs_tsitcont_fas.ReadOnly = true
    	Me.txtDs_tsitcont_fas.Size = New System.Drawing.Size(479, 23)
    	Me.txtDs_tsitcont_fas.TabIndex = 82
    	'
    	'txtUni_tr_d
    	'
    	Me.txtUni_tr_d.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtUni_tr_d.Location = New System.Drawing.Point(305, 109)
    	Me.txtUni_tr_d.MaxLength = 20
    	Me.txtUni_tr_d.Name = "txtUni_tr_d"
    	Me.txtUni_tr_d.ReadOnly = true
    	Me.txtUni_tr_d.Size = New System.Drawing.Size(188, 23)
    	Me.txtUni_tr_d.TabIndex = 20
    	'
    	'txtId_ctmt
    	'
    	Me.txtId_ctmt.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_ctmt.Location = New System.Drawing.Point(194, 138)
    	Me.txtId_ctmt.Name = "txtId_ctmt"
    	Me.txtId_ctmt.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_ctmt.TabIndex = 22
    	'
    	'txtSitcont_fas
    	'
    	Me.txtSitcont_fas.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtSitcont_fas.Location = New System.Drawing.Point(305, 428)
    	Me.txtSitcont_fas.MaxLength = 3
    	Me.txtSitcont_fas.Name = "txtSitcont_fas"
    	Me.txtSitcont_fas.ReadOnly = true
    	Me.txtSitcont_fas.Size = New System.Drawing.Size(50, 23)
    	Me.txtSitcont_fas.TabIndex = 81
    	'
    	'lblId_ctmt
    	'
    	Me.lblId_ctmt.AutoSize = true
    	Me.lblId_ctmt.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_ctmt.Location = New System.Drawing.Point(44, 141)
    	Me.lblId_ctmt.Name = "lblId_ctmt"
    	Me.lblId_ctmt.Size = New System.Drawing.Size(145, 15)
    	Me.lblId_ctmt.TabIndex = 21
    	Me.lblId_ctmt.Text = "Circuito de Média Tensão:"
    	'
    	'txtCtmt
    	'
    	Me.txtCtmt.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtCtmt.Location = New System.Drawing.Point(305, 138)
    	Me.txtCtmt.MaxLength = 20
    	Me.txtCtmt.Name = "txtCtmt"
    	Me.txtCtmt.ReadOnly = true
    	Me.txtCtmt.Size = New System.Drawing.Size(188, 23)
    	Me.txtCtmt.TabIndex = 25
    	'
    	'txtId_tsitcont_fas
    	'
    	Me.txtId_tsitcont_fas.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_tsitcont_fas.Location = New System.Drawing.Point(194, 428)
    	Me.txtId_tsitcont_fas.Name = "txtId_tsitcont_fas"
    	Me.txtId_tsitcont_fas.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_tsitcont_fas.TabIndex = 78
    	'
    	'lblId_tsitcont_fas
    	'
    	Me.lblId_tsitcont_fas.AutoSize = true
    	Me.lblId_tsitcont_fas.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_tsitcont_fas.Location = New System.Drawing.Point(32, 431)
    	Me.lblId_tsitcont_fas.Name = "lblId_tsitcont_fas"
    	Me.lblId_tsitcont_fas.Size = New System.Drawing.Size(156, 15)
    	Me.lblId_tsitcont_fas.TabIndex = 77
    	Me.lblId_tsitcont_fas.Text = "Sit. Contábil do Ativo (Fase):"
    	'
    	'txtDs_ctmt
    	'
    	Me.txtDs_ctmt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtDs_ctmt.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtDs_ctmt.Location = New System.Drawing.Point(499, 138)
    	Me.txtDs_ctmt.MaxLength = 255
    	Me.txtDs_ctmt.Name = "txtDs_ctmt"
    	Me.txtDs_ctmt.ReadOnly = true
    	Me.txtDs_ctmt.Size = New System.Drawing.Size(341, 23)
    	Me.txtDs_ctmt.TabIndex = 26
    	'
    	'txtTi_fas
    	'
    	Me.txtTi_fas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtTi_fas.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtTi_fas.Location = New System.Drawing.Point(790, 399)
    	Me.txtTi_fas.MaxLength = 2
    	Me.txtTi_fas.Name = "txtTi_fas"
    	Me.txtTi_fas.Size = New System.Drawing.Size(50, 23)
    	Me.txtTi_fas.TabIndex = 76
    	'
    	'lblTi_fas
    	'
    	Me.lblTi_fas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.lblTi_fas.AutoSize = true
    	Me.lblTi_fas.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblTi_fas.Location = New System.Drawing.Point(741, 402)
    	Me.lblTi_fas.Name = "lblTi_fas"
    	Me.lblTi_fas.Size = New System.Drawing.Size(43, 15)
    	Me.lblTi_fas.TabIndex = 75
    	Me.lblTi_fas.Text = "TI Fase"
    	'
    	'txtId_untrs
    	'
    	Me.txtId_untrs.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_untrs.Location = New System.Drawing.Point(194, 167)
    	Me.txtId_untrs.Name = "txtId_untrs"
    	Me.txtId_untrs.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_untrs.TabIndex = 28
    	'
    	'txtOdi_fas
    	'
    	Me.txtOdi_fas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtOdi_fas.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtOdi_fas.Location = New System.Drawing.Point(194, 399)
    	Me.txtOdi_fas.MaxLength = 99
    	Me.txtOdi_fas.Name = "txtOdi_fas"
    	Me.txtOdi_fas.Size = New System.Drawing.Size(531, 23)
    	Me.txtOdi_fas.TabIndex = 74
    	'
    	'lblOdi_fas
    	'
    	Me.lblOdi_fas.AutoSize = true
    	Me.lblOdi_fas.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblOdi_fas.Location = New System.Drawing.Point(132, 402)
    	Me.lblOdi_fas.Name = "lblOdi_fas"
    	Me.lblOdi_fas.Size = New System.Drawing.Size(56, 15)
    	Me.lblOdi_fas.TabIndex = 73
    	Me.lblOdi_fas.Text = "ODI Fase:"
    	'
    	'lblId_untrs
    	'
    	Me.lblId_untrs.AutoSize = true
    	Me.lblId_untrs.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_untrs.Location = New System.Drawing.Point(21, 170)
    	Me.lblId_untrs.Name = "lblId_untrs"
    	Me.lblId_untrs.Size = New System.Drawing.Size(168, 15)
    	Me.lblId_untrs.TabIndex = 27
    	Me.lblId_untrs.Text = "Transformador de Subestação:"
    	'
    	'txtUni_tr_s
    	'
    	Me.txtUni_tr_s.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtUni_tr_s.Location = New System.Drawing.Point(305, 167)
    	Me.txtUni_tr_s.MaxLength = 20
    	Me.txtUni_tr_s.Name = "txtUni_tr_s"
    	Me.txtUni_tr_s.ReadOnly = true
    	Me.txtUni_tr_s.Size = New System.Drawing.Size(188, 23)
    	Me.txtUni_tr_s.TabIndex = 31
    	'
    	'txtDs_tpos
    	'
    	Me.txtDs_tpos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtDs_tpos.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtDs_tpos.Location = New System.Drawing.Point(499, 370)
    	Me.txtDs_tpos.MaxLength = 255
    	Me.txtDs_tpos.Name = "txtDs_tpos"
    	Me.txtDs_tpos.ReadOnly = true
    	Me.txtDs_tpos.Size = New System.Drawing.Size(341, 23)
    	Me.txtDs_tpos.TabIndex = 72
    	'
    	'txtId_sub
    	'
    	Me.txtId_sub.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_sub.Location = New System.Drawing.Point(194, 196)
    	Me.txtId_sub.Name = "txtId_sub"
    	Me.txtId_sub.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_sub.TabIndex = 33
    	'
    	'txtPos
    	'
    	Me.txtPos.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtPos.Location = New System.Drawing.Point(305, 370)
    	Me.txtPos.MaxLength = 20
    	Me.txtPos.Name = "txtPos"
    	Me.txtPos.ReadOnly = true
    	Me.txtPos.Size = New System.Drawing.Size(188, 23)
    	Me.txtPos.TabIndex = 71
    	'
    	'lblId_sub
    	'
    	Me.lblId_sub.AutoSize = true
    	Me.lblId_sub.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_sub.Location = New System.Drawing.Point(118, 199)
    	Me.lblId_sub.Name = "lblId_sub"
    	Me.lblId_sub.Size = New System.Drawing.Size(70, 15)
    	Me.lblId_sub.TabIndex = 32
    	Me.lblId_sub.Text = "Subestação:"
    	'
    	'txtSub
    	'
    	Me.txtSub.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtSub.Location = New System.Drawing.Point(305, 196)
    	Me.txtSub.MaxLength = 20
    	Me.txtSub.Name = "txtSub"
    	Me.txtSub.ReadOnly = true
    	Me.txtSub.Size = New System.Drawing.Size(188, 23)
    	Me.txtSub.TabIndex = 36
    	'
    	'txtId_tpos
    	'
    	Me.txtId_tpos.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_tpos.Location = New System.Drawing.Point(194, 370)
    	Me.txtId_tpos.Name = "txtId_tpos"
    	Me.txtId_tpos.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_tpos.TabIndex = 68
    	'
    	'lblId_tpos
    	'
    	Me.lblId_tpos.AutoSize = true
    	Me.lblId_tpos.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_tpos.Location = New System.Drawing.Point(73, 373)
    	Me.lblId_tpos.Name = "lblId_tpos"
    	Me.lblId_tpos.Size = New System.Drawing.Size(115, 15)
    	Me.lblId_tpos.TabIndex = 67
    	Me.lblId_tpos.Text = "Propriedade (Posse):"
    	'
    	'txtDs_sub
    	'
    	Me.txtDs_sub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtDs_sub.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtDs_sub.Location = New System.Drawing.Point(499, 196)
    	Me.txtDs_sub.MaxLength = 255
    	Me.txtDs_sub.Name = "txtDs_sub"
    	Me.txtDs_sub.ReadOnly = true
    	Me.txtDs_sub.Size = New System.Drawing.Size(341, 23)
    	Me.txtDs_sub.TabIndex = 37
    	'
    	'txtTip_cnd
    	'
    	Me.txtTip_cnd.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtTip_cnd.Location = New System.Drawing.Point(305, 341)
    	Me.txtTip_cnd.Name = "txtTip_cnd"
    	Me.txtTip_cnd.ReadOnly = true
    	Me.txtTip_cnd.Size = New System.Drawing.Size(188, 23)
    	Me.txtTip_cnd.TabIndex = 66
    	'
    	'txtId_conj
    	'
    	Me.txtId_conj.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_conj.Location = New System.Drawing.Point(194, 225)
    	Me.txtId_conj.Name = "txtId_conj"
    	Me.txtId_conj.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_conj.TabIndex = 39
    	'
    	'txtId_segcon
    	'
    	Me.txtId_segcon.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_segcon.Location = New System.Drawing.Point(194, 341)
    	Me.txtId_segcon.Name = "txtId_segcon"
    	Me.txtId_segcon.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_segcon.TabIndex = 64
    	'
    	'lblId_segcon
    	'
    	Me.lblId_segcon.AutoSize = true
    	Me.lblId_segcon.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_segcon.Location = New System.Drawing.Point(27, 344)
    	Me.lblId_segcon.Name = "lblId_segcon"
    	Me.lblId_segcon.Size = New System.Drawing.Size(161, 15)
    	Me.lblId_segcon.TabIndex = 63
    	Me.lblId_segcon.Text = "Tipo de Segmento Condutor:"
    	'
    	'lblId_conj
    	'
    	Me.lblId_conj.AutoSize = true
    	Me.lblId_conj.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_conj.Location = New System.Drawing.Point(128, 228)
    	Me.lblId_conj.Name = "lblId_conj"
    	Me.lblId_conj.Size = New System.Drawing.Size(60, 15)
    	Me.lblId_conj.TabIndex = 38
    	Me.lblId_conj.Text = "Conjunto:"
    	'
    	'txtConj
    	'
    	Me.txtConj.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtConj.Location = New System.Drawing.Point(305, 225)
    	Me.txtConj.MaxLength = 20
    	Me.txtConj.Name = "txtConj"
    	Me.txtConj.ReadOnly = true
    	Me.txtConj.Size = New System.Drawing.Size(188, 23)
    	Me.txtConj.TabIndex = 42
    	'
    	'txtPac_2
    	'
    	Me.txtPac_2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    	Me.txtPac_2.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtPac_2.Location = New System.Drawing.Point(610, 312)
    	Me.txtPac_2.MaxLength = 20
    	Me.txtPac_2.Name = "txtPac_2"
    	Me.txtPac_2.Size = New System.Drawing.Size(230, 23)
    	Me.txtPac_2.TabIndex = 62
    	'
    	'lblPac_2
    	'
    	Me.lblPac_2.AutoSize = true
    	Me.lblPac_2.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblPac_2.Location = New System.Drawing.Point(440, 315)
    	Me.lblPac_2.Name = "lblPac_2"
    	Me.lblPac_2.Size = New System.Drawing.Size(164, 15)
    	Me.lblPac_2.TabIndex = 61
    	Me.lblPac_2.Text = "Ponto Acopl. Comum Elétr. 2:"
    	'
    	'txtDs_conj
    	'
    	Me.txtDs_conj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtDs_conj.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtDs_conj.Location = New System.Drawing.Point(499, 225)
    	Me.txtDs_conj.MaxLength = 255
    	Me.txtDs_conj.Name = "txtDs_conj"
    	Me.txtDs_conj.ReadOnly = true
    	Me.txtDs_conj.Size = New System.Drawing.Size(341, 23)
    	Me.txtDs_conj.TabIndex = 43
    	'
    	'txtPac_1
    	'
    	Me.txtPac_1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    	Me.txtPac_1.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtPac_1.Location = New System.Drawing.Point(194, 312)
    	Me.txtPac_1.MaxLength = 20
    	Me.txtPac_1.Name = "txtPac_1"
    	Me.txtPac_1.Size = New System.Drawing.Size(230, 23)
    	Me.txtPac_1.TabIndex = 60
    	'
    	'lblPac_1
    	'
    	Me.lblPac_1.AutoSize = true
    	Me.lblPac_1.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblPac_1.Location = New System.Drawing.Point(24, 315)
    	Me.lblPac_1.Name = "lblPac_1"
    	Me.lblPac_1.Size = New System.Drawing.Size(164, 15)
    	Me.lblPac_1.TabIndex = 59
    	Me.lblPac_1.Text = "Ponto Acopl. Comum Elétr. 1:"
    	'
    	'txtDist
    	'
    	Me.txtDist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtDist.Location = New System.Drawing.Point(335, 22)
    	Me.txtDist.Name = "txtDist"
    	Me.txtDist.Size = New System.Drawing.Size(254, 23)
    	Me.txtDist.TabIndex = 3
    	'
    	'lblDist
    	'
    	Me.lblDist.AutoSize = true
    	Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblDist.Location = New System.Drawing.Point(260, 25)
    	Me.lblDist.Name = "lblDist"
    	Me.lblDist.Size = New System.Drawing.Size(78, 15)
    	Me.lblDist.TabIndex = 2
    	Me.lblDist.Text = "Distribuidora:"
    	'
    	'txtId_tare
    	'
    	Me.txtId_tare.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_tare.Location = New System.Drawing.Point(194, 254)
    	Me.txtId_tare.Name = "txtId_tare"
    	Me.txtId_tare.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_tare.TabIndex = 45
    	'
    	'txtFases_tfascon
    	'
    	Me.txtFases_tfascon.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtFases_tfascon.Location = New System.Drawing.Point(609, 283)
    	Me.txtFases_tfascon.Name = "txtFases_tfascon"
    	Me.txtFases_tfascon.ReadOnly = true
    	Me.txtFases_tfascon.Size = New System.Drawing.Size(50, 23)
    	Me.txtFases_tfascon.TabIndex = 58
    	'
    	'lblFases_tfascon
    	'
    	Me.lblFases_tfascon.AutoSize = true
    	Me.lblFases_tfascon.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblFases_tfascon.Location = New System.Drawing.Point(565, 286)
    	Me.lblFases_tfascon.Name = "lblFases_tfascon"
    	Me.lblFases_tfascon.Size = New System.Drawing.Size(38, 15)
    	Me.lblFases_tfascon.TabIndex = 57
    	Me.lblFases_tfascon.Text = "Fases:"
    	'
    	'lblId_tare
    	'
    	Me.lblId_tare.AutoSize = true
    	Me.lblId_tare.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_tare.Location = New System.Drawing.Point(74, 257)
    	Me.lblId_tare.Name = "lblId_tare"
    	Me.lblId_tare.Size = New System.Drawing.Size(114, 15)
    	Me.lblId_tare.TabIndex = 44
    	Me.lblId_tare.Text = "Área de Localização:"
    	'
    	'txtAre_loc
    	'
    	Me.txtAre_loc.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtAre_loc.Location = New System.Drawing.Point(305, 254)
    	Me.txtAre_loc.MaxLength = 20
    	Me.txtAre_loc.Name = "txtAre_loc"
    	Me.txtAre_loc.ReadOnly = true
    	Me.txtAre_loc.Size = New System.Drawing.Size(188, 23)
    	Me.txtAre_loc.TabIndex = 48
    	'
    	'txtQuant_fios_tfascon
    	'
    	Me.txtQuant_fios_tfascon.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtQuant_fios_tfascon.Location = New System.Drawing.Point(499, 283)
    	Me.txtQuant_fios_tfascon.Name = "txtQuant_fios_tfascon"
    	Me.txtQuant_fios_tfascon.ReadOnly = true
    	Me.txtQuant_fios_tfascon.Size = New System.Drawing.Size(50, 23)
    	Me.txtQuant_fios_tfascon.TabIndex = 56
    	'
    	'lblQuant_fios_tfascon
    	'
    	Me.lblQuant_fios_tfascon.AutoSize = true
    	Me.lblQuant_fios_tfascon.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblQuant_fios_tfascon.Location = New System.Drawing.Point(381, 286)
    	Me.lblQuant_fios_tfascon.Name = "lblQuant_fios_tfascon"
    	Me.lblQuant_fios_tfascon.Size = New System.Drawing.Size(112, 15)
    	Me.lblQuant_fios_tfascon.TabIndex = 55
    	Me.lblQuant_fios_tfascon.Text = "Quantidade de Fios:"
    	'
    	'txtDs_tare
    	'
    	Me.txtDs_tare.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
    	            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtDs_tare.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtDs_tare.Location = New System.Drawing.Point(499, 254)
    	Me.txtDs_tare.MaxLength = 255
    	Me.txtDs_tare.Name = "txtDs_tare"
    	Me.txtDs_tare.ReadOnly = true
    	Me.txtDs_tare.Size = New System.Drawing.Size(341, 23)
    	Me.txtDs_tare.TabIndex = 49
    	'
    	'txtFas_con
    	'
    	Me.txtFas_con.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtFas_con.Location = New System.Drawing.Point(305, 283)
    	Me.txtFas_con.MaxLength = 20
    	Me.txtFas_con.Name = "txtFas_con"
    	Me.txtFas_con.ReadOnly = true
    	Me.txtFas_con.Size = New System.Drawing.Size(60, 23)
    	Me.txtFas_con.TabIndex = 54
    	'
    	'txtId_tfascon
    	'
    	Me.txtId_tfascon.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId_tfascon.Location = New System.Drawing.Point(194, 283)
    	Me.txtId_tfascon.Name = "txtId_tfascon"
    	Me.txtId_tfascon.Size = New System.Drawing.Size(50, 23)
    	Me.txtId_tfascon.TabIndex = 51
    	'
    	'lblId_tfascon
    	'
    	Me.lblId_tfascon.AutoSize = true
    	Me.lblId_tfascon.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.lblId_tfascon.Location = New System.Drawing.Point(85, 286)
    	Me.lblId_tfascon.Name = "lblId_tfascon"
    	Me.lblId_tfascon.Size = New System.Drawing.Size(103, 15)
    	Me.lblId_tfascon.TabIndex = 50
    	Me.lblId_tfascon.Text = "Fases de Conexão:"
    	'
    	'txtId
    	'
    	Me.txtId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    	Me.txtId.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.txtId.Location = New System.Drawing.Point(820, 12)
    	Me.txtId.Name = "txtId"
    	Me.txtId.ReadOnly = true
    	Me.txtId.Size = New System.Drawing.Size(50, 23)
    	Me.txtId.TabIndex = 2
    	Me.txtId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    	'
    	'frmCadastroSegmentoSistemaDistribuicaoBaixaTensao
    	'
    	Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 15!)
    	Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    	Me.ClientSize = New System.Drawing.Size(882, 617)
    	Me.Controls.Add(Me.GroupBox1)
    	Me.Controls.Add(Me.txtId)
    	Me.Controls.Add(Me.ToolStrip1)
    	Me.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    	Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    	Me.KeyPreview = true
    	Me.MaximizeBox = false
    	Me.MinimizeBox = false
    	Me.Name = "frmCadastroSegmentoSistemaDistribuicaoBaixaTensao"
    	Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    	Me.Text = "Cadastro de Segmento do Sistema de Distribuição de [tensao] Tensão"
    	Me.ToolStrip1.ResumeLayout(false)
    	Me.ToolStrip1.PerformLayout
    	Me.GroupBox1.ResumeLayout(false)
    	Me.GroupBox1.PerformLayout
    	Me.ResumeLayout(false)
    	Me.PerformLayout
    End Sub
End Class
