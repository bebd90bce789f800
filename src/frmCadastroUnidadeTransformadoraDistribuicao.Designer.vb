Partial Class frmCadastroUnidadeTransformadoraDistribuicao
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroUnidadeTransformadoraDistribuicao))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkMrt = New System.Windows.Forms.CheckBox()
        Me.txtIdTtranf = New System.Windows.Forms.TextBox()
        Me.btLimparTipoTransformador = New System.Windows.Forms.Button()
        Me.lblDescrTtranf = New System.Windows.Forms.Label()
        Me.lblCodIdTtranf = New System.Windows.Forms.Label()
        Me.txtDescrTtranf = New System.Windows.Forms.TextBox()
        Me.btLocalizaTipoTransformador = New System.Windows.Forms.Button()
        Me.txtCodIdTtranf = New System.Windows.Forms.TextBox()
        Me.txtMun = New System.Windows.Forms.TextBox()
        Me.lblMun = New System.Windows.Forms.Label()
        Me.chkBanc = New System.Windows.Forms.CheckBox()
        Me.txtIdConj = New System.Windows.Forms.TextBox()
        Me.btLimparConjunto = New System.Windows.Forms.Button()
        Me.chkSistInteConj = New System.Windows.Forms.CheckBox()
        Me.chkSistSsubtConj = New System.Windows.Forms.CheckBox()
        Me.lblNomConj = New System.Windows.Forms.Label()
        Me.lblCodIdConj = New System.Windows.Forms.Label()
        Me.txtNomConj = New System.Windows.Forms.TextBox()
        Me.btLocalizaConjunto = New System.Windows.Forms.Button()
        Me.txtCodIdConj = New System.Windows.Forms.TextBox()
        Me.txtIdSub = New System.Windows.Forms.TextBox()
        Me.txtIdUntrs = New System.Windows.Forms.TextBox()
        Me.btLimparSubestacao = New System.Windows.Forms.Button()
        Me.lblNomSub = New System.Windows.Forms.Label()
        Me.lblCodIdSub = New System.Windows.Forms.Label()
        Me.txtNomSub = New System.Windows.Forms.TextBox()
        Me.btLocalizaSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdSub = New System.Windows.Forms.TextBox()
        Me.btLimparTransfSubestacao = New System.Windows.Forms.Button()
        Me.lblCodIdUntrs = New System.Windows.Forms.Label()
        Me.btLocalizaTransfSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdUntrs = New System.Windows.Forms.TextBox()
        Me.lblDat_con = New System.Windows.Forms.Label()
        Me.dtpDat_con = New System.Windows.Forms.DateTimePicker()
        Me.txtPer_tot = New System.Windows.Forms.TextBox()
        Me.lblPer_tot = New System.Windows.Forms.Label()
        Me.txtPer_fer = New System.Windows.Forms.TextBox()
        Me.lblPer_fer = New System.Windows.Forms.Label()
        Me.txtPot_nom = New System.Windows.Forms.TextBox()
        Me.lblPot_nom = New System.Windows.Forms.Label()
        Me.txtIdTpostotran = New System.Windows.Forms.TextBox()
        Me.btLimparPostoTransformacao = New System.Windows.Forms.Button()
        Me.lblDescrTpostotran = New System.Windows.Forms.Label()
        Me.lblCodIdTpostotran = New System.Windows.Forms.Label()
        Me.txtDescrTpostotran = New System.Windows.Forms.TextBox()
        Me.btLocalizaPostoTransformacao = New System.Windows.Forms.Button()
        Me.txtCodIdTpostotran = New System.Windows.Forms.TextBox()
        Me.txtIdTconfig = New System.Windows.Forms.TextBox()
        Me.btLimparConfiguracaoCircuito = New System.Windows.Forms.Button()
        Me.lblDescrTconfig = New System.Windows.Forms.Label()
        Me.lblCodIdTconfig = New System.Windows.Forms.Label()
        Me.txtDescrTconfig = New System.Windows.Forms.TextBox()
        Me.btLocalizaConfiguracaoCircuito = New System.Windows.Forms.Button()
        Me.txtCodIdTconfig = New System.Windows.Forms.TextBox()
        Me.txtIdTare = New System.Windows.Forms.TextBox()
        Me.btLimparAreaLocalizacao = New System.Windows.Forms.Button()
        Me.lblDescrTare = New System.Windows.Forms.Label()
        Me.lblCodIdTare = New System.Windows.Forms.Label()
        Me.txtDescrTare = New System.Windows.Forms.TextBox()
        Me.btLocalizaAreaLocalizacao = New System.Windows.Forms.Button()
        Me.txtCodIdTare = New System.Windows.Forms.TextBox()
        Me.txtTap = New System.Windows.Forms.TextBox()
        Me.lblTap = New System.Windows.Forms.Label()
        Me.txtIdTcor = New System.Windows.Forms.TextBox()
        Me.btLimparCorrenteNominal = New System.Windows.Forms.Button()
        Me.lblDescrTcor = New System.Windows.Forms.Label()
        Me.txtDescrTcor = New System.Windows.Forms.TextBox()
        Me.lblCorrTcor = New System.Windows.Forms.Label()
        Me.txtCorrTcor = New System.Windows.Forms.TextBox()
        Me.btLocalizaCorrenteNominal = New System.Windows.Forms.Button()
        Me.txtCodIdTcor = New System.Windows.Forms.TextBox()
        Me.lblCodIdTcor = New System.Windows.Forms.Label()
        Me.txtIdTcapelfu = New System.Windows.Forms.TextBox()
        Me.btLimparEloFusivel = New System.Windows.Forms.Button()
        Me.lblDescrTcapelfu = New System.Windows.Forms.Label()
        Me.lblCodIdTcapelfu = New System.Windows.Forms.Label()
        Me.txtDescrTcapelfu = New System.Windows.Forms.TextBox()
        Me.btLocalizaEloFusivel = New System.Windows.Forms.Button()
        Me.txtCodIdTcapelfu = New System.Windows.Forms.TextBox()
        Me.txtTen_lin_sec = New System.Windows.Forms.TextBox()
        Me.lblTen_lin_sec = New System.Windows.Forms.Label()
        Me.lblAtrb_per = New System.Windows.Forms.Label()
        Me.txtAtrb_per = New System.Windows.Forms.TextBox()
        Me.txtIdTpos = New System.Windows.Forms.TextBox()
        Me.btLimparPosse = New System.Windows.Forms.Button()
        Me.lblDescrTpos = New System.Windows.Forms.Label()
        Me.lblCodIdTpos = New System.Windows.Forms.Label()
        Me.txtDescrTpos = New System.Windows.Forms.TextBox()
        Me.btLocalizaPosse = New System.Windows.Forms.Button()
        Me.txtCodIdTpos = New System.Windows.Forms.TextBox()
        Me.txtIdTuni = New System.Windows.Forms.TextBox()
        Me.txtIdTsitati = New System.Windows.Forms.TextBox()
        Me.btLimparTipoUnidade = New System.Windows.Forms.Button()
        Me.lblDescrTuni = New System.Windows.Forms.Label()
        Me.txtDescrTuni = New System.Windows.Forms.TextBox()
        Me.lblUnidadeTuni = New System.Windows.Forms.Label()
        Me.lblCodIdTuni = New System.Windows.Forms.Label()
        Me.txtUnidadeTuni = New System.Windows.Forms.TextBox()
        Me.btLocalizaTipoUnidade = New System.Windows.Forms.Button()
        Me.txtCodIdTuni = New System.Windows.Forms.TextBox()
        Me.btLimparSituacaoAtivacao = New System.Windows.Forms.Button()
        Me.lblDescrTsitati = New System.Windows.Forms.Label()
        Me.lblCodIdTsitati = New System.Windows.Forms.Label()
        Me.txtDescrTsitati = New System.Windows.Forms.TextBox()
        Me.btLocalizaSituacaoAtivacao = New System.Windows.Forms.Button()
        Me.txtCodIdTsitati = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtIdTfascon_p = New System.Windows.Forms.TextBox()
        Me.lblFasesTfascon_p = New System.Windows.Forms.Label()
        Me.txtFasesTfascon_p = New System.Windows.Forms.TextBox()
        Me.lblQuantFiosTfascon_p = New System.Windows.Forms.Label()
        Me.txtQuantFiosTfascon_p = New System.Windows.Forms.TextBox()
        Me.btLimparFasesConexao_p = New System.Windows.Forms.Button()
        Me.lblCodIdTfascon_p = New System.Windows.Forms.Label()
        Me.btLocalizaFasesConexao_p = New System.Windows.Forms.Button()
        Me.txtCodIdTfascon_p = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btLimparFasesConexao_s = New System.Windows.Forms.Button()
        Me.lblFasesTfascon_s = New System.Windows.Forms.Label()
        Me.txtFasesTfascon_s = New System.Windows.Forms.TextBox()
        Me.lblQuantFiosTfascon_s = New System.Windows.Forms.Label()
        Me.lblCodIdTfascon_s = New System.Windows.Forms.Label()
        Me.txtQuantFiosTfascon_s = New System.Windows.Forms.TextBox()
        Me.btLocalizaFasesConexao_s = New System.Windows.Forms.Button()
        Me.txtCodIdTfascon_s = New System.Windows.Forms.TextBox()
        Me.txtIdTfascon_s = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.txtIdTfascon_t = New System.Windows.Forms.TextBox()
        Me.btLimparFasesConexao_t = New System.Windows.Forms.Button()
        Me.lblFasesTfascon_t = New System.Windows.Forms.Label()
        Me.txtFasesTfascon_t = New System.Windows.Forms.TextBox()
        Me.lblQuantFiosTfascon_t = New System.Windows.Forms.Label()
        Me.lblCodIdTfascon_t = New System.Windows.Forms.Label()
        Me.txtQuantFiosTfascon_t = New System.Windows.Forms.TextBox()
        Me.btLocalizaFasesConexao_t = New System.Windows.Forms.Button()
        Me.txtCodIdTfascon_t = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtPac_3 = New System.Windows.Forms.TextBox()
        Me.lblPac_3 = New System.Windows.Forms.Label()
        Me.txtPac_2 = New System.Windows.Forms.TextBox()
        Me.lblPac_2 = New System.Windows.Forms.Label()
        Me.txtPac_1 = New System.Windows.Forms.TextBox()
        Me.lblPac_1 = New System.Windows.Forms.Label()
        Me.txtDist = New System.Windows.Forms.TextBox()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.lblCod_id = New System.Windows.Forms.Label()
        Me.txtCod_id = New System.Windows.Forms.TextBox()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(967, 54)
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
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.chkMrt)
        Me.GroupBox1.Controls.Add(Me.txtIdTtranf)
        Me.GroupBox1.Controls.Add(Me.btLimparTipoTransformador)
        Me.GroupBox1.Controls.Add(Me.lblDescrTtranf)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTtranf)
        Me.GroupBox1.Controls.Add(Me.txtDescrTtranf)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTipoTransformador)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTtranf)
        Me.GroupBox1.Controls.Add(Me.txtMun)
        Me.GroupBox1.Controls.Add(Me.lblMun)
        Me.GroupBox1.Controls.Add(Me.chkBanc)
        Me.GroupBox1.Controls.Add(Me.txtIdConj)
        Me.GroupBox1.Controls.Add(Me.btLimparConjunto)
        Me.GroupBox1.Controls.Add(Me.chkSistInteConj)
        Me.GroupBox1.Controls.Add(Me.chkSistSsubtConj)
        Me.GroupBox1.Controls.Add(Me.lblNomConj)
        Me.GroupBox1.Controls.Add(Me.lblCodIdConj)
        Me.GroupBox1.Controls.Add(Me.txtNomConj)
        Me.GroupBox1.Controls.Add(Me.btLocalizaConjunto)
        Me.GroupBox1.Controls.Add(Me.txtCodIdConj)
        Me.GroupBox1.Controls.Add(Me.txtIdSub)
        Me.GroupBox1.Controls.Add(Me.txtIdUntrs)
        Me.GroupBox1.Controls.Add(Me.btLimparSubestacao)
        Me.GroupBox1.Controls.Add(Me.lblNomSub)
        Me.GroupBox1.Controls.Add(Me.lblCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtNomSub)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdSub)
        Me.GroupBox1.Controls.Add(Me.btLimparTransfSubestacao)
        Me.GroupBox1.Controls.Add(Me.lblCodIdUntrs)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTransfSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdUntrs)
        Me.GroupBox1.Controls.Add(Me.lblDat_con)
        Me.GroupBox1.Controls.Add(Me.dtpDat_con)
        Me.GroupBox1.Controls.Add(Me.txtPer_tot)
        Me.GroupBox1.Controls.Add(Me.lblPer_tot)
        Me.GroupBox1.Controls.Add(Me.txtPer_fer)
        Me.GroupBox1.Controls.Add(Me.lblPer_fer)
        Me.GroupBox1.Controls.Add(Me.txtPot_nom)
        Me.GroupBox1.Controls.Add(Me.lblPot_nom)
        Me.GroupBox1.Controls.Add(Me.txtIdTpostotran)
        Me.GroupBox1.Controls.Add(Me.btLimparPostoTransformacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTpostotran)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpostotran)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpostotran)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPostoTransformacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpostotran)
        Me.GroupBox1.Controls.Add(Me.txtIdTconfig)
        Me.GroupBox1.Controls.Add(Me.btLimparConfiguracaoCircuito)
        Me.GroupBox1.Controls.Add(Me.lblDescrTconfig)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTconfig)
        Me.GroupBox1.Controls.Add(Me.txtDescrTconfig)
        Me.GroupBox1.Controls.Add(Me.btLocalizaConfiguracaoCircuito)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTconfig)
        Me.GroupBox1.Controls.Add(Me.txtIdTare)
        Me.GroupBox1.Controls.Add(Me.btLimparAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTare)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTare)
        Me.GroupBox1.Controls.Add(Me.txtDescrTare)
        Me.GroupBox1.Controls.Add(Me.btLocalizaAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTare)
        Me.GroupBox1.Controls.Add(Me.txtTap)
        Me.GroupBox1.Controls.Add(Me.lblTap)
        Me.GroupBox1.Controls.Add(Me.txtIdTcor)
        Me.GroupBox1.Controls.Add(Me.btLimparCorrenteNominal)
        Me.GroupBox1.Controls.Add(Me.lblDescrTcor)
        Me.GroupBox1.Controls.Add(Me.txtDescrTcor)
        Me.GroupBox1.Controls.Add(Me.lblCorrTcor)
        Me.GroupBox1.Controls.Add(Me.txtCorrTcor)
        Me.GroupBox1.Controls.Add(Me.btLocalizaCorrenteNominal)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTcor)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTcor)
        Me.GroupBox1.Controls.Add(Me.txtIdTcapelfu)
        Me.GroupBox1.Controls.Add(Me.btLimparEloFusivel)
        Me.GroupBox1.Controls.Add(Me.lblDescrTcapelfu)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTcapelfu)
        Me.GroupBox1.Controls.Add(Me.txtDescrTcapelfu)
        Me.GroupBox1.Controls.Add(Me.btLocalizaEloFusivel)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTcapelfu)
        Me.GroupBox1.Controls.Add(Me.txtTen_lin_sec)
        Me.GroupBox1.Controls.Add(Me.lblTen_lin_sec)
        Me.GroupBox1.Controls.Add(Me.lblAtrb_per)
        Me.GroupBox1.Controls.Add(Me.txtAtrb_per)
        Me.GroupBox1.Controls.Add(Me.txtIdTpos)
        Me.GroupBox1.Controls.Add(Me.btLimparPosse)
        Me.GroupBox1.Controls.Add(Me.lblDescrTpos)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpos)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPosse)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.txtIdTuni)
        Me.GroupBox1.Controls.Add(Me.txtIdTsitati)
        Me.GroupBox1.Controls.Add(Me.btLimparTipoUnidade)
        Me.GroupBox1.Controls.Add(Me.lblDescrTuni)
        Me.GroupBox1.Controls.Add(Me.txtDescrTuni)
        Me.GroupBox1.Controls.Add(Me.lblUnidadeTuni)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTuni)
        Me.GroupBox1.Controls.Add(Me.txtUnidadeTuni)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTipoUnidade)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTuni)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoAtivacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTsitati)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTsitati)
        Me.GroupBox1.Controls.Add(Me.txtDescrTsitati)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSituacaoAtivacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTsitati)
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.txtPac_3)
        Me.GroupBox1.Controls.Add(Me.lblPac_3)
        Me.GroupBox1.Controls.Add(Me.txtPac_2)
        Me.GroupBox1.Controls.Add(Me.lblPac_2)
        Me.GroupBox1.Controls.Add(Me.txtPac_1)
        Me.GroupBox1.Controls.Add(Me.lblPac_1)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(943, 610)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Unidade Transformadora de Distribuição"
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(200, 571)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(436, 23)
        Me.txtDescr.TabIndex = 52
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(105, 575)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 695
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(16, 477)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(918, 1)
        Me.Panel2.TabIndex = 693
        '
        'chkMrt
        '
        Me.chkMrt.AutoSize = True
        Me.chkMrt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMrt.Location = New System.Drawing.Point(649, 544)
        Me.chkMrt.Name = "chkMrt"
        Me.chkMrt.Size = New System.Drawing.Size(254, 19)
        Me.chkMrt.TabIndex = 51
        Me.chkMrt.Text = "Unidade é Monofásica c\ Retorno por Terra"
        '
        'txtIdTtranf
        '
        Me.txtIdTtranf.Enabled = False
        Me.txtIdTtranf.Location = New System.Drawing.Point(958, 448)
        Me.txtIdTtranf.Name = "txtIdTtranf"
        Me.txtIdTtranf.ReadOnly = True
        Me.txtIdTtranf.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTtranf.TabIndex = 691
        Me.txtIdTtranf.TabStop = False
        Me.txtIdTtranf.Visible = False
        '
        'btLimparTipoTransformador
        '
        Me.btLimparTipoTransformador.Image = CType(resources.GetObject("btLimparTipoTransformador.Image"), System.Drawing.Image)
        Me.btLimparTipoTransformador.Location = New System.Drawing.Point(296, 448)
        Me.btLimparTipoTransformador.Name = "btLimparTipoTransformador"
        Me.btLimparTipoTransformador.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTipoTransformador.TabIndex = 42
        Me.btLimparTipoTransformador.UseVisualStyleBackColor = True
        '
        'lblDescrTtranf
        '
        Me.lblDescrTtranf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTtranf.AutoSize = True
        Me.lblDescrTtranf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTtranf.Location = New System.Drawing.Point(337, 451)
        Me.lblDescrTtranf.Name = "lblDescrTtranf"
        Me.lblDescrTtranf.Size = New System.Drawing.Size(127, 15)
        Me.lblDescrTtranf.TabIndex = 690
        Me.lblDescrTtranf.Text = "Descrição Tipo Transf.:"
        Me.lblDescrTtranf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTtranf
        '
        Me.lblCodIdTtranf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTtranf.AutoSize = True
        Me.lblCodIdTtranf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTtranf.Location = New System.Drawing.Point(36, 452)
        Me.lblCodIdTtranf.Name = "lblCodIdTtranf"
        Me.lblCodIdTtranf.Size = New System.Drawing.Size(158, 15)
        Me.lblCodIdTtranf.TabIndex = 689
        Me.lblCodIdTtranf.Text = "Código Tipo Transformador:"
        Me.lblCodIdTtranf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTtranf
        '
        Me.txtDescrTtranf.AccessibleDescription = "Área Localização"
        Me.txtDescrTtranf.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTtranf.Enabled = False
        Me.txtDescrTtranf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTtranf.Location = New System.Drawing.Point(470, 448)
        Me.txtDescrTtranf.MaxLength = 255
        Me.txtDescrTtranf.Name = "txtDescrTtranf"
        Me.txtDescrTtranf.Size = New System.Drawing.Size(463, 23)
        Me.txtDescrTtranf.TabIndex = 688
        '
        'btLocalizaTipoTransformador
        '
        Me.btLocalizaTipoTransformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTipoTransformador.Image = My.Resources.Resources.search1
        Me.btLocalizaTipoTransformador.Location = New System.Drawing.Point(273, 448)
        Me.btLocalizaTipoTransformador.Name = "btLocalizaTipoTransformador"
        Me.btLocalizaTipoTransformador.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTipoTransformador.TabIndex = 41
        Me.btLocalizaTipoTransformador.UseVisualStyleBackColor = True
        '
        'txtCodIdTtranf
        '
        Me.txtCodIdTtranf.AccessibleDescription = "Código Tipo Transformador"
        Me.txtCodIdTtranf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTtranf.Location = New System.Drawing.Point(200, 448)
        Me.txtCodIdTtranf.MaxLength = 2
        Me.txtCodIdTtranf.Name = "txtCodIdTtranf"
        Me.txtCodIdTtranf.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTtranf.TabIndex = 40
        '
        'txtMun
        '
        Me.txtMun.AccessibleDescription = "Municipal Digital"
        Me.txtMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMun.Location = New System.Drawing.Point(200, 542)
        Me.txtMun.MaxLength = 11
        Me.txtMun.Name = "txtMun"
        Me.txtMun.Size = New System.Drawing.Size(70, 23)
        Me.txtMun.TabIndex = 49
        Me.txtMun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMun
        '
        Me.lblMun.AutoSize = True
        Me.lblMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMun.Location = New System.Drawing.Point(94, 546)
        Me.lblMun.Name = "lblMun"
        Me.lblMun.Size = New System.Drawing.Size(100, 15)
        Me.lblMun.TabIndex = 684
        Me.lblMun.Text = "Municipal Digital:"
        '
        'chkBanc
        '
        Me.chkBanc.AutoSize = True
        Me.chkBanc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBanc.Location = New System.Drawing.Point(649, 573)
        Me.chkBanc.Name = "chkBanc"
        Me.chkBanc.Size = New System.Drawing.Size(284, 19)
        Me.chkBanc.TabIndex = 53
        Me.chkBanc.Text = "Unidade é Composta de Banco de Equipamentos"
        '
        'txtIdConj
        '
        Me.txtIdConj.Enabled = False
        Me.txtIdConj.Location = New System.Drawing.Point(958, 419)
        Me.txtIdConj.Name = "txtIdConj"
        Me.txtIdConj.ReadOnly = True
        Me.txtIdConj.Size = New System.Drawing.Size(50, 23)
        Me.txtIdConj.TabIndex = 681
        Me.txtIdConj.TabStop = False
        Me.txtIdConj.Visible = False
        '
        'btLimparConjunto
        '
        Me.btLimparConjunto.Image = CType(resources.GetObject("btLimparConjunto.Image"), System.Drawing.Image)
        Me.btLimparConjunto.Location = New System.Drawing.Point(296, 419)
        Me.btLimparConjunto.Name = "btLimparConjunto"
        Me.btLimparConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLimparConjunto.TabIndex = 39
        Me.btLimparConjunto.UseVisualStyleBackColor = True
        '
        'chkSistInteConj
        '
        Me.chkSistInteConj.AutoSize = True
        Me.chkSistInteConj.Enabled = False
        Me.chkSistInteConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistInteConj.Location = New System.Drawing.Point(595, 421)
        Me.chkSistInteConj.Name = "chkSistInteConj"
        Me.chkSistInteConj.Size = New System.Drawing.Size(192, 19)
        Me.chkSistInteConj.TabIndex = 679
        Me.chkSistInteConj.Text = "Pertence ao Sistema Interligado"
        '
        'chkSistSsubtConj
        '
        Me.chkSistSsubtConj.AutoSize = True
        Me.chkSistSsubtConj.Enabled = False
        Me.chkSistSsubtConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistSsubtConj.Location = New System.Drawing.Point(789, 421)
        Me.chkSistSsubtConj.Name = "chkSistSsubtConj"
        Me.chkSistSsubtConj.Size = New System.Drawing.Size(143, 19)
        Me.chkSistSsubtConj.TabIndex = 680
        Me.chkSistSsubtConj.Text = "Conjunto Subterrâneo"
        '
        'lblNomConj
        '
        Me.lblNomConj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblNomConj.AutoSize = True
        Me.lblNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomConj.Location = New System.Drawing.Point(351, 423)
        Me.lblNomConj.Name = "lblNomConj"
        Me.lblNomConj.Size = New System.Drawing.Size(113, 15)
        Me.lblNomConj.TabIndex = 678
        Me.lblNomConj.Text = "Nome do Conjunto:"
        Me.lblNomConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdConj
        '
        Me.lblCodIdConj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdConj.AutoSize = True
        Me.lblCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdConj.Location = New System.Drawing.Point(75, 423)
        Me.lblCodIdConj.Name = "lblCodIdConj"
        Me.lblCodIdConj.Size = New System.Drawing.Size(119, 15)
        Me.lblCodIdConj.TabIndex = 677
        Me.lblCodIdConj.Text = "Código do Conjunto:"
        Me.lblCodIdConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomConj
        '
        Me.txtNomConj.AccessibleDescription = "Nome do Conjunto"
        Me.txtNomConj.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomConj.Enabled = False
        Me.txtNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomConj.Location = New System.Drawing.Point(470, 419)
        Me.txtNomConj.MaxLength = 255
        Me.txtNomConj.Name = "txtNomConj"
        Me.txtNomConj.Size = New System.Drawing.Size(119, 23)
        Me.txtNomConj.TabIndex = 676
        '
        'btLocalizaConjunto
        '
        Me.btLocalizaConjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaConjunto.Image = My.Resources.Resources.search1
        Me.btLocalizaConjunto.Location = New System.Drawing.Point(273, 419)
        Me.btLocalizaConjunto.Name = "btLocalizaConjunto"
        Me.btLocalizaConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaConjunto.TabIndex = 38
        Me.btLocalizaConjunto.UseVisualStyleBackColor = True
        '
        'txtCodIdConj
        '
        Me.txtCodIdConj.AccessibleDescription = "Código do Conjunto"
        Me.txtCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdConj.Location = New System.Drawing.Point(200, 419)
        Me.txtCodIdConj.MaxLength = 2
        Me.txtCodIdConj.Name = "txtCodIdConj"
        Me.txtCodIdConj.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdConj.TabIndex = 37
        '
        'txtIdSub
        '
        Me.txtIdSub.Enabled = False
        Me.txtIdSub.Location = New System.Drawing.Point(958, 390)
        Me.txtIdSub.Name = "txtIdSub"
        Me.txtIdSub.ReadOnly = True
        Me.txtIdSub.Size = New System.Drawing.Size(50, 23)
        Me.txtIdSub.TabIndex = 672
        Me.txtIdSub.TabStop = False
        Me.txtIdSub.Visible = False
        '
        'txtIdUntrs
        '
        Me.txtIdUntrs.Enabled = False
        Me.txtIdUntrs.Location = New System.Drawing.Point(1014, 390)
        Me.txtIdUntrs.Name = "txtIdUntrs"
        Me.txtIdUntrs.ReadOnly = True
        Me.txtIdUntrs.Size = New System.Drawing.Size(50, 23)
        Me.txtIdUntrs.TabIndex = 671
        Me.txtIdUntrs.TabStop = False
        Me.txtIdUntrs.Visible = False
        '
        'btLimparSubestacao
        '
        Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
        Me.btLimparSubestacao.Location = New System.Drawing.Point(296, 390)
        Me.btLimparSubestacao.Name = "btLimparSubestacao"
        Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubestacao.TabIndex = 33
        Me.btLimparSubestacao.UseVisualStyleBackColor = True
        '
        'lblNomSub
        '
        Me.lblNomSub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblNomSub.AutoSize = True
        Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomSub.Location = New System.Drawing.Point(342, 394)
        Me.lblNomSub.Name = "lblNomSub"
        Me.lblNomSub.Size = New System.Drawing.Size(122, 15)
        Me.lblNomSub.TabIndex = 670
        Me.lblNomSub.Text = "Nome da Subestação:"
        Me.lblNomSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdSub
        '
        Me.lblCodIdSub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdSub.AutoSize = True
        Me.lblCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdSub.Location = New System.Drawing.Point(82, 394)
        Me.lblCodIdSub.Name = "lblCodIdSub"
        Me.lblCodIdSub.Size = New System.Drawing.Size(112, 15)
        Me.lblCodIdSub.TabIndex = 669
        Me.lblCodIdSub.Text = "Código Subestação:"
        Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomSub
        '
        Me.txtNomSub.AccessibleDescription = "Nome Subestação"
        Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomSub.Enabled = False
        Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomSub.Location = New System.Drawing.Point(470, 390)
        Me.txtNomSub.MaxLength = 255
        Me.txtNomSub.Name = "txtNomSub"
        Me.txtNomSub.Size = New System.Drawing.Size(180, 23)
        Me.txtNomSub.TabIndex = 668
        '
        'btLocalizaSubestacao
        '
        Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSubestacao.Location = New System.Drawing.Point(273, 390)
        Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
        Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubestacao.TabIndex = 32
        Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdSub
        '
        Me.txtCodIdSub.AccessibleDescription = "Código Subestação"
        Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSub.Location = New System.Drawing.Point(200, 390)
        Me.txtCodIdSub.MaxLength = 20
        Me.txtCodIdSub.Name = "txtCodIdSub"
        Me.txtCodIdSub.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdSub.TabIndex = 31
        '
        'btLimparTransfSubestacao
        '
        Me.btLimparTransfSubestacao.Image = CType(resources.GetObject("btLimparTransfSubestacao.Image"), System.Drawing.Image)
        Me.btLimparTransfSubestacao.Location = New System.Drawing.Point(909, 390)
        Me.btLimparTransfSubestacao.Name = "btLimparTransfSubestacao"
        Me.btLimparTransfSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTransfSubestacao.TabIndex = 36
        Me.btLimparTransfSubestacao.UseVisualStyleBackColor = True
        '
        'lblCodIdUntrs
        '
        Me.lblCodIdUntrs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdUntrs.AutoSize = True
        Me.lblCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdUntrs.Location = New System.Drawing.Point(656, 394)
        Me.lblCodIdUntrs.Name = "lblCodIdUntrs"
        Me.lblCodIdUntrs.Size = New System.Drawing.Size(151, 15)
        Me.lblCodIdUntrs.TabIndex = 664
        Me.lblCodIdUntrs.Text = "Código Transf. Subestação:"
        Me.lblCodIdUntrs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizaTransfSubestacao
        '
        Me.btLocalizaTransfSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTransfSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaTransfSubestacao.Location = New System.Drawing.Point(886, 390)
        Me.btLocalizaTransfSubestacao.Name = "btLocalizaTransfSubestacao"
        Me.btLocalizaTransfSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTransfSubestacao.TabIndex = 35
        Me.btLocalizaTransfSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdUntrs
        '
        Me.txtCodIdUntrs.AccessibleDescription = "Código Transf. Subestação"
        Me.txtCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdUntrs.Location = New System.Drawing.Point(813, 390)
        Me.txtCodIdUntrs.MaxLength = 5
        Me.txtCodIdUntrs.Name = "txtCodIdUntrs"
        Me.txtCodIdUntrs.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdUntrs.TabIndex = 34
        '
        'lblDat_con
        '
        Me.lblDat_con.AutoSize = True
        Me.lblDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDat_con.Location = New System.Drawing.Point(748, 517)
        Me.lblDat_con.Name = "lblDat_con"
        Me.lblDat_con.Size = New System.Drawing.Size(83, 15)
        Me.lblDat_con.TabIndex = 660
        Me.lblDat_con.Text = "Data Conexão:"
        '
        'dtpDat_con
        '
        Me.dtpDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDat_con.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDat_con.Location = New System.Drawing.Point(836, 513)
        Me.dtpDat_con.Name = "dtpDat_con"
        Me.dtpDat_con.Size = New System.Drawing.Size(96, 23)
        Me.dtpDat_con.TabIndex = 48
        '
        'txtPer_tot
        '
        Me.txtPer_tot.AccessibleDescription = "Percentual Perda Total (%)"
        Me.txtPer_tot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPer_tot.Location = New System.Drawing.Point(566, 513)
        Me.txtPer_tot.MaxLength = 6
        Me.txtPer_tot.Name = "txtPer_tot"
        Me.txtPer_tot.Size = New System.Drawing.Size(70, 23)
        Me.txtPer_tot.TabIndex = 47
        Me.txtPer_tot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPer_tot
        '
        Me.lblPer_tot.AutoSize = True
        Me.lblPer_tot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPer_tot.Location = New System.Drawing.Point(409, 517)
        Me.lblPer_tot.Name = "lblPer_tot"
        Me.lblPer_tot.Size = New System.Drawing.Size(150, 15)
        Me.lblPer_tot.TabIndex = 658
        Me.lblPer_tot.Text = "Percentual Perda Total (%):"
        '
        'txtPer_fer
        '
        Me.txtPer_fer.AccessibleDescription = "Percentual Perda no Ferro (%)"
        Me.txtPer_fer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPer_fer.Location = New System.Drawing.Point(200, 513)
        Me.txtPer_fer.MaxLength = 6
        Me.txtPer_fer.Name = "txtPer_fer"
        Me.txtPer_fer.Size = New System.Drawing.Size(70, 23)
        Me.txtPer_fer.TabIndex = 46
        Me.txtPer_fer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPer_fer
        '
        Me.lblPer_fer.AutoSize = True
        Me.lblPer_fer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPer_fer.Location = New System.Drawing.Point(27, 517)
        Me.lblPer_fer.Name = "lblPer_fer"
        Me.lblPer_fer.Size = New System.Drawing.Size(167, 15)
        Me.lblPer_fer.TabIndex = 657
        Me.lblPer_fer.Text = "Percentual Perda no Ferro (%):"
        '
        'txtPot_nom
        '
        Me.txtPot_nom.AccessibleDescription = "Potência Nominal (MVA)"
        Me.txtPot_nom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPot_nom.Location = New System.Drawing.Point(837, 484)
        Me.txtPot_nom.MaxLength = 14
        Me.txtPot_nom.Name = "txtPot_nom"
        Me.txtPot_nom.Size = New System.Drawing.Size(96, 23)
        Me.txtPot_nom.TabIndex = 45
        Me.txtPot_nom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPot_nom
        '
        Me.lblPot_nom.AutoSize = True
        Me.lblPot_nom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPot_nom.Location = New System.Drawing.Point(689, 488)
        Me.lblPot_nom.Name = "lblPot_nom"
        Me.lblPot_nom.Size = New System.Drawing.Size(142, 15)
        Me.lblPot_nom.TabIndex = 654
        Me.lblPot_nom.Text = "Potência Nominal (MVA):"
        '
        'txtIdTpostotran
        '
        Me.txtIdTpostotran.Enabled = False
        Me.txtIdTpostotran.Location = New System.Drawing.Point(958, 361)
        Me.txtIdTpostotran.Name = "txtIdTpostotran"
        Me.txtIdTpostotran.ReadOnly = True
        Me.txtIdTpostotran.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTpostotran.TabIndex = 652
        Me.txtIdTpostotran.TabStop = False
        Me.txtIdTpostotran.Visible = False
        '
        'btLimparPostoTransformacao
        '
        Me.btLimparPostoTransformacao.Image = CType(resources.GetObject("btLimparPostoTransformacao.Image"), System.Drawing.Image)
        Me.btLimparPostoTransformacao.Location = New System.Drawing.Point(296, 361)
        Me.btLimparPostoTransformacao.Name = "btLimparPostoTransformacao"
        Me.btLimparPostoTransformacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPostoTransformacao.TabIndex = 30
        Me.btLimparPostoTransformacao.UseVisualStyleBackColor = True
        '
        'lblDescrTpostotran
        '
        Me.lblDescrTpostotran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpostotran.AutoSize = True
        Me.lblDescrTpostotran.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpostotran.Location = New System.Drawing.Point(331, 365)
        Me.lblDescrTpostotran.Name = "lblDescrTpostotran"
        Me.lblDescrTpostotran.Size = New System.Drawing.Size(133, 15)
        Me.lblDescrTpostotran.TabIndex = 651
        Me.lblDescrTpostotran.Text = "Descrição Posto Transf.:"
        Me.lblDescrTpostotran.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTpostotran
        '
        Me.lblCodIdTpostotran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpostotran.AutoSize = True
        Me.lblCodIdTpostotran.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpostotran.Location = New System.Drawing.Point(29, 365)
        Me.lblCodIdTpostotran.Name = "lblCodIdTpostotran"
        Me.lblCodIdTpostotran.Size = New System.Drawing.Size(165, 15)
        Me.lblCodIdTpostotran.TabIndex = 650
        Me.lblCodIdTpostotran.Text = "Código Posto Transformação:"
        Me.lblCodIdTpostotran.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTpostotran
        '
        Me.txtDescrTpostotran.AccessibleDescription = "Área Localização"
        Me.txtDescrTpostotran.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpostotran.Enabled = False
        Me.txtDescrTpostotran.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpostotran.Location = New System.Drawing.Point(470, 361)
        Me.txtDescrTpostotran.MaxLength = 255
        Me.txtDescrTpostotran.Name = "txtDescrTpostotran"
        Me.txtDescrTpostotran.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTpostotran.TabIndex = 649
        '
        'btLocalizaPostoTransformacao
        '
        Me.btLocalizaPostoTransformacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPostoTransformacao.Image = My.Resources.Resources.search1
        Me.btLocalizaPostoTransformacao.Location = New System.Drawing.Point(273, 361)
        Me.btLocalizaPostoTransformacao.Name = "btLocalizaPostoTransformacao"
        Me.btLocalizaPostoTransformacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPostoTransformacao.TabIndex = 29
        Me.btLocalizaPostoTransformacao.UseVisualStyleBackColor = True
        '
        'txtCodIdTpostotran
        '
        Me.txtCodIdTpostotran.AccessibleDescription = "Código Posto Transformação"
        Me.txtCodIdTpostotran.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpostotran.Location = New System.Drawing.Point(200, 361)
        Me.txtCodIdTpostotran.MaxLength = 2
        Me.txtCodIdTpostotran.Name = "txtCodIdTpostotran"
        Me.txtCodIdTpostotran.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTpostotran.TabIndex = 28
        '
        'txtIdTconfig
        '
        Me.txtIdTconfig.Enabled = False
        Me.txtIdTconfig.Location = New System.Drawing.Point(958, 332)
        Me.txtIdTconfig.Name = "txtIdTconfig"
        Me.txtIdTconfig.ReadOnly = True
        Me.txtIdTconfig.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTconfig.TabIndex = 645
        Me.txtIdTconfig.TabStop = False
        Me.txtIdTconfig.Visible = False
        '
        'btLimparConfiguracaoCircuito
        '
        Me.btLimparConfiguracaoCircuito.Image = CType(resources.GetObject("btLimparConfiguracaoCircuito.Image"), System.Drawing.Image)
        Me.btLimparConfiguracaoCircuito.Location = New System.Drawing.Point(296, 332)
        Me.btLimparConfiguracaoCircuito.Name = "btLimparConfiguracaoCircuito"
        Me.btLimparConfiguracaoCircuito.Size = New System.Drawing.Size(23, 23)
        Me.btLimparConfiguracaoCircuito.TabIndex = 27
        Me.btLimparConfiguracaoCircuito.UseVisualStyleBackColor = True
        '
        'lblDescrTconfig
        '
        Me.lblDescrTconfig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTconfig.AutoSize = True
        Me.lblDescrTconfig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTconfig.Location = New System.Drawing.Point(334, 336)
        Me.lblDescrTconfig.Name = "lblDescrTconfig"
        Me.lblDescrTconfig.Size = New System.Drawing.Size(130, 15)
        Me.lblDescrTconfig.TabIndex = 644
        Me.lblDescrTconfig.Text = "Descrição Config. Circ.:"
        Me.lblDescrTconfig.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTconfig
        '
        Me.lblCodIdTconfig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTconfig.AutoSize = True
        Me.lblCodIdTconfig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTconfig.Location = New System.Drawing.Point(25, 336)
        Me.lblCodIdTconfig.Name = "lblCodIdTconfig"
        Me.lblCodIdTconfig.Size = New System.Drawing.Size(169, 15)
        Me.lblCodIdTconfig.TabIndex = 643
        Me.lblCodIdTconfig.Text = "Código Configuração Circuito:"
        Me.lblCodIdTconfig.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTconfig
        '
        Me.txtDescrTconfig.AccessibleDescription = "Área Localização"
        Me.txtDescrTconfig.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTconfig.Enabled = False
        Me.txtDescrTconfig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTconfig.Location = New System.Drawing.Point(470, 332)
        Me.txtDescrTconfig.MaxLength = 255
        Me.txtDescrTconfig.Name = "txtDescrTconfig"
        Me.txtDescrTconfig.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTconfig.TabIndex = 642
        '
        'btLocalizaConfiguracaoCircuito
        '
        Me.btLocalizaConfiguracaoCircuito.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaConfiguracaoCircuito.Image = My.Resources.Resources.search1
        Me.btLocalizaConfiguracaoCircuito.Location = New System.Drawing.Point(273, 332)
        Me.btLocalizaConfiguracaoCircuito.Name = "btLocalizaConfiguracaoCircuito"
        Me.btLocalizaConfiguracaoCircuito.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaConfiguracaoCircuito.TabIndex = 26
        Me.btLocalizaConfiguracaoCircuito.UseVisualStyleBackColor = True
        '
        'txtCodIdTconfig
        '
        Me.txtCodIdTconfig.AccessibleDescription = "Código Configuração Circuito"
        Me.txtCodIdTconfig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTconfig.Location = New System.Drawing.Point(200, 332)
        Me.txtCodIdTconfig.MaxLength = 2
        Me.txtCodIdTconfig.Name = "txtCodIdTconfig"
        Me.txtCodIdTconfig.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTconfig.TabIndex = 25
        '
        'txtIdTare
        '
        Me.txtIdTare.Enabled = False
        Me.txtIdTare.Location = New System.Drawing.Point(958, 303)
        Me.txtIdTare.Name = "txtIdTare"
        Me.txtIdTare.ReadOnly = True
        Me.txtIdTare.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTare.TabIndex = 638
        Me.txtIdTare.TabStop = False
        Me.txtIdTare.Visible = False
        '
        'btLimparAreaLocalizacao
        '
        Me.btLimparAreaLocalizacao.Image = CType(resources.GetObject("btLimparAreaLocalizacao.Image"), System.Drawing.Image)
        Me.btLimparAreaLocalizacao.Location = New System.Drawing.Point(296, 303)
        Me.btLimparAreaLocalizacao.Name = "btLimparAreaLocalizacao"
        Me.btLimparAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparAreaLocalizacao.TabIndex = 24
        Me.btLimparAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'lblDescrTare
        '
        Me.lblDescrTare.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTare.AutoSize = True
        Me.lblDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTare.Location = New System.Drawing.Point(366, 307)
        Me.lblDescrTare.Name = "lblDescrTare"
        Me.lblDescrTare.Size = New System.Drawing.Size(98, 15)
        Me.lblDescrTare.TabIndex = 637
        Me.lblDescrTare.Text = "Área Localização:"
        Me.lblDescrTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTare
        '
        Me.lblCodIdTare.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTare.AutoSize = True
        Me.lblCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTare.Location = New System.Drawing.Point(38, 307)
        Me.lblCodIdTare.Name = "lblCodIdTare"
        Me.lblCodIdTare.Size = New System.Drawing.Size(156, 15)
        Me.lblCodIdTare.TabIndex = 636
        Me.lblCodIdTare.Text = "Código Área de Localização:"
        Me.lblCodIdTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTare
        '
        Me.txtDescrTare.AccessibleDescription = "Área Localização"
        Me.txtDescrTare.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTare.Enabled = False
        Me.txtDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTare.Location = New System.Drawing.Point(470, 303)
        Me.txtDescrTare.MaxLength = 255
        Me.txtDescrTare.Name = "txtDescrTare"
        Me.txtDescrTare.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTare.TabIndex = 635
        '
        'btLocalizaAreaLocalizacao
        '
        Me.btLocalizaAreaLocalizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaAreaLocalizacao.Image = My.Resources.Resources.search1
        Me.btLocalizaAreaLocalizacao.Location = New System.Drawing.Point(273, 303)
        Me.btLocalizaAreaLocalizacao.Name = "btLocalizaAreaLocalizacao"
        Me.btLocalizaAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaAreaLocalizacao.TabIndex = 23
        Me.btLocalizaAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'txtCodIdTare
        '
        Me.txtCodIdTare.AccessibleDescription = "Código Área de Localização"
        Me.txtCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTare.Location = New System.Drawing.Point(200, 303)
        Me.txtCodIdTare.MaxLength = 2
        Me.txtCodIdTare.Name = "txtCodIdTare"
        Me.txtCodIdTare.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTare.TabIndex = 22
        '
        'txtTap
        '
        Me.txtTap.AccessibleDescription = "Valor Ajuste Tensão Secundária (p.u.)"
        Me.txtTap.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTap.Location = New System.Drawing.Point(566, 484)
        Me.txtTap.MaxLength = 14
        Me.txtTap.Name = "txtTap"
        Me.txtTap.Size = New System.Drawing.Size(70, 23)
        Me.txtTap.TabIndex = 44
        Me.txtTap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTap
        '
        Me.lblTap.AutoSize = True
        Me.lblTap.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTap.Location = New System.Drawing.Point(353, 488)
        Me.lblTap.Name = "lblTap"
        Me.lblTap.Size = New System.Drawing.Size(206, 15)
        Me.lblTap.TabIndex = 631
        Me.lblTap.Text = "Valor Ajuste Tensão Secundária (p.u.):"
        '
        'txtIdTcor
        '
        Me.txtIdTcor.Enabled = False
        Me.txtIdTcor.Location = New System.Drawing.Point(958, 274)
        Me.txtIdTcor.Name = "txtIdTcor"
        Me.txtIdTcor.ReadOnly = True
        Me.txtIdTcor.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTcor.TabIndex = 629
        Me.txtIdTcor.TabStop = False
        Me.txtIdTcor.Visible = False
        '
        'btLimparCorrenteNominal
        '
        Me.btLimparCorrenteNominal.Image = CType(resources.GetObject("btLimparCorrenteNominal.Image"), System.Drawing.Image)
        Me.btLimparCorrenteNominal.Location = New System.Drawing.Point(296, 274)
        Me.btLimparCorrenteNominal.Name = "btLimparCorrenteNominal"
        Me.btLimparCorrenteNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLimparCorrenteNominal.TabIndex = 21
        Me.btLimparCorrenteNominal.UseVisualStyleBackColor = True
        '
        'lblDescrTcor
        '
        Me.lblDescrTcor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTcor.AutoSize = True
        Me.lblDescrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTcor.Location = New System.Drawing.Point(601, 278)
        Me.lblDescrTcor.Name = "lblDescrTcor"
        Me.lblDescrTcor.Size = New System.Drawing.Size(87, 15)
        Me.lblDescrTcor.TabIndex = 628
        Me.lblDescrTcor.Text = "Desc. Corrente:"
        Me.lblDescrTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTcor
        '
        Me.txtDescrTcor.AccessibleDescription = "Descrição Potência Aparente"
        Me.txtDescrTcor.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTcor.Enabled = False
        Me.txtDescrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTcor.Location = New System.Drawing.Point(694, 274)
        Me.txtDescrTcor.MaxLength = 255
        Me.txtDescrTcor.Name = "txtDescrTcor"
        Me.txtDescrTcor.Size = New System.Drawing.Size(238, 23)
        Me.txtDescrTcor.TabIndex = 625
        '
        'lblCorrTcor
        '
        Me.lblCorrTcor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCorrTcor.AutoSize = True
        Me.lblCorrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrTcor.Location = New System.Drawing.Point(389, 278)
        Me.lblCorrTcor.Name = "lblCorrTcor"
        Me.lblCorrTcor.Size = New System.Drawing.Size(75, 15)
        Me.lblCorrTcor.TabIndex = 627
        Me.lblCorrTcor.Text = "Corrente (A):"
        Me.lblCorrTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCorrTcor
        '
        Me.txtCorrTcor.AccessibleDescription = "Potência Aparente (kVA)"
        Me.txtCorrTcor.BackColor = System.Drawing.SystemColors.Control
        Me.txtCorrTcor.Enabled = False
        Me.txtCorrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorrTcor.Location = New System.Drawing.Point(470, 274)
        Me.txtCorrTcor.MaxLength = 255
        Me.txtCorrTcor.Name = "txtCorrTcor"
        Me.txtCorrTcor.Size = New System.Drawing.Size(120, 23)
        Me.txtCorrTcor.TabIndex = 624
        '
        'btLocalizaCorrenteNominal
        '
        Me.btLocalizaCorrenteNominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaCorrenteNominal.Image = My.Resources.Resources.search1
        Me.btLocalizaCorrenteNominal.Location = New System.Drawing.Point(273, 274)
        Me.btLocalizaCorrenteNominal.Name = "btLocalizaCorrenteNominal"
        Me.btLocalizaCorrenteNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaCorrenteNominal.TabIndex = 20
        Me.btLocalizaCorrenteNominal.UseVisualStyleBackColor = True
        '
        'txtCodIdTcor
        '
        Me.txtCodIdTcor.AccessibleDescription = "Código Capacidade Chave (A)"
        Me.txtCodIdTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTcor.Location = New System.Drawing.Point(200, 274)
        Me.txtCodIdTcor.MaxLength = 3
        Me.txtCodIdTcor.Name = "txtCodIdTcor"
        Me.txtCodIdTcor.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTcor.TabIndex = 19
        '
        'lblCodIdTcor
        '
        Me.lblCodIdTcor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTcor.AutoSize = True
        Me.lblCodIdTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTcor.Location = New System.Drawing.Point(26, 278)
        Me.lblCodIdTcor.Name = "lblCodIdTcor"
        Me.lblCodIdTcor.Size = New System.Drawing.Size(169, 15)
        Me.lblCodIdTcor.TabIndex = 626
        Me.lblCodIdTcor.Text = "Código Capacidade Chave (A):"
        Me.lblCodIdTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtIdTcapelfu
        '
        Me.txtIdTcapelfu.Enabled = False
        Me.txtIdTcapelfu.Location = New System.Drawing.Point(958, 245)
        Me.txtIdTcapelfu.Name = "txtIdTcapelfu"
        Me.txtIdTcapelfu.ReadOnly = True
        Me.txtIdTcapelfu.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTcapelfu.TabIndex = 620
        Me.txtIdTcapelfu.TabStop = False
        Me.txtIdTcapelfu.Visible = False
        '
        'btLimparEloFusivel
        '
        Me.btLimparEloFusivel.Image = CType(resources.GetObject("btLimparEloFusivel.Image"), System.Drawing.Image)
        Me.btLimparEloFusivel.Location = New System.Drawing.Point(296, 245)
        Me.btLimparEloFusivel.Name = "btLimparEloFusivel"
        Me.btLimparEloFusivel.Size = New System.Drawing.Size(23, 23)
        Me.btLimparEloFusivel.TabIndex = 18
        Me.btLimparEloFusivel.UseVisualStyleBackColor = True
        '
        'lblDescrTcapelfu
        '
        Me.lblDescrTcapelfu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTcapelfu.AutoSize = True
        Me.lblDescrTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTcapelfu.Location = New System.Drawing.Point(345, 249)
        Me.lblDescrTcapelfu.Name = "lblDescrTcapelfu"
        Me.lblDescrTcapelfu.Size = New System.Drawing.Size(119, 15)
        Me.lblDescrTcapelfu.TabIndex = 619
        Me.lblDescrTcapelfu.Text = "Descrição Elo Fusível:"
        Me.lblDescrTcapelfu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTcapelfu
        '
        Me.lblCodIdTcapelfu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTcapelfu.AutoSize = True
        Me.lblCodIdTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTcapelfu.Location = New System.Drawing.Point(87, 249)
        Me.lblCodIdTcapelfu.Name = "lblCodIdTcapelfu"
        Me.lblCodIdTcapelfu.Size = New System.Drawing.Size(107, 15)
        Me.lblCodIdTcapelfu.TabIndex = 618
        Me.lblCodIdTcapelfu.Text = "Código Elo Fusível:"
        Me.lblCodIdTcapelfu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTcapelfu
        '
        Me.txtDescrTcapelfu.AccessibleDescription = "Descrição Elo Fusível"
        Me.txtDescrTcapelfu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTcapelfu.Enabled = False
        Me.txtDescrTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTcapelfu.Location = New System.Drawing.Point(470, 245)
        Me.txtDescrTcapelfu.MaxLength = 255
        Me.txtDescrTcapelfu.Name = "txtDescrTcapelfu"
        Me.txtDescrTcapelfu.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTcapelfu.TabIndex = 617
        '
        'btLocalizaEloFusivel
        '
        Me.btLocalizaEloFusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaEloFusivel.Image = My.Resources.Resources.search1
        Me.btLocalizaEloFusivel.Location = New System.Drawing.Point(273, 245)
        Me.btLocalizaEloFusivel.Name = "btLocalizaEloFusivel"
        Me.btLocalizaEloFusivel.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaEloFusivel.TabIndex = 17
        Me.btLocalizaEloFusivel.UseVisualStyleBackColor = True
        '
        'txtCodIdTcapelfu
        '
        Me.txtCodIdTcapelfu.AccessibleDescription = "Código Elo Fusível"
        Me.txtCodIdTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTcapelfu.Location = New System.Drawing.Point(200, 245)
        Me.txtCodIdTcapelfu.MaxLength = 5
        Me.txtCodIdTcapelfu.Name = "txtCodIdTcapelfu"
        Me.txtCodIdTcapelfu.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTcapelfu.TabIndex = 16
        '
        'txtTen_lin_sec
        '
        Me.txtTen_lin_sec.AccessibleDescription = "Tensão Linha Secundário (kV)"
        Me.txtTen_lin_sec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTen_lin_sec.Location = New System.Drawing.Point(200, 484)
        Me.txtTen_lin_sec.MaxLength = 14
        Me.txtTen_lin_sec.Name = "txtTen_lin_sec"
        Me.txtTen_lin_sec.Size = New System.Drawing.Size(70, 23)
        Me.txtTen_lin_sec.TabIndex = 43
        Me.txtTen_lin_sec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTen_lin_sec
        '
        Me.lblTen_lin_sec.AutoSize = True
        Me.lblTen_lin_sec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTen_lin_sec.Location = New System.Drawing.Point(28, 488)
        Me.lblTen_lin_sec.Name = "lblTen_lin_sec"
        Me.lblTen_lin_sec.Size = New System.Drawing.Size(166, 15)
        Me.lblTen_lin_sec.TabIndex = 613
        Me.lblTen_lin_sec.Text = "Tensão Linha Secundário (kV):"
        '
        'lblAtrb_per
        '
        Me.lblAtrb_per.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblAtrb_per.AutoSize = True
        Me.lblAtrb_per.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtrb_per.Location = New System.Drawing.Point(287, 546)
        Me.lblAtrb_per.Name = "lblAtrb_per"
        Me.lblAtrb_per.Size = New System.Drawing.Size(298, 15)
        Me.lblAtrb_per.TabIndex = 595
        Me.lblAtrb_per.Text = "Perda Equipamento (1=Distribuidora \ 2=Consumidor):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblAtrb_per.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAtrb_per
        '
        Me.txtAtrb_per.AccessibleDescription = "Perda Equipamento"
        Me.txtAtrb_per.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtrb_per.Location = New System.Drawing.Point(591, 542)
        Me.txtAtrb_per.MaxLength = 1
        Me.txtAtrb_per.Name = "txtAtrb_per"
        Me.txtAtrb_per.Size = New System.Drawing.Size(45, 23)
        Me.txtAtrb_per.TabIndex = 50
        Me.txtAtrb_per.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIdTpos
        '
        Me.txtIdTpos.Enabled = False
        Me.txtIdTpos.Location = New System.Drawing.Point(958, 216)
        Me.txtIdTpos.Name = "txtIdTpos"
        Me.txtIdTpos.ReadOnly = True
        Me.txtIdTpos.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTpos.TabIndex = 593
        Me.txtIdTpos.TabStop = False
        Me.txtIdTpos.Visible = False
        '
        'btLimparPosse
        '
        Me.btLimparPosse.Image = CType(resources.GetObject("btLimparPosse.Image"), System.Drawing.Image)
        Me.btLimparPosse.Location = New System.Drawing.Point(296, 216)
        Me.btLimparPosse.Name = "btLimparPosse"
        Me.btLimparPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPosse.TabIndex = 15
        Me.btLimparPosse.UseVisualStyleBackColor = True
        '
        'lblDescrTpos
        '
        Me.lblDescrTpos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpos.AutoSize = True
        Me.lblDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpos.Location = New System.Drawing.Point(370, 220)
        Me.lblDescrTpos.Name = "lblDescrTpos"
        Me.lblDescrTpos.Size = New System.Drawing.Size(94, 15)
        Me.lblDescrTpos.TabIndex = 592
        Me.lblDescrTpos.Text = "Descrição Posse:"
        Me.lblDescrTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTpos
        '
        Me.lblCodIdTpos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpos.AutoSize = True
        Me.lblCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpos.Location = New System.Drawing.Point(37, 220)
        Me.lblCodIdTpos.Name = "lblCodIdTpos"
        Me.lblCodIdTpos.Size = New System.Drawing.Size(157, 15)
        Me.lblCodIdTpos.TabIndex = 591
        Me.lblCodIdTpos.Text = "Código Propriedade (posse):"
        Me.lblCodIdTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTpos
        '
        Me.txtDescrTpos.AccessibleDescription = "Descrição Poss"
        Me.txtDescrTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpos.Enabled = False
        Me.txtDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpos.Location = New System.Drawing.Point(470, 216)
        Me.txtDescrTpos.MaxLength = 255
        Me.txtDescrTpos.Name = "txtDescrTpos"
        Me.txtDescrTpos.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTpos.TabIndex = 590
        '
        'btLocalizaPosse
        '
        Me.btLocalizaPosse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPosse.Image = My.Resources.Resources.search1
        Me.btLocalizaPosse.Location = New System.Drawing.Point(273, 216)
        Me.btLocalizaPosse.Name = "btLocalizaPosse"
        Me.btLocalizaPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPosse.TabIndex = 14
        Me.btLocalizaPosse.UseVisualStyleBackColor = True
        '
        'txtCodIdTpos
        '
        Me.txtCodIdTpos.AccessibleDescription = "Código Propriedade (posse)"
        Me.txtCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpos.Location = New System.Drawing.Point(200, 216)
        Me.txtCodIdTpos.MaxLength = 2
        Me.txtCodIdTpos.Name = "txtCodIdTpos"
        Me.txtCodIdTpos.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTpos.TabIndex = 13
        '
        'txtIdTuni
        '
        Me.txtIdTuni.Enabled = False
        Me.txtIdTuni.Location = New System.Drawing.Point(958, 187)
        Me.txtIdTuni.Name = "txtIdTuni"
        Me.txtIdTuni.ReadOnly = True
        Me.txtIdTuni.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTuni.TabIndex = 585
        Me.txtIdTuni.TabStop = False
        Me.txtIdTuni.Visible = False
        '
        'txtIdTsitati
        '
        Me.txtIdTsitati.Enabled = False
        Me.txtIdTsitati.Location = New System.Drawing.Point(958, 158)
        Me.txtIdTsitati.Name = "txtIdTsitati"
        Me.txtIdTsitati.ReadOnly = True
        Me.txtIdTsitati.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitati.TabIndex = 586
        Me.txtIdTsitati.TabStop = False
        Me.txtIdTsitati.Visible = False
        '
        'btLimparTipoUnidade
        '
        Me.btLimparTipoUnidade.Image = CType(resources.GetObject("btLimparTipoUnidade.Image"), System.Drawing.Image)
        Me.btLimparTipoUnidade.Location = New System.Drawing.Point(296, 187)
        Me.btLimparTipoUnidade.Name = "btLimparTipoUnidade"
        Me.btLimparTipoUnidade.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTipoUnidade.TabIndex = 12
        Me.btLimparTipoUnidade.UseVisualStyleBackColor = True
        '
        'lblDescrTuni
        '
        Me.lblDescrTuni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTuni.AutoSize = True
        Me.lblDescrTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTuni.Location = New System.Drawing.Point(627, 191)
        Me.lblDescrTuni.Name = "lblDescrTuni"
        Me.lblDescrTuni.Size = New System.Drawing.Size(61, 15)
        Me.lblDescrTuni.TabIndex = 583
        Me.lblDescrTuni.Text = "Descrição:"
        Me.lblDescrTuni.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTuni
        '
        Me.txtDescrTuni.AccessibleDescription = "Descrição"
        Me.txtDescrTuni.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTuni.Enabled = False
        Me.txtDescrTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTuni.Location = New System.Drawing.Point(693, 187)
        Me.txtDescrTuni.MaxLength = 255
        Me.txtDescrTuni.Name = "txtDescrTuni"
        Me.txtDescrTuni.Size = New System.Drawing.Size(239, 23)
        Me.txtDescrTuni.TabIndex = 582
        '
        'lblUnidadeTuni
        '
        Me.lblUnidadeTuni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblUnidadeTuni.AutoSize = True
        Me.lblUnidadeTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnidadeTuni.Location = New System.Drawing.Point(367, 191)
        Me.lblUnidadeTuni.Name = "lblUnidadeTuni"
        Me.lblUnidadeTuni.Size = New System.Drawing.Size(97, 15)
        Me.lblUnidadeTuni.TabIndex = 581
        Me.lblUnidadeTuni.Text = "Tipo da Unidade:"
        Me.lblUnidadeTuni.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTuni
        '
        Me.lblCodIdTuni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTuni.AutoSize = True
        Me.lblCodIdTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTuni.Location = New System.Drawing.Point(71, 191)
        Me.lblCodIdTuni.Name = "lblCodIdTuni"
        Me.lblCodIdTuni.Size = New System.Drawing.Size(123, 15)
        Me.lblCodIdTuni.TabIndex = 580
        Me.lblCodIdTuni.Text = "Código Tipo Unidade:"
        Me.lblCodIdTuni.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtUnidadeTuni
        '
        Me.txtUnidadeTuni.AccessibleDescription = "Tipo da Unidade"
        Me.txtUnidadeTuni.BackColor = System.Drawing.SystemColors.Control
        Me.txtUnidadeTuni.Enabled = False
        Me.txtUnidadeTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnidadeTuni.Location = New System.Drawing.Point(471, 187)
        Me.txtUnidadeTuni.MaxLength = 255
        Me.txtUnidadeTuni.Name = "txtUnidadeTuni"
        Me.txtUnidadeTuni.Size = New System.Drawing.Size(119, 23)
        Me.txtUnidadeTuni.TabIndex = 579
        '
        'btLocalizaTipoUnidade
        '
        Me.btLocalizaTipoUnidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTipoUnidade.Image = My.Resources.Resources.search1
        Me.btLocalizaTipoUnidade.Location = New System.Drawing.Point(273, 187)
        Me.btLocalizaTipoUnidade.Name = "btLocalizaTipoUnidade"
        Me.btLocalizaTipoUnidade.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTipoUnidade.TabIndex = 11
        Me.btLocalizaTipoUnidade.UseVisualStyleBackColor = True
        '
        'txtCodIdTuni
        '
        Me.txtCodIdTuni.AccessibleDescription = "Código Tipo Unidade"
        Me.txtCodIdTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTuni.Location = New System.Drawing.Point(200, 187)
        Me.txtCodIdTuni.MaxLength = 3
        Me.txtCodIdTuni.Name = "txtCodIdTuni"
        Me.txtCodIdTuni.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTuni.TabIndex = 10
        '
        'btLimparSituacaoAtivacao
        '
        Me.btLimparSituacaoAtivacao.Image = CType(resources.GetObject("btLimparSituacaoAtivacao.Image"), System.Drawing.Image)
        Me.btLimparSituacaoAtivacao.Location = New System.Drawing.Point(296, 158)
        Me.btLimparSituacaoAtivacao.Name = "btLimparSituacaoAtivacao"
        Me.btLimparSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoAtivacao.TabIndex = 9
        Me.btLimparSituacaoAtivacao.UseVisualStyleBackColor = True
        '
        'lblDescrTsitati
        '
        Me.lblDescrTsitati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitati.AutoSize = True
        Me.lblDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitati.Location = New System.Drawing.Point(360, 162)
        Me.lblDescrTsitati.Name = "lblDescrTsitati"
        Me.lblDescrTsitati.Size = New System.Drawing.Size(104, 15)
        Me.lblDescrTsitati.TabIndex = 578
        Me.lblDescrTsitati.Text = "Situação Ativação:"
        Me.lblDescrTsitati.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTsitati
        '
        Me.lblCodIdTsitati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitati.AutoSize = True
        Me.lblCodIdTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitati.Location = New System.Drawing.Point(48, 162)
        Me.lblCodIdTsitati.Name = "lblCodIdTsitati"
        Me.lblCodIdTsitati.Size = New System.Drawing.Size(146, 15)
        Me.lblCodIdTsitati.TabIndex = 577
        Me.lblCodIdTsitati.Text = "Código Situação Ativação:"
        Me.lblCodIdTsitati.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitati
        '
        Me.txtDescrTsitati.AccessibleDescription = "Situação Ativação"
        Me.txtDescrTsitati.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitati.Enabled = False
        Me.txtDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitati.Location = New System.Drawing.Point(470, 158)
        Me.txtDescrTsitati.MaxLength = 255
        Me.txtDescrTsitati.Name = "txtDescrTsitati"
        Me.txtDescrTsitati.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTsitati.TabIndex = 576
        '
        'btLocalizaSituacaoAtivacao
        '
        Me.btLocalizaSituacaoAtivacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoAtivacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoAtivacao.Location = New System.Drawing.Point(273, 158)
        Me.btLocalizaSituacaoAtivacao.Name = "btLocalizaSituacaoAtivacao"
        Me.btLocalizaSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoAtivacao.TabIndex = 8
        Me.btLocalizaSituacaoAtivacao.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitati
        '
        Me.txtCodIdTsitati.AccessibleDescription = "Código Situação Ativação"
        Me.txtCodIdTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitati.Location = New System.Drawing.Point(200, 158)
        Me.txtCodIdTsitati.MaxLength = 2
        Me.txtCodIdTsitati.Name = "txtCodIdTsitati"
        Me.txtCodIdTsitati.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitati.TabIndex = 7
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(16, 87)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(917, 65)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.txtIdTfascon_p)
        Me.TabPage1.Controls.Add(Me.lblFasesTfascon_p)
        Me.TabPage1.Controls.Add(Me.txtFasesTfascon_p)
        Me.TabPage1.Controls.Add(Me.lblQuantFiosTfascon_p)
        Me.TabPage1.Controls.Add(Me.txtQuantFiosTfascon_p)
        Me.TabPage1.Controls.Add(Me.btLimparFasesConexao_p)
        Me.TabPage1.Controls.Add(Me.lblCodIdTfascon_p)
        Me.TabPage1.Controls.Add(Me.btLocalizaFasesConexao_p)
        Me.TabPage1.Controls.Add(Me.txtCodIdTfascon_p)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(909, 37)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Fases Conexão Primária"
        '
        'txtIdTfascon_p
        '
        Me.txtIdTfascon_p.Enabled = False
        Me.txtIdTfascon_p.Location = New System.Drawing.Point(915, 7)
        Me.txtIdTfascon_p.Name = "txtIdTfascon_p"
        Me.txtIdTfascon_p.ReadOnly = True
        Me.txtIdTfascon_p.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon_p.TabIndex = 541
        Me.txtIdTfascon_p.TabStop = False
        Me.txtIdTfascon_p.Visible = False
        '
        'lblFasesTfascon_p
        '
        Me.lblFasesTfascon_p.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon_p.AutoSize = True
        Me.lblFasesTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon_p.Location = New System.Drawing.Point(591, 10)
        Me.lblFasesTfascon_p.Name = "lblFasesTfascon_p"
        Me.lblFasesTfascon_p.Size = New System.Drawing.Size(77, 15)
        Me.lblFasesTfascon_p.TabIndex = 540
        Me.lblFasesTfascon_p.Text = "Quant. Fases:"
        Me.lblFasesTfascon_p.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon_p
        '
        Me.txtFasesTfascon_p.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon_p.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon_p.Enabled = False
        Me.txtFasesTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon_p.Location = New System.Drawing.Point(674, 6)
        Me.txtFasesTfascon_p.MaxLength = 11
        Me.txtFasesTfascon_p.Name = "txtFasesTfascon_p"
        Me.txtFasesTfascon_p.Size = New System.Drawing.Size(229, 23)
        Me.txtFasesTfascon_p.TabIndex = 539
        '
        'lblQuantFiosTfascon_p
        '
        Me.lblQuantFiosTfascon_p.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblQuantFiosTfascon_p.AutoSize = True
        Me.lblQuantFiosTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantFiosTfascon_p.Location = New System.Drawing.Point(349, 10)
        Me.lblQuantFiosTfascon_p.Name = "lblQuantFiosTfascon_p"
        Me.lblQuantFiosTfascon_p.Size = New System.Drawing.Size(96, 15)
        Me.lblQuantFiosTfascon_p.TabIndex = 538
        Me.lblQuantFiosTfascon_p.Text = "Quantidade Fios:"
        Me.lblQuantFiosTfascon_p.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuantFiosTfascon_p
        '
        Me.txtQuantFiosTfascon_p.AccessibleDescription = "Quantidade Fios"
        Me.txtQuantFiosTfascon_p.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuantFiosTfascon_p.Enabled = False
        Me.txtQuantFiosTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantFiosTfascon_p.Location = New System.Drawing.Point(451, 6)
        Me.txtQuantFiosTfascon_p.MaxLength = 11
        Me.txtQuantFiosTfascon_p.Name = "txtQuantFiosTfascon_p"
        Me.txtQuantFiosTfascon_p.Size = New System.Drawing.Size(119, 23)
        Me.txtQuantFiosTfascon_p.TabIndex = 537
        '
        'btLimparFasesConexao_p
        '
        Me.btLimparFasesConexao_p.Image = CType(resources.GetObject("btLimparFasesConexao_p.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao_p.Location = New System.Drawing.Point(277, 6)
        Me.btLimparFasesConexao_p.Name = "btLimparFasesConexao_p"
        Me.btLimparFasesConexao_p.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao_p.TabIndex = 3
        Me.btLimparFasesConexao_p.UseVisualStyleBackColor = True
        '
        'lblCodIdTfascon_p
        '
        Me.lblCodIdTfascon_p.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon_p.AutoSize = True
        Me.lblCodIdTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon_p.Location = New System.Drawing.Point(46, 10)
        Me.lblCodIdTfascon_p.Name = "lblCodIdTfascon_p"
        Me.lblCodIdTfascon_p.Size = New System.Drawing.Size(129, 15)
        Me.lblCodIdTfascon_p.TabIndex = 528
        Me.lblCodIdTfascon_p.Text = "Código Fases Conexão:"
        Me.lblCodIdTfascon_p.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizaFasesConexao_p
        '
        Me.btLocalizaFasesConexao_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao_p.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao_p.Location = New System.Drawing.Point(254, 6)
        Me.btLocalizaFasesConexao_p.Name = "btLocalizaFasesConexao_p"
        Me.btLocalizaFasesConexao_p.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao_p.TabIndex = 2
        Me.btLocalizaFasesConexao_p.UseVisualStyleBackColor = True
        '
        'txtCodIdTfascon_p
        '
        Me.txtCodIdTfascon_p.AccessibleDescription = "Código Fases Conexão Primária"
        Me.txtCodIdTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon_p.Location = New System.Drawing.Point(180, 6)
        Me.txtCodIdTfascon_p.MaxLength = 4
        Me.txtCodIdTfascon_p.Name = "txtCodIdTfascon_p"
        Me.txtCodIdTfascon_p.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon_p.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.btLimparFasesConexao_s)
        Me.TabPage2.Controls.Add(Me.lblFasesTfascon_s)
        Me.TabPage2.Controls.Add(Me.txtFasesTfascon_s)
        Me.TabPage2.Controls.Add(Me.lblQuantFiosTfascon_s)
        Me.TabPage2.Controls.Add(Me.lblCodIdTfascon_s)
        Me.TabPage2.Controls.Add(Me.txtQuantFiosTfascon_s)
        Me.TabPage2.Controls.Add(Me.btLocalizaFasesConexao_s)
        Me.TabPage2.Controls.Add(Me.txtCodIdTfascon_s)
        Me.TabPage2.Controls.Add(Me.txtIdTfascon_s)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(909, 37)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Fases Conexão Secundária"
        '
        'btLimparFasesConexao_s
        '
        Me.btLimparFasesConexao_s.Image = CType(resources.GetObject("btLimparFasesConexao_s.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao_s.Location = New System.Drawing.Point(277, 6)
        Me.btLimparFasesConexao_s.Name = "btLimparFasesConexao_s"
        Me.btLimparFasesConexao_s.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao_s.TabIndex = 3
        Me.btLimparFasesConexao_s.UseVisualStyleBackColor = True
        '
        'lblFasesTfascon_s
        '
        Me.lblFasesTfascon_s.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon_s.AutoSize = True
        Me.lblFasesTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon_s.Location = New System.Drawing.Point(591, 10)
        Me.lblFasesTfascon_s.Name = "lblFasesTfascon_s"
        Me.lblFasesTfascon_s.Size = New System.Drawing.Size(77, 15)
        Me.lblFasesTfascon_s.TabIndex = 554
        Me.lblFasesTfascon_s.Text = "Quant. Fases:"
        Me.lblFasesTfascon_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon_s
        '
        Me.txtFasesTfascon_s.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon_s.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon_s.Enabled = False
        Me.txtFasesTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon_s.Location = New System.Drawing.Point(674, 6)
        Me.txtFasesTfascon_s.MaxLength = 11
        Me.txtFasesTfascon_s.Name = "txtFasesTfascon_s"
        Me.txtFasesTfascon_s.Size = New System.Drawing.Size(226, 23)
        Me.txtFasesTfascon_s.TabIndex = 553
        '
        'lblQuantFiosTfascon_s
        '
        Me.lblQuantFiosTfascon_s.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblQuantFiosTfascon_s.AutoSize = True
        Me.lblQuantFiosTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantFiosTfascon_s.Location = New System.Drawing.Point(349, 10)
        Me.lblQuantFiosTfascon_s.Name = "lblQuantFiosTfascon_s"
        Me.lblQuantFiosTfascon_s.Size = New System.Drawing.Size(96, 15)
        Me.lblQuantFiosTfascon_s.TabIndex = 552
        Me.lblQuantFiosTfascon_s.Text = "Quantidade Fios:"
        Me.lblQuantFiosTfascon_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTfascon_s
        '
        Me.lblCodIdTfascon_s.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon_s.AutoSize = True
        Me.lblCodIdTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon_s.Location = New System.Drawing.Point(46, 10)
        Me.lblCodIdTfascon_s.Name = "lblCodIdTfascon_s"
        Me.lblCodIdTfascon_s.Size = New System.Drawing.Size(129, 15)
        Me.lblCodIdTfascon_s.TabIndex = 551
        Me.lblCodIdTfascon_s.Text = "Código Fases Conexão:"
        Me.lblCodIdTfascon_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuantFiosTfascon_s
        '
        Me.txtQuantFiosTfascon_s.AccessibleDescription = "Quantidade Fios"
        Me.txtQuantFiosTfascon_s.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuantFiosTfascon_s.Enabled = False
        Me.txtQuantFiosTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantFiosTfascon_s.Location = New System.Drawing.Point(451, 6)
        Me.txtQuantFiosTfascon_s.MaxLength = 11
        Me.txtQuantFiosTfascon_s.Name = "txtQuantFiosTfascon_s"
        Me.txtQuantFiosTfascon_s.Size = New System.Drawing.Size(119, 23)
        Me.txtQuantFiosTfascon_s.TabIndex = 550
        '
        'btLocalizaFasesConexao_s
        '
        Me.btLocalizaFasesConexao_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao_s.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao_s.Location = New System.Drawing.Point(254, 6)
        Me.btLocalizaFasesConexao_s.Name = "btLocalizaFasesConexao_s"
        Me.btLocalizaFasesConexao_s.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao_s.TabIndex = 2
        Me.btLocalizaFasesConexao_s.UseVisualStyleBackColor = True
        '
        'txtCodIdTfascon_s
        '
        Me.txtCodIdTfascon_s.AccessibleDescription = "Código Fases Conexão Secundária"
        Me.txtCodIdTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon_s.Location = New System.Drawing.Point(180, 6)
        Me.txtCodIdTfascon_s.MaxLength = 4
        Me.txtCodIdTfascon_s.Name = "txtCodIdTfascon_s"
        Me.txtCodIdTfascon_s.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon_s.TabIndex = 1
        '
        'txtIdTfascon_s
        '
        Me.txtIdTfascon_s.Enabled = False
        Me.txtIdTfascon_s.Location = New System.Drawing.Point(925, 8)
        Me.txtIdTfascon_s.Name = "txtIdTfascon_s"
        Me.txtIdTfascon_s.ReadOnly = True
        Me.txtIdTfascon_s.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon_s.TabIndex = 546
        Me.txtIdTfascon_s.TabStop = False
        Me.txtIdTfascon_s.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.txtIdTfascon_t)
        Me.TabPage5.Controls.Add(Me.btLimparFasesConexao_t)
        Me.TabPage5.Controls.Add(Me.lblFasesTfascon_t)
        Me.TabPage5.Controls.Add(Me.txtFasesTfascon_t)
        Me.TabPage5.Controls.Add(Me.lblQuantFiosTfascon_t)
        Me.TabPage5.Controls.Add(Me.lblCodIdTfascon_t)
        Me.TabPage5.Controls.Add(Me.txtQuantFiosTfascon_t)
        Me.TabPage5.Controls.Add(Me.btLocalizaFasesConexao_t)
        Me.TabPage5.Controls.Add(Me.txtCodIdTfascon_t)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(909, 37)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Fases Conexão Terciária"
        '
        'txtIdTfascon_t
        '
        Me.txtIdTfascon_t.Enabled = False
        Me.txtIdTfascon_t.Location = New System.Drawing.Point(916, 7)
        Me.txtIdTfascon_t.Name = "txtIdTfascon_t"
        Me.txtIdTfascon_t.ReadOnly = True
        Me.txtIdTfascon_t.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon_t.TabIndex = 563
        Me.txtIdTfascon_t.TabStop = False
        Me.txtIdTfascon_t.Visible = False
        '
        'btLimparFasesConexao_t
        '
        Me.btLimparFasesConexao_t.Image = CType(resources.GetObject("btLimparFasesConexao_t.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao_t.Location = New System.Drawing.Point(277, 6)
        Me.btLimparFasesConexao_t.Name = "btLimparFasesConexao_t"
        Me.btLimparFasesConexao_t.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao_t.TabIndex = 3
        Me.btLimparFasesConexao_t.UseVisualStyleBackColor = True
        '
        'lblFasesTfascon_t
        '
        Me.lblFasesTfascon_t.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon_t.AutoSize = True
        Me.lblFasesTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon_t.Location = New System.Drawing.Point(591, 10)
        Me.lblFasesTfascon_t.Name = "lblFasesTfascon_t"
        Me.lblFasesTfascon_t.Size = New System.Drawing.Size(77, 15)
        Me.lblFasesTfascon_t.TabIndex = 562
        Me.lblFasesTfascon_t.Text = "Quant. Fases:"
        Me.lblFasesTfascon_t.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon_t
        '
        Me.txtFasesTfascon_t.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon_t.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon_t.Enabled = False
        Me.txtFasesTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon_t.Location = New System.Drawing.Point(671, 6)
        Me.txtFasesTfascon_t.MaxLength = 11
        Me.txtFasesTfascon_t.Name = "txtFasesTfascon_t"
        Me.txtFasesTfascon_t.Size = New System.Drawing.Size(235, 23)
        Me.txtFasesTfascon_t.TabIndex = 561
        '
        'lblQuantFiosTfascon_t
        '
        Me.lblQuantFiosTfascon_t.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblQuantFiosTfascon_t.AutoSize = True
        Me.lblQuantFiosTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantFiosTfascon_t.Location = New System.Drawing.Point(349, 10)
        Me.lblQuantFiosTfascon_t.Name = "lblQuantFiosTfascon_t"
        Me.lblQuantFiosTfascon_t.Size = New System.Drawing.Size(96, 15)
        Me.lblQuantFiosTfascon_t.TabIndex = 560
        Me.lblQuantFiosTfascon_t.Text = "Quantidade Fios:"
        Me.lblQuantFiosTfascon_t.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTfascon_t
        '
        Me.lblCodIdTfascon_t.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon_t.AutoSize = True
        Me.lblCodIdTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon_t.Location = New System.Drawing.Point(46, 10)
        Me.lblCodIdTfascon_t.Name = "lblCodIdTfascon_t"
        Me.lblCodIdTfascon_t.Size = New System.Drawing.Size(129, 15)
        Me.lblCodIdTfascon_t.TabIndex = 559
        Me.lblCodIdTfascon_t.Text = "Código Fases Conexão:"
        Me.lblCodIdTfascon_t.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuantFiosTfascon_t
        '
        Me.txtQuantFiosTfascon_t.AccessibleDescription = "Quantidade Fios"
        Me.txtQuantFiosTfascon_t.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuantFiosTfascon_t.Enabled = False
        Me.txtQuantFiosTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantFiosTfascon_t.Location = New System.Drawing.Point(451, 6)
        Me.txtQuantFiosTfascon_t.MaxLength = 11
        Me.txtQuantFiosTfascon_t.Name = "txtQuantFiosTfascon_t"
        Me.txtQuantFiosTfascon_t.Size = New System.Drawing.Size(119, 23)
        Me.txtQuantFiosTfascon_t.TabIndex = 558
        '
        'btLocalizaFasesConexao_t
        '
        Me.btLocalizaFasesConexao_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao_t.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao_t.Location = New System.Drawing.Point(254, 6)
        Me.btLocalizaFasesConexao_t.Name = "btLocalizaFasesConexao_t"
        Me.btLocalizaFasesConexao_t.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao_t.TabIndex = 2
        Me.btLocalizaFasesConexao_t.UseVisualStyleBackColor = True
        '
        'txtCodIdTfascon_t
        '
        Me.txtCodIdTfascon_t.AccessibleDescription = "Código Fases de Conexão Terciária"
        Me.txtCodIdTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon_t.Location = New System.Drawing.Point(181, 6)
        Me.txtCodIdTfascon_t.MaxLength = 4
        Me.txtCodIdTfascon_t.Name = "txtCodIdTfascon_t"
        Me.txtCodIdTfascon_t.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon_t.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(16, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(918, 1)
        Me.Panel1.TabIndex = 416
        '
        'txtPac_3
        '
        Me.txtPac_3.AccessibleDescription = "Ponto Acopl. Comum Elétrico 3"
        Me.txtPac_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_3.Location = New System.Drawing.Point(746, 51)
        Me.txtPac_3.MaxLength = 20
        Me.txtPac_3.Name = "txtPac_3"
        Me.txtPac_3.Size = New System.Drawing.Size(187, 23)
        Me.txtPac_3.TabIndex = 5
        '
        'lblPac_3
        '
        Me.lblPac_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPac_3.AutoSize = True
        Me.lblPac_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_3.Location = New System.Drawing.Point(563, 55)
        Me.lblPac_3.Name = "lblPac_3"
        Me.lblPac_3.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_3.TabIndex = 415
        Me.lblPac_3.Text = "Ponto Acopl. Comum Elétrico 3:"
        Me.lblPac_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_2
        '
        Me.txtPac_2.AccessibleDescription = "Ponto Acopl. Comum Elétrico 2"
        Me.txtPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_2.Location = New System.Drawing.Point(470, 51)
        Me.txtPac_2.MaxLength = 20
        Me.txtPac_2.Name = "txtPac_2"
        Me.txtPac_2.Size = New System.Drawing.Size(70, 23)
        Me.txtPac_2.TabIndex = 4
        '
        'lblPac_2
        '
        Me.lblPac_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPac_2.AutoSize = True
        Me.lblPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_2.Location = New System.Drawing.Point(287, 55)
        Me.lblPac_2.Name = "lblPac_2"
        Me.lblPac_2.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_2.TabIndex = 414
        Me.lblPac_2.Text = "Ponto Acopl. Comum Elétrico 2:"
        Me.lblPac_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_1
        '
        Me.txtPac_1.AccessibleDescription = "Ponto Acopl. Comum Elétrico 1"
        Me.txtPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_1.Location = New System.Drawing.Point(200, 51)
        Me.txtPac_1.MaxLength = 20
        Me.txtPac_1.Name = "txtPac_1"
        Me.txtPac_1.Size = New System.Drawing.Size(70, 23)
        Me.txtPac_1.TabIndex = 3
        '
        'lblPac_1
        '
        Me.lblPac_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPac_1.AutoSize = True
        Me.lblPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_1.Location = New System.Drawing.Point(17, 55)
        Me.lblPac_1.Name = "lblPac_1"
        Me.lblPac_1.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_1.TabIndex = 413
        Me.lblPac_1.Text = "Ponto Acopl. Comum Elétrico 1:"
        Me.lblPac_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(470, 22)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(463, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(331, 26)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 412
        Me.lblDist.Text = "Código da Distr. ANEEL:"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCod_id
        '
        Me.lblCod_id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCod_id.AutoSize = True
        Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCod_id.Location = New System.Drawing.Point(75, 26)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
        Me.lblCod_id.TabIndex = 411
        Me.lblCod_id.Text = "Código Identificador:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código Identificador"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(200, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(894, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 584
        Me.txtId.TabStop = False
        '
        'frmCadastroUnidadeTransformadoraDistribuicao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 679)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroUnidadeTransformadoraDistribuicao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro - Unidade Transformadora de Distribuição"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
