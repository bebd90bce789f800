Partial Class frmCadastroUnidadeSeccionadoraMediaTensao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroUnidadeSeccionadoraMediaTensao))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtIdTare = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btLimparAreaLocalizacao = New System.Windows.Forms.Button()
        Me.lblDescrTare = New System.Windows.Forms.Label()
        Me.lblCodIdTare = New System.Windows.Forms.Label()
        Me.txtDescrTare = New System.Windows.Forms.TextBox()
        Me.btLocalizaAreaLocalizacao = New System.Windows.Forms.Button()
        Me.txtCodIdTare = New System.Windows.Forms.TextBox()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.txtMun = New System.Windows.Forms.TextBox()
        Me.lblMun = New System.Windows.Forms.Label()
        Me.txtIdConj = New System.Windows.Forms.TextBox()
        Me.txtIdSub = New System.Windows.Forms.TextBox()
        Me.btLimparConjunto = New System.Windows.Forms.Button()
        Me.chkSistInteConj = New System.Windows.Forms.CheckBox()
        Me.chkSistSsubtConj = New System.Windows.Forms.CheckBox()
        Me.lblNomConj = New System.Windows.Forms.Label()
        Me.lblCodIdConj = New System.Windows.Forms.Label()
        Me.txtNomConj = New System.Windows.Forms.TextBox()
        Me.btLocalizaConjunto = New System.Windows.Forms.Button()
        Me.txtCodIdConj = New System.Windows.Forms.TextBox()
        Me.btLimparSubestacao = New System.Windows.Forms.Button()
        Me.lblNomSub = New System.Windows.Forms.Label()
        Me.lblCodIdSub = New System.Windows.Forms.Label()
        Me.txtNomSub = New System.Windows.Forms.TextBox()
        Me.btLocalizaSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdSub = New System.Windows.Forms.TextBox()
        Me.txtIdUntrs = New System.Windows.Forms.TextBox()
        Me.txtIdCtmt = New System.Windows.Forms.TextBox()
        Me.txtIdTpos = New System.Windows.Forms.TextBox()
        Me.btLimparTransformadoraSubestacao = New System.Windows.Forms.Button()
        Me.lblCodIdUntrs = New System.Windows.Forms.Label()
        Me.btLocalizaTransformadoraSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdUntrs = New System.Windows.Forms.TextBox()
        Me.btLimparMediaTensao = New System.Windows.Forms.Button()
        Me.lblNomCtmt = New System.Windows.Forms.Label()
        Me.lblCodIdCtmt = New System.Windows.Forms.Label()
        Me.txtNomCtmt = New System.Windows.Forms.TextBox()
        Me.btLocalizaMediaTensao = New System.Windows.Forms.Button()
        Me.txtCodIdCtmt = New System.Windows.Forms.TextBox()
        Me.btLimparPosse = New System.Windows.Forms.Button()
        Me.lblDescrTpos = New System.Windows.Forms.Label()
        Me.lblCodIdTpos = New System.Windows.Forms.Label()
        Me.txtDescrTpos = New System.Windows.Forms.TextBox()
        Me.btLocalizaPosse = New System.Windows.Forms.Button()
        Me.txtCodIdTpos = New System.Windows.Forms.TextBox()
        Me.chkTlcd = New System.Windows.Forms.CheckBox()
        Me.lblDat_con = New System.Windows.Forms.Label()
        Me.dtpDat_con = New System.Windows.Forms.DateTimePicker()
        Me.txtIdTcapelfu = New System.Windows.Forms.TextBox()
        Me.txtIdTcor = New System.Windows.Forms.TextBox()
        Me.btLimparCorrenteNominal = New System.Windows.Forms.Button()
        Me.lblDescrTcor = New System.Windows.Forms.Label()
        Me.txtDescrTcor = New System.Windows.Forms.TextBox()
        Me.lblCorrTcor = New System.Windows.Forms.Label()
        Me.txtCorrTcor = New System.Windows.Forms.TextBox()
        Me.btLocalizaCorrenteNominal = New System.Windows.Forms.Button()
        Me.txtCodIdTcor = New System.Windows.Forms.TextBox()
        Me.lblCodIdTcor = New System.Windows.Forms.Label()
        Me.btLimparEloFusivel = New System.Windows.Forms.Button()
        Me.lblDescrTcapelfu = New System.Windows.Forms.Label()
        Me.lblCodIdTcapelfu = New System.Windows.Forms.Label()
        Me.txtDescrTcapelfu = New System.Windows.Forms.TextBox()
        Me.btLocalizaEloFusivel = New System.Windows.Forms.Button()
        Me.txtCodIdTcapelfu = New System.Windows.Forms.TextBox()
        Me.txtIdTnorope = New System.Windows.Forms.TextBox()
        Me.txtIdTuni = New System.Windows.Forms.TextBox()
        Me.btLimparPosicaoNormalOperacao = New System.Windows.Forms.Button()
        Me.lblDescrTnorope = New System.Windows.Forms.Label()
        Me.lblCodIdTnorope = New System.Windows.Forms.Label()
        Me.txtDescrTnorope = New System.Windows.Forms.TextBox()
        Me.btLocalizaPosicaoNormalOperacao = New System.Windows.Forms.Button()
        Me.txtCodIdTnorope = New System.Windows.Forms.TextBox()
        Me.btLimparTipoUnidade = New System.Windows.Forms.Button()
        Me.lblDescrTuni = New System.Windows.Forms.Label()
        Me.txtDescrTuni = New System.Windows.Forms.TextBox()
        Me.lblUnidadeTuni = New System.Windows.Forms.Label()
        Me.lblCodIdTuni = New System.Windows.Forms.Label()
        Me.txtUnidadeTuni = New System.Windows.Forms.TextBox()
        Me.btLocalizaTipoUnidade = New System.Windows.Forms.Button()
        Me.txtCodIdTuni = New System.Windows.Forms.TextBox()
        Me.txtIdTsitati = New System.Windows.Forms.TextBox()
        Me.txtIdTfascon = New System.Windows.Forms.TextBox()
        Me.btLimparSituacaoAtivacao = New System.Windows.Forms.Button()
        Me.lblDescrTsitati = New System.Windows.Forms.Label()
        Me.lblCodIdTsitati = New System.Windows.Forms.Label()
        Me.txtDescrTsitati = New System.Windows.Forms.TextBox()
        Me.btLocalizaSituacaoAtivacao = New System.Windows.Forms.Button()
        Me.txtCodIdTsitati = New System.Windows.Forms.TextBox()
        Me.btLimparFasesConexao = New System.Windows.Forms.Button()
        Me.lblFasesTfascon = New System.Windows.Forms.Label()
        Me.txtFasesTfascon = New System.Windows.Forms.TextBox()
        Me.lblQuantFiosTfascon = New System.Windows.Forms.Label()
        Me.lblCodIdTfascon = New System.Windows.Forms.Label()
        Me.txtQuantFiosTfascon = New System.Windows.Forms.TextBox()
        Me.btLocalizaFasesConexao = New System.Windows.Forms.Button()
        Me.txtCodIdTfascon = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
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
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(983, 54)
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
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtIdTare)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.btLimparAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTare)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTare)
        Me.GroupBox1.Controls.Add(Me.txtDescrTare)
        Me.GroupBox1.Controls.Add(Me.btLocalizaAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTare)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.txtMun)
        Me.GroupBox1.Controls.Add(Me.lblMun)
        Me.GroupBox1.Controls.Add(Me.txtIdConj)
        Me.GroupBox1.Controls.Add(Me.txtIdSub)
        Me.GroupBox1.Controls.Add(Me.btLimparConjunto)
        Me.GroupBox1.Controls.Add(Me.chkSistInteConj)
        Me.GroupBox1.Controls.Add(Me.chkSistSsubtConj)
        Me.GroupBox1.Controls.Add(Me.lblNomConj)
        Me.GroupBox1.Controls.Add(Me.lblCodIdConj)
        Me.GroupBox1.Controls.Add(Me.txtNomConj)
        Me.GroupBox1.Controls.Add(Me.btLocalizaConjunto)
        Me.GroupBox1.Controls.Add(Me.txtCodIdConj)
        Me.GroupBox1.Controls.Add(Me.btLimparSubestacao)
        Me.GroupBox1.Controls.Add(Me.lblNomSub)
        Me.GroupBox1.Controls.Add(Me.lblCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtNomSub)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtIdUntrs)
        Me.GroupBox1.Controls.Add(Me.txtIdCtmt)
        Me.GroupBox1.Controls.Add(Me.txtIdTpos)
        Me.GroupBox1.Controls.Add(Me.btLimparTransformadoraSubestacao)
        Me.GroupBox1.Controls.Add(Me.lblCodIdUntrs)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTransformadoraSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdUntrs)
        Me.GroupBox1.Controls.Add(Me.btLimparMediaTensao)
        Me.GroupBox1.Controls.Add(Me.lblNomCtmt)
        Me.GroupBox1.Controls.Add(Me.lblCodIdCtmt)
        Me.GroupBox1.Controls.Add(Me.txtNomCtmt)
        Me.GroupBox1.Controls.Add(Me.btLocalizaMediaTensao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdCtmt)
        Me.GroupBox1.Controls.Add(Me.btLimparPosse)
        Me.GroupBox1.Controls.Add(Me.lblDescrTpos)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpos)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPosse)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.chkTlcd)
        Me.GroupBox1.Controls.Add(Me.lblDat_con)
        Me.GroupBox1.Controls.Add(Me.dtpDat_con)
        Me.GroupBox1.Controls.Add(Me.txtIdTcapelfu)
        Me.GroupBox1.Controls.Add(Me.txtIdTcor)
        Me.GroupBox1.Controls.Add(Me.btLimparCorrenteNominal)
        Me.GroupBox1.Controls.Add(Me.lblDescrTcor)
        Me.GroupBox1.Controls.Add(Me.txtDescrTcor)
        Me.GroupBox1.Controls.Add(Me.lblCorrTcor)
        Me.GroupBox1.Controls.Add(Me.txtCorrTcor)
        Me.GroupBox1.Controls.Add(Me.btLocalizaCorrenteNominal)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTcor)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTcor)
        Me.GroupBox1.Controls.Add(Me.btLimparEloFusivel)
        Me.GroupBox1.Controls.Add(Me.lblDescrTcapelfu)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTcapelfu)
        Me.GroupBox1.Controls.Add(Me.txtDescrTcapelfu)
        Me.GroupBox1.Controls.Add(Me.btLocalizaEloFusivel)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTcapelfu)
        Me.GroupBox1.Controls.Add(Me.txtIdTnorope)
        Me.GroupBox1.Controls.Add(Me.txtIdTuni)
        Me.GroupBox1.Controls.Add(Me.btLimparPosicaoNormalOperacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTnorope)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTnorope)
        Me.GroupBox1.Controls.Add(Me.txtDescrTnorope)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPosicaoNormalOperacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTnorope)
        Me.GroupBox1.Controls.Add(Me.btLimparTipoUnidade)
        Me.GroupBox1.Controls.Add(Me.lblDescrTuni)
        Me.GroupBox1.Controls.Add(Me.txtDescrTuni)
        Me.GroupBox1.Controls.Add(Me.lblUnidadeTuni)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTuni)
        Me.GroupBox1.Controls.Add(Me.txtUnidadeTuni)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTipoUnidade)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTuni)
        Me.GroupBox1.Controls.Add(Me.txtIdTsitati)
        Me.GroupBox1.Controls.Add(Me.txtIdTfascon)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoAtivacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTsitati)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTsitati)
        Me.GroupBox1.Controls.Add(Me.txtDescrTsitati)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSituacaoAtivacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTsitati)
        Me.GroupBox1.Controls.Add(Me.btLimparFasesConexao)
        Me.GroupBox1.Controls.Add(Me.lblFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.txtFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.lblQuantFiosTfascon)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.txtQuantFiosTfascon)
        Me.GroupBox1.Controls.Add(Me.btLocalizaFasesConexao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.Panel1)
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
        Me.GroupBox1.Size = New System.Drawing.Size(959, 476)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Unidade Seccionadora de Média Tensão"
        '
        'txtIdTare
        '
        Me.txtIdTare.Enabled = False
        Me.txtIdTare.Location = New System.Drawing.Point(985, 377)
        Me.txtIdTare.Name = "txtIdTare"
        Me.txtIdTare.ReadOnly = True
        Me.txtIdTare.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTare.TabIndex = 515
        Me.txtIdTare.TabStop = False
        Me.txtIdTare.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(16, 406)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(930, 1)
        Me.Panel2.TabIndex = 514
        '
        'btLimparAreaLocalizacao
        '
        Me.btLimparAreaLocalizacao.Image = CType(resources.GetObject("btLimparAreaLocalizacao.Image"), System.Drawing.Image)
        Me.btLimparAreaLocalizacao.Location = New System.Drawing.Point(297, 377)
        Me.btLimparAreaLocalizacao.Name = "btLimparAreaLocalizacao"
        Me.btLimparAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparAreaLocalizacao.TabIndex = 40
        Me.btLimparAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'lblDescrTare
        '
        Me.lblDescrTare.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTare.AutoSize = True
        Me.lblDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTare.Location = New System.Drawing.Point(367, 381)
        Me.lblDescrTare.Name = "lblDescrTare"
        Me.lblDescrTare.Size = New System.Drawing.Size(98, 15)
        Me.lblDescrTare.TabIndex = 513
        Me.lblDescrTare.Text = "Área Localização:"
        Me.lblDescrTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTare
        '
        Me.lblCodIdTare.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTare.AutoSize = True
        Me.lblCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTare.Location = New System.Drawing.Point(39, 381)
        Me.lblCodIdTare.Name = "lblCodIdTare"
        Me.lblCodIdTare.Size = New System.Drawing.Size(156, 15)
        Me.lblCodIdTare.TabIndex = 512
        Me.lblCodIdTare.Text = "Código Área de Localização:"
        Me.lblCodIdTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTare
        '
        Me.txtDescrTare.AccessibleDescription = "Área Localização"
        Me.txtDescrTare.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTare.Enabled = False
        Me.txtDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTare.Location = New System.Drawing.Point(471, 377)
        Me.txtDescrTare.MaxLength = 255
        Me.txtDescrTare.Name = "txtDescrTare"
        Me.txtDescrTare.Size = New System.Drawing.Size(476, 23)
        Me.txtDescrTare.TabIndex = 511
        '
        'btLocalizaAreaLocalizacao
        '
        Me.btLocalizaAreaLocalizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaAreaLocalizacao.Image = My.Resources.Resources.search1
        Me.btLocalizaAreaLocalizacao.Location = New System.Drawing.Point(274, 377)
        Me.btLocalizaAreaLocalizacao.Name = "btLocalizaAreaLocalizacao"
        Me.btLocalizaAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaAreaLocalizacao.TabIndex = 39
        Me.btLocalizaAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'txtCodIdTare
        '
        Me.txtCodIdTare.AccessibleDescription = "Código Área de Localização"
        Me.txtCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTare.Location = New System.Drawing.Point(201, 377)
        Me.txtCodIdTare.MaxLength = 2
        Me.txtCodIdTare.Name = "txtCodIdTare"
        Me.txtCodIdTare.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTare.TabIndex = 38
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(201, 442)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(746, 22)
        Me.txtDescr.TabIndex = 44
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(106, 445)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 507
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'txtMun
        '
        Me.txtMun.AccessibleDescription = "Municipal Digital"
        Me.txtMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMun.Location = New System.Drawing.Point(471, 413)
        Me.txtMun.MaxLength = 11
        Me.txtMun.Name = "txtMun"
        Me.txtMun.Size = New System.Drawing.Size(135, 23)
        Me.txtMun.TabIndex = 42
        Me.txtMun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMun
        '
        Me.lblMun.AutoSize = True
        Me.lblMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMun.Location = New System.Drawing.Point(365, 417)
        Me.lblMun.Name = "lblMun"
        Me.lblMun.Size = New System.Drawing.Size(100, 15)
        Me.lblMun.TabIndex = 506
        Me.lblMun.Text = "Municipal Digital:"
        '
        'txtIdConj
        '
        Me.txtIdConj.Enabled = False
        Me.txtIdConj.Location = New System.Drawing.Point(985, 348)
        Me.txtIdConj.Name = "txtIdConj"
        Me.txtIdConj.ReadOnly = True
        Me.txtIdConj.Size = New System.Drawing.Size(50, 23)
        Me.txtIdConj.TabIndex = 503
        Me.txtIdConj.TabStop = False
        Me.txtIdConj.Visible = False
        '
        'txtIdSub
        '
        Me.txtIdSub.Enabled = False
        Me.txtIdSub.Location = New System.Drawing.Point(985, 319)
        Me.txtIdSub.Name = "txtIdSub"
        Me.txtIdSub.ReadOnly = True
        Me.txtIdSub.Size = New System.Drawing.Size(50, 23)
        Me.txtIdSub.TabIndex = 502
        Me.txtIdSub.TabStop = False
        Me.txtIdSub.Visible = False
        '
        'btLimparConjunto
        '
        Me.btLimparConjunto.Image = CType(resources.GetObject("btLimparConjunto.Image"), System.Drawing.Image)
        Me.btLimparConjunto.Location = New System.Drawing.Point(297, 348)
        Me.btLimparConjunto.Name = "btLimparConjunto"
        Me.btLimparConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLimparConjunto.TabIndex = 37
        Me.btLimparConjunto.UseVisualStyleBackColor = True
        '
        'chkSistInteConj
        '
        Me.chkSistInteConj.AutoSize = True
        Me.chkSistInteConj.Enabled = False
        Me.chkSistInteConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistInteConj.Location = New System.Drawing.Point(612, 350)
        Me.chkSistInteConj.Name = "chkSistInteConj"
        Me.chkSistInteConj.Size = New System.Drawing.Size(192, 19)
        Me.chkSistInteConj.TabIndex = 500
        Me.chkSistInteConj.Text = "Pertence ao Sistema Interligado"
        '
        'chkSistSsubtConj
        '
        Me.chkSistSsubtConj.AutoSize = True
        Me.chkSistSsubtConj.Enabled = False
        Me.chkSistSsubtConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistSsubtConj.Location = New System.Drawing.Point(804, 350)
        Me.chkSistSsubtConj.Name = "chkSistSsubtConj"
        Me.chkSistSsubtConj.Size = New System.Drawing.Size(143, 19)
        Me.chkSistSsubtConj.TabIndex = 501
        Me.chkSistSsubtConj.Text = "Conjunto Subterrâneo"
        '
        'lblNomConj
        '
        Me.lblNomConj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblNomConj.AutoSize = True
        Me.lblNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomConj.Location = New System.Drawing.Point(352, 352)
        Me.lblNomConj.Name = "lblNomConj"
        Me.lblNomConj.Size = New System.Drawing.Size(113, 15)
        Me.lblNomConj.TabIndex = 499
        Me.lblNomConj.Text = "Nome do Conjunto:"
        Me.lblNomConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdConj
        '
        Me.lblCodIdConj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdConj.AutoSize = True
        Me.lblCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdConj.Location = New System.Drawing.Point(76, 352)
        Me.lblCodIdConj.Name = "lblCodIdConj"
        Me.lblCodIdConj.Size = New System.Drawing.Size(119, 15)
        Me.lblCodIdConj.TabIndex = 498
        Me.lblCodIdConj.Text = "Código do Conjunto:"
        Me.lblCodIdConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomConj
        '
        Me.txtNomConj.AccessibleDescription = "Nome do Conjunto"
        Me.txtNomConj.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomConj.Enabled = False
        Me.txtNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomConj.Location = New System.Drawing.Point(471, 348)
        Me.txtNomConj.MaxLength = 255
        Me.txtNomConj.Name = "txtNomConj"
        Me.txtNomConj.Size = New System.Drawing.Size(135, 23)
        Me.txtNomConj.TabIndex = 497
        '
        'btLocalizaConjunto
        '
        Me.btLocalizaConjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaConjunto.Image = My.Resources.Resources.search1
        Me.btLocalizaConjunto.Location = New System.Drawing.Point(274, 348)
        Me.btLocalizaConjunto.Name = "btLocalizaConjunto"
        Me.btLocalizaConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaConjunto.TabIndex = 36
        Me.btLocalizaConjunto.UseVisualStyleBackColor = True
        '
        'txtCodIdConj
        '
        Me.txtCodIdConj.AccessibleDescription = "Código do Conjunto"
        Me.txtCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdConj.Location = New System.Drawing.Point(201, 348)
        Me.txtCodIdConj.MaxLength = 2
        Me.txtCodIdConj.Name = "txtCodIdConj"
        Me.txtCodIdConj.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdConj.TabIndex = 35
        '
        'btLimparSubestacao
        '
        Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
        Me.btLimparSubestacao.Location = New System.Drawing.Point(297, 319)
        Me.btLimparSubestacao.Name = "btLimparSubestacao"
        Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubestacao.TabIndex = 34
        Me.btLimparSubestacao.UseVisualStyleBackColor = True
        '
        'lblNomSub
        '
        Me.lblNomSub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblNomSub.AutoSize = True
        Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomSub.Location = New System.Drawing.Point(343, 323)
        Me.lblNomSub.Name = "lblNomSub"
        Me.lblNomSub.Size = New System.Drawing.Size(122, 15)
        Me.lblNomSub.TabIndex = 496
        Me.lblNomSub.Text = "Nome da Subestação:"
        Me.lblNomSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdSub
        '
        Me.lblCodIdSub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdSub.AutoSize = True
        Me.lblCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdSub.Location = New System.Drawing.Point(83, 323)
        Me.lblCodIdSub.Name = "lblCodIdSub"
        Me.lblCodIdSub.Size = New System.Drawing.Size(112, 15)
        Me.lblCodIdSub.TabIndex = 495
        Me.lblCodIdSub.Text = "Código Subestação:"
        Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomSub
        '
        Me.txtNomSub.AccessibleDescription = "Nome Subestação"
        Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomSub.Enabled = False
        Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomSub.Location = New System.Drawing.Point(471, 319)
        Me.txtNomSub.MaxLength = 255
        Me.txtNomSub.Name = "txtNomSub"
        Me.txtNomSub.Size = New System.Drawing.Size(476, 23)
        Me.txtNomSub.TabIndex = 494
        '
        'btLocalizaSubestacao
        '
        Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSubestacao.Location = New System.Drawing.Point(274, 319)
        Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
        Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubestacao.TabIndex = 33
        Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdSub
        '
        Me.txtCodIdSub.AccessibleDescription = "Código Subestação"
        Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSub.Location = New System.Drawing.Point(201, 319)
        Me.txtCodIdSub.MaxLength = 20
        Me.txtCodIdSub.Name = "txtCodIdSub"
        Me.txtCodIdSub.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdSub.TabIndex = 32
        '
        'txtIdUntrs
        '
        Me.txtIdUntrs.Enabled = False
        Me.txtIdUntrs.Location = New System.Drawing.Point(985, 290)
        Me.txtIdUntrs.Name = "txtIdUntrs"
        Me.txtIdUntrs.ReadOnly = True
        Me.txtIdUntrs.Size = New System.Drawing.Size(50, 23)
        Me.txtIdUntrs.TabIndex = 487
        Me.txtIdUntrs.TabStop = False
        Me.txtIdUntrs.Visible = False
        '
        'txtIdCtmt
        '
        Me.txtIdCtmt.Enabled = False
        Me.txtIdCtmt.Location = New System.Drawing.Point(1046, 290)
        Me.txtIdCtmt.Name = "txtIdCtmt"
        Me.txtIdCtmt.ReadOnly = True
        Me.txtIdCtmt.Size = New System.Drawing.Size(50, 23)
        Me.txtIdCtmt.TabIndex = 486
        Me.txtIdCtmt.TabStop = False
        Me.txtIdCtmt.Visible = False
        '
        'txtIdTpos
        '
        Me.txtIdTpos.Enabled = False
        Me.txtIdTpos.Location = New System.Drawing.Point(985, 261)
        Me.txtIdTpos.Name = "txtIdTpos"
        Me.txtIdTpos.ReadOnly = True
        Me.txtIdTpos.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTpos.TabIndex = 485
        Me.txtIdTpos.TabStop = False
        Me.txtIdTpos.Visible = False
        '
        'btLimparTransformadoraSubestacao
        '
        Me.btLimparTransformadoraSubestacao.Image = CType(resources.GetObject("btLimparTransformadoraSubestacao.Image"), System.Drawing.Image)
        Me.btLimparTransformadoraSubestacao.Location = New System.Drawing.Point(297, 290)
        Me.btLimparTransformadoraSubestacao.Name = "btLimparTransformadoraSubestacao"
        Me.btLimparTransformadoraSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTransformadoraSubestacao.TabIndex = 28
        Me.btLimparTransformadoraSubestacao.UseVisualStyleBackColor = True
        '
        'lblCodIdUntrs
        '
        Me.lblCodIdUntrs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdUntrs.AutoSize = True
        Me.lblCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdUntrs.Location = New System.Drawing.Point(44, 294)
        Me.lblCodIdUntrs.Name = "lblCodIdUntrs"
        Me.lblCodIdUntrs.Size = New System.Drawing.Size(151, 15)
        Me.lblCodIdUntrs.TabIndex = 484
        Me.lblCodIdUntrs.Text = "Código Transf. Subestação:"
        Me.lblCodIdUntrs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizaTransformadoraSubestacao
        '
        Me.btLocalizaTransformadoraSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTransformadoraSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaTransformadoraSubestacao.Location = New System.Drawing.Point(274, 290)
        Me.btLocalizaTransformadoraSubestacao.Name = "btLocalizaTransformadoraSubestacao"
        Me.btLocalizaTransformadoraSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTransformadoraSubestacao.TabIndex = 27
        Me.btLocalizaTransformadoraSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdUntrs
        '
        Me.txtCodIdUntrs.AccessibleDescription = "Código Transf. Subestação"
        Me.txtCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdUntrs.Location = New System.Drawing.Point(201, 290)
        Me.txtCodIdUntrs.MaxLength = 20
        Me.txtCodIdUntrs.Name = "txtCodIdUntrs"
        Me.txtCodIdUntrs.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdUntrs.TabIndex = 26
        '
        'btLimparMediaTensao
        '
        Me.btLimparMediaTensao.Image = CType(resources.GetObject("btLimparMediaTensao.Image"), System.Drawing.Image)
        Me.btLimparMediaTensao.Location = New System.Drawing.Point(567, 290)
        Me.btLimparMediaTensao.Name = "btLimparMediaTensao"
        Me.btLimparMediaTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparMediaTensao.TabIndex = 31
        Me.btLimparMediaTensao.UseVisualStyleBackColor = True
        '
        'lblNomCtmt
        '
        Me.lblNomCtmt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblNomCtmt.AutoSize = True
        Me.lblNomCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomCtmt.Location = New System.Drawing.Point(609, 294)
        Me.lblNomCtmt.Name = "lblNomCtmt"
        Me.lblNomCtmt.Size = New System.Drawing.Size(120, 15)
        Me.lblNomCtmt.TabIndex = 483
        Me.lblNomCtmt.Text = "Nome Média Tensão:"
        Me.lblNomCtmt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdCtmt
        '
        Me.lblCodIdCtmt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdCtmt.AutoSize = True
        Me.lblCodIdCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdCtmt.Location = New System.Drawing.Point(354, 294)
        Me.lblCodIdCtmt.Name = "lblCodIdCtmt"
        Me.lblCodIdCtmt.Size = New System.Drawing.Size(111, 15)
        Me.lblCodIdCtmt.TabIndex = 482
        Me.lblCodIdCtmt.Text = "Circ. Média Tensão:"
        Me.lblCodIdCtmt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomCtmt
        '
        Me.txtNomCtmt.AccessibleDescription = "Nome Média Tensão"
        Me.txtNomCtmt.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomCtmt.Enabled = False
        Me.txtNomCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomCtmt.Location = New System.Drawing.Point(735, 290)
        Me.txtNomCtmt.MaxLength = 255
        Me.txtNomCtmt.Name = "txtNomCtmt"
        Me.txtNomCtmt.Size = New System.Drawing.Size(212, 23)
        Me.txtNomCtmt.TabIndex = 481
        '
        'btLocalizaMediaTensao
        '
        Me.btLocalizaMediaTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaMediaTensao.Image = My.Resources.Resources.search1
        Me.btLocalizaMediaTensao.Location = New System.Drawing.Point(543, 290)
        Me.btLocalizaMediaTensao.Name = "btLocalizaMediaTensao"
        Me.btLocalizaMediaTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaMediaTensao.TabIndex = 30
        Me.btLocalizaMediaTensao.UseVisualStyleBackColor = True
        '
        'txtCodIdCtmt
        '
        Me.txtCodIdCtmt.AccessibleDescription = "Código Circ. Média Tensão"
        Me.txtCodIdCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdCtmt.Location = New System.Drawing.Point(471, 290)
        Me.txtCodIdCtmt.MaxLength = 20
        Me.txtCodIdCtmt.Name = "txtCodIdCtmt"
        Me.txtCodIdCtmt.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdCtmt.TabIndex = 29
        '
        'btLimparPosse
        '
        Me.btLimparPosse.Image = CType(resources.GetObject("btLimparPosse.Image"), System.Drawing.Image)
        Me.btLimparPosse.Location = New System.Drawing.Point(297, 261)
        Me.btLimparPosse.Name = "btLimparPosse"
        Me.btLimparPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPosse.TabIndex = 25
        Me.btLimparPosse.UseVisualStyleBackColor = True
        '
        'lblDescrTpos
        '
        Me.lblDescrTpos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpos.AutoSize = True
        Me.lblDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpos.Location = New System.Drawing.Point(371, 265)
        Me.lblDescrTpos.Name = "lblDescrTpos"
        Me.lblDescrTpos.Size = New System.Drawing.Size(94, 15)
        Me.lblDescrTpos.TabIndex = 480
        Me.lblDescrTpos.Text = "Descrição Posse:"
        Me.lblDescrTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTpos
        '
        Me.lblCodIdTpos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpos.AutoSize = True
        Me.lblCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpos.Location = New System.Drawing.Point(38, 265)
        Me.lblCodIdTpos.Name = "lblCodIdTpos"
        Me.lblCodIdTpos.Size = New System.Drawing.Size(157, 15)
        Me.lblCodIdTpos.TabIndex = 479
        Me.lblCodIdTpos.Text = "Código Propriedade (posse):"
        Me.lblCodIdTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTpos
        '
        Me.txtDescrTpos.AccessibleDescription = "Descrição Poss"
        Me.txtDescrTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpos.Enabled = False
        Me.txtDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpos.Location = New System.Drawing.Point(471, 261)
        Me.txtDescrTpos.MaxLength = 255
        Me.txtDescrTpos.Name = "txtDescrTpos"
        Me.txtDescrTpos.Size = New System.Drawing.Size(476, 23)
        Me.txtDescrTpos.TabIndex = 478
        '
        'btLocalizaPosse
        '
        Me.btLocalizaPosse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPosse.Image = My.Resources.Resources.search1
        Me.btLocalizaPosse.Location = New System.Drawing.Point(274, 261)
        Me.btLocalizaPosse.Name = "btLocalizaPosse"
        Me.btLocalizaPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPosse.TabIndex = 24
        Me.btLocalizaPosse.UseVisualStyleBackColor = True
        '
        'txtCodIdTpos
        '
        Me.txtCodIdTpos.AccessibleDescription = "Código Propriedade (posse)"
        Me.txtCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpos.Location = New System.Drawing.Point(201, 261)
        Me.txtCodIdTpos.MaxLength = 2
        Me.txtCodIdTpos.Name = "txtCodIdTpos"
        Me.txtCodIdTpos.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTpos.TabIndex = 23
        '
        'chkTlcd
        '
        Me.chkTlcd.AutoSize = True
        Me.chkTlcd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTlcd.Location = New System.Drawing.Point(707, 415)
        Me.chkTlcd.Name = "chkTlcd"
        Me.chkTlcd.Size = New System.Drawing.Size(167, 19)
        Me.chkTlcd.TabIndex = 43
        Me.chkTlcd.Text = "Unidade é Telecomandada"
        '
        'lblDat_con
        '
        Me.lblDat_con.AutoSize = True
        Me.lblDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDat_con.Location = New System.Drawing.Point(112, 417)
        Me.lblDat_con.Name = "lblDat_con"
        Me.lblDat_con.Size = New System.Drawing.Size(83, 15)
        Me.lblDat_con.TabIndex = 448
        Me.lblDat_con.Text = "Data Conexão:"
        '
        'dtpDat_con
        '
        Me.dtpDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDat_con.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDat_con.Location = New System.Drawing.Point(201, 413)
        Me.dtpDat_con.Name = "dtpDat_con"
        Me.dtpDat_con.Size = New System.Drawing.Size(96, 23)
        Me.dtpDat_con.TabIndex = 41
        '
        'txtIdTcapelfu
        '
        Me.txtIdTcapelfu.Enabled = False
        Me.txtIdTcapelfu.Location = New System.Drawing.Point(985, 203)
        Me.txtIdTcapelfu.Name = "txtIdTcapelfu"
        Me.txtIdTcapelfu.ReadOnly = True
        Me.txtIdTcapelfu.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTcapelfu.TabIndex = 443
        Me.txtIdTcapelfu.TabStop = False
        Me.txtIdTcapelfu.Visible = False
        '
        'txtIdTcor
        '
        Me.txtIdTcor.Enabled = False
        Me.txtIdTcor.Location = New System.Drawing.Point(985, 232)
        Me.txtIdTcor.Name = "txtIdTcor"
        Me.txtIdTcor.ReadOnly = True
        Me.txtIdTcor.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTcor.TabIndex = 442
        Me.txtIdTcor.TabStop = False
        Me.txtIdTcor.Visible = False
        '
        'btLimparCorrenteNominal
        '
        Me.btLimparCorrenteNominal.Image = CType(resources.GetObject("btLimparCorrenteNominal.Image"), System.Drawing.Image)
        Me.btLimparCorrenteNominal.Location = New System.Drawing.Point(297, 232)
        Me.btLimparCorrenteNominal.Name = "btLimparCorrenteNominal"
        Me.btLimparCorrenteNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLimparCorrenteNominal.TabIndex = 22
        Me.btLimparCorrenteNominal.UseVisualStyleBackColor = True
        '
        'lblDescrTcor
        '
        Me.lblDescrTcor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTcor.AutoSize = True
        Me.lblDescrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTcor.Location = New System.Drawing.Point(678, 236)
        Me.lblDescrTcor.Name = "lblDescrTcor"
        Me.lblDescrTcor.Size = New System.Drawing.Size(87, 15)
        Me.lblDescrTcor.TabIndex = 441
        Me.lblDescrTcor.Text = "Desc. Corrente:"
        Me.lblDescrTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTcor
        '
        Me.txtDescrTcor.AccessibleDescription = "Descrição Potência Aparente"
        Me.txtDescrTcor.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTcor.Enabled = False
        Me.txtDescrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTcor.Location = New System.Drawing.Point(771, 232)
        Me.txtDescrTcor.MaxLength = 255
        Me.txtDescrTcor.Name = "txtDescrTcor"
        Me.txtDescrTcor.Size = New System.Drawing.Size(176, 23)
        Me.txtDescrTcor.TabIndex = 438
        '
        'lblCorrTcor
        '
        Me.lblCorrTcor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCorrTcor.AutoSize = True
        Me.lblCorrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrTcor.Location = New System.Drawing.Point(390, 236)
        Me.lblCorrTcor.Name = "lblCorrTcor"
        Me.lblCorrTcor.Size = New System.Drawing.Size(75, 15)
        Me.lblCorrTcor.TabIndex = 440
        Me.lblCorrTcor.Text = "Corrente (A):"
        Me.lblCorrTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCorrTcor
        '
        Me.txtCorrTcor.AccessibleDescription = "Potência Aparente (kVA)"
        Me.txtCorrTcor.BackColor = System.Drawing.SystemColors.Control
        Me.txtCorrTcor.Enabled = False
        Me.txtCorrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorrTcor.Location = New System.Drawing.Point(471, 232)
        Me.txtCorrTcor.MaxLength = 255
        Me.txtCorrTcor.Name = "txtCorrTcor"
        Me.txtCorrTcor.Size = New System.Drawing.Size(200, 23)
        Me.txtCorrTcor.TabIndex = 437
        '
        'btLocalizaCorrenteNominal
        '
        Me.btLocalizaCorrenteNominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaCorrenteNominal.Image = My.Resources.Resources.search1
        Me.btLocalizaCorrenteNominal.Location = New System.Drawing.Point(274, 232)
        Me.btLocalizaCorrenteNominal.Name = "btLocalizaCorrenteNominal"
        Me.btLocalizaCorrenteNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaCorrenteNominal.TabIndex = 21
        Me.btLocalizaCorrenteNominal.UseVisualStyleBackColor = True
        '
        'txtCodIdTcor
        '
        Me.txtCodIdTcor.AccessibleDescription = "Código Corrente Nominal "
        Me.txtCodIdTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTcor.Location = New System.Drawing.Point(201, 232)
        Me.txtCodIdTcor.MaxLength = 3
        Me.txtCodIdTcor.Name = "txtCodIdTcor"
        Me.txtCodIdTcor.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTcor.TabIndex = 20
        '
        'lblCodIdTcor
        '
        Me.lblCodIdTcor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTcor.AutoSize = True
        Me.lblCodIdTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTcor.Location = New System.Drawing.Point(48, 236)
        Me.lblCodIdTcor.Name = "lblCodIdTcor"
        Me.lblCodIdTcor.Size = New System.Drawing.Size(147, 15)
        Me.lblCodIdTcor.TabIndex = 439
        Me.lblCodIdTcor.Text = "Código Corrente Nominal:"
        Me.lblCodIdTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLimparEloFusivel
        '
        Me.btLimparEloFusivel.Image = CType(resources.GetObject("btLimparEloFusivel.Image"), System.Drawing.Image)
        Me.btLimparEloFusivel.Location = New System.Drawing.Point(297, 203)
        Me.btLimparEloFusivel.Name = "btLimparEloFusivel"
        Me.btLimparEloFusivel.Size = New System.Drawing.Size(23, 23)
        Me.btLimparEloFusivel.TabIndex = 19
        Me.btLimparEloFusivel.UseVisualStyleBackColor = True
        '
        'lblDescrTcapelfu
        '
        Me.lblDescrTcapelfu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTcapelfu.AutoSize = True
        Me.lblDescrTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTcapelfu.Location = New System.Drawing.Point(346, 207)
        Me.lblDescrTcapelfu.Name = "lblDescrTcapelfu"
        Me.lblDescrTcapelfu.Size = New System.Drawing.Size(119, 15)
        Me.lblDescrTcapelfu.TabIndex = 436
        Me.lblDescrTcapelfu.Text = "Descrição Elo Fusível:"
        Me.lblDescrTcapelfu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTcapelfu
        '
        Me.lblCodIdTcapelfu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTcapelfu.AutoSize = True
        Me.lblCodIdTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTcapelfu.Location = New System.Drawing.Point(88, 207)
        Me.lblCodIdTcapelfu.Name = "lblCodIdTcapelfu"
        Me.lblCodIdTcapelfu.Size = New System.Drawing.Size(107, 15)
        Me.lblCodIdTcapelfu.TabIndex = 435
        Me.lblCodIdTcapelfu.Text = "Código Elo Fusível:"
        Me.lblCodIdTcapelfu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTcapelfu
        '
        Me.txtDescrTcapelfu.AccessibleDescription = "Descrição Elo Fusível"
        Me.txtDescrTcapelfu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTcapelfu.Enabled = False
        Me.txtDescrTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTcapelfu.Location = New System.Drawing.Point(471, 203)
        Me.txtDescrTcapelfu.MaxLength = 255
        Me.txtDescrTcapelfu.Name = "txtDescrTcapelfu"
        Me.txtDescrTcapelfu.Size = New System.Drawing.Size(476, 23)
        Me.txtDescrTcapelfu.TabIndex = 434
        '
        'btLocalizaEloFusivel
        '
        Me.btLocalizaEloFusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaEloFusivel.Image = My.Resources.Resources.search1
        Me.btLocalizaEloFusivel.Location = New System.Drawing.Point(274, 203)
        Me.btLocalizaEloFusivel.Name = "btLocalizaEloFusivel"
        Me.btLocalizaEloFusivel.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaEloFusivel.TabIndex = 18
        Me.btLocalizaEloFusivel.UseVisualStyleBackColor = True
        '
        'txtCodIdTcapelfu
        '
        Me.txtCodIdTcapelfu.AccessibleDescription = "Código Elo Fusível"
        Me.txtCodIdTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTcapelfu.Location = New System.Drawing.Point(201, 203)
        Me.txtCodIdTcapelfu.MaxLength = 5
        Me.txtCodIdTcapelfu.Name = "txtCodIdTcapelfu"
        Me.txtCodIdTcapelfu.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTcapelfu.TabIndex = 17
        '
        'txtIdTnorope
        '
        Me.txtIdTnorope.Enabled = False
        Me.txtIdTnorope.Location = New System.Drawing.Point(985, 174)
        Me.txtIdTnorope.Name = "txtIdTnorope"
        Me.txtIdTnorope.ReadOnly = True
        Me.txtIdTnorope.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTnorope.TabIndex = 427
        Me.txtIdTnorope.TabStop = False
        Me.txtIdTnorope.Visible = False
        '
        'txtIdTuni
        '
        Me.txtIdTuni.Enabled = False
        Me.txtIdTuni.Location = New System.Drawing.Point(985, 145)
        Me.txtIdTuni.Name = "txtIdTuni"
        Me.txtIdTuni.ReadOnly = True
        Me.txtIdTuni.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTuni.TabIndex = 426
        Me.txtIdTuni.TabStop = False
        Me.txtIdTuni.Visible = False
        '
        'btLimparPosicaoNormalOperacao
        '
        Me.btLimparPosicaoNormalOperacao.Image = CType(resources.GetObject("btLimparPosicaoNormalOperacao.Image"), System.Drawing.Image)
        Me.btLimparPosicaoNormalOperacao.Location = New System.Drawing.Point(297, 174)
        Me.btLimparPosicaoNormalOperacao.Name = "btLimparPosicaoNormalOperacao"
        Me.btLimparPosicaoNormalOperacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPosicaoNormalOperacao.TabIndex = 16
        Me.btLimparPosicaoNormalOperacao.UseVisualStyleBackColor = True
        '
        'lblDescrTnorope
        '
        Me.lblDescrTnorope.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTnorope.AutoSize = True
        Me.lblDescrTnorope.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTnorope.Location = New System.Drawing.Point(339, 178)
        Me.lblDescrTnorope.Name = "lblDescrTnorope"
        Me.lblDescrTnorope.Size = New System.Drawing.Size(126, 15)
        Me.lblDescrTnorope.TabIndex = 425
        Me.lblDescrTnorope.Text = "Posição Normal Oper.:"
        Me.lblDescrTnorope.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTnorope
        '
        Me.lblCodIdTnorope.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTnorope.AutoSize = True
        Me.lblCodIdTnorope.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTnorope.Location = New System.Drawing.Point(27, 178)
        Me.lblCodIdTnorope.Name = "lblCodIdTnorope"
        Me.lblCodIdTnorope.Size = New System.Drawing.Size(168, 15)
        Me.lblCodIdTnorope.TabIndex = 424
        Me.lblCodIdTnorope.Text = "Código Posição Normal Oper.:"
        Me.lblCodIdTnorope.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTnorope
        '
        Me.txtDescrTnorope.AccessibleDescription = "Posição Normal Oper."
        Me.txtDescrTnorope.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTnorope.Enabled = False
        Me.txtDescrTnorope.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTnorope.Location = New System.Drawing.Point(471, 174)
        Me.txtDescrTnorope.MaxLength = 255
        Me.txtDescrTnorope.Name = "txtDescrTnorope"
        Me.txtDescrTnorope.Size = New System.Drawing.Size(476, 23)
        Me.txtDescrTnorope.TabIndex = 423
        '
        'btLocalizaPosicaoNormalOperacao
        '
        Me.btLocalizaPosicaoNormalOperacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPosicaoNormalOperacao.Image = My.Resources.Resources.search1
        Me.btLocalizaPosicaoNormalOperacao.Location = New System.Drawing.Point(274, 174)
        Me.btLocalizaPosicaoNormalOperacao.Name = "btLocalizaPosicaoNormalOperacao"
        Me.btLocalizaPosicaoNormalOperacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPosicaoNormalOperacao.TabIndex = 15
        Me.btLocalizaPosicaoNormalOperacao.UseVisualStyleBackColor = True
        '
        'txtCodIdTnorope
        '
        Me.txtCodIdTnorope.AccessibleDescription = "Código Posição Normal Oper."
        Me.txtCodIdTnorope.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTnorope.Location = New System.Drawing.Point(201, 174)
        Me.txtCodIdTnorope.MaxLength = 2
        Me.txtCodIdTnorope.Name = "txtCodIdTnorope"
        Me.txtCodIdTnorope.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTnorope.TabIndex = 14
        '
        'btLimparTipoUnidade
        '
        Me.btLimparTipoUnidade.Image = CType(resources.GetObject("btLimparTipoUnidade.Image"), System.Drawing.Image)
        Me.btLimparTipoUnidade.Location = New System.Drawing.Point(297, 145)
        Me.btLimparTipoUnidade.Name = "btLimparTipoUnidade"
        Me.btLimparTipoUnidade.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTipoUnidade.TabIndex = 13
        Me.btLimparTipoUnidade.UseVisualStyleBackColor = True
        '
        'lblDescrTuni
        '
        Me.lblDescrTuni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTuni.AutoSize = True
        Me.lblDescrTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTuni.Location = New System.Drawing.Point(704, 149)
        Me.lblDescrTuni.Name = "lblDescrTuni"
        Me.lblDescrTuni.Size = New System.Drawing.Size(61, 15)
        Me.lblDescrTuni.TabIndex = 422
        Me.lblDescrTuni.Text = "Descrição:"
        Me.lblDescrTuni.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTuni
        '
        Me.txtDescrTuni.AccessibleDescription = "Descrição"
        Me.txtDescrTuni.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTuni.Enabled = False
        Me.txtDescrTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTuni.Location = New System.Drawing.Point(772, 145)
        Me.txtDescrTuni.MaxLength = 255
        Me.txtDescrTuni.Name = "txtDescrTuni"
        Me.txtDescrTuni.Size = New System.Drawing.Size(175, 23)
        Me.txtDescrTuni.TabIndex = 421
        '
        'lblUnidadeTuni
        '
        Me.lblUnidadeTuni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblUnidadeTuni.AutoSize = True
        Me.lblUnidadeTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnidadeTuni.Location = New System.Drawing.Point(368, 149)
        Me.lblUnidadeTuni.Name = "lblUnidadeTuni"
        Me.lblUnidadeTuni.Size = New System.Drawing.Size(97, 15)
        Me.lblUnidadeTuni.TabIndex = 420
        Me.lblUnidadeTuni.Text = "Tipo da Unidade:"
        Me.lblUnidadeTuni.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTuni
        '
        Me.lblCodIdTuni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTuni.AutoSize = True
        Me.lblCodIdTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTuni.Location = New System.Drawing.Point(72, 149)
        Me.lblCodIdTuni.Name = "lblCodIdTuni"
        Me.lblCodIdTuni.Size = New System.Drawing.Size(123, 15)
        Me.lblCodIdTuni.TabIndex = 419
        Me.lblCodIdTuni.Text = "Código Tipo Unidade:"
        Me.lblCodIdTuni.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtUnidadeTuni
        '
        Me.txtUnidadeTuni.AccessibleDescription = "Tipo da Unidade"
        Me.txtUnidadeTuni.BackColor = System.Drawing.SystemColors.Control
        Me.txtUnidadeTuni.Enabled = False
        Me.txtUnidadeTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnidadeTuni.Location = New System.Drawing.Point(471, 145)
        Me.txtUnidadeTuni.MaxLength = 255
        Me.txtUnidadeTuni.Name = "txtUnidadeTuni"
        Me.txtUnidadeTuni.Size = New System.Drawing.Size(200, 23)
        Me.txtUnidadeTuni.TabIndex = 418
        '
        'btLocalizaTipoUnidade
        '
        Me.btLocalizaTipoUnidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTipoUnidade.Image = My.Resources.Resources.search1
        Me.btLocalizaTipoUnidade.Location = New System.Drawing.Point(274, 145)
        Me.btLocalizaTipoUnidade.Name = "btLocalizaTipoUnidade"
        Me.btLocalizaTipoUnidade.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTipoUnidade.TabIndex = 12
        Me.btLocalizaTipoUnidade.UseVisualStyleBackColor = True
        '
        'txtCodIdTuni
        '
        Me.txtCodIdTuni.AccessibleDescription = "Código Tipo Unidade"
        Me.txtCodIdTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTuni.Location = New System.Drawing.Point(201, 145)
        Me.txtCodIdTuni.MaxLength = 3
        Me.txtCodIdTuni.Name = "txtCodIdTuni"
        Me.txtCodIdTuni.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTuni.TabIndex = 11
        '
        'txtIdTsitati
        '
        Me.txtIdTsitati.Enabled = False
        Me.txtIdTsitati.Location = New System.Drawing.Point(985, 116)
        Me.txtIdTsitati.Name = "txtIdTsitati"
        Me.txtIdTsitati.ReadOnly = True
        Me.txtIdTsitati.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitati.TabIndex = 410
        Me.txtIdTsitati.TabStop = False
        Me.txtIdTsitati.Visible = False
        '
        'txtIdTfascon
        '
        Me.txtIdTfascon.Enabled = False
        Me.txtIdTfascon.Location = New System.Drawing.Point(985, 87)
        Me.txtIdTfascon.Name = "txtIdTfascon"
        Me.txtIdTfascon.ReadOnly = True
        Me.txtIdTfascon.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon.TabIndex = 397
        Me.txtIdTfascon.TabStop = False
        Me.txtIdTfascon.Visible = False
        '
        'btLimparSituacaoAtivacao
        '
        Me.btLimparSituacaoAtivacao.Image = CType(resources.GetObject("btLimparSituacaoAtivacao.Image"), System.Drawing.Image)
        Me.btLimparSituacaoAtivacao.Location = New System.Drawing.Point(297, 116)
        Me.btLimparSituacaoAtivacao.Name = "btLimparSituacaoAtivacao"
        Me.btLimparSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoAtivacao.TabIndex = 10
        Me.btLimparSituacaoAtivacao.UseVisualStyleBackColor = True
        '
        'lblDescrTsitati
        '
        Me.lblDescrTsitati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitati.AutoSize = True
        Me.lblDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitati.Location = New System.Drawing.Point(361, 120)
        Me.lblDescrTsitati.Name = "lblDescrTsitati"
        Me.lblDescrTsitati.Size = New System.Drawing.Size(104, 15)
        Me.lblDescrTsitati.TabIndex = 409
        Me.lblDescrTsitati.Text = "Situação Ativação:"
        Me.lblDescrTsitati.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTsitati
        '
        Me.lblCodIdTsitati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitati.AutoSize = True
        Me.lblCodIdTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitati.Location = New System.Drawing.Point(49, 120)
        Me.lblCodIdTsitati.Name = "lblCodIdTsitati"
        Me.lblCodIdTsitati.Size = New System.Drawing.Size(146, 15)
        Me.lblCodIdTsitati.TabIndex = 408
        Me.lblCodIdTsitati.Text = "Código Situação Ativação:"
        Me.lblCodIdTsitati.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitati
        '
        Me.txtDescrTsitati.AccessibleDescription = "Situação Ativação"
        Me.txtDescrTsitati.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitati.Enabled = False
        Me.txtDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitati.Location = New System.Drawing.Point(471, 116)
        Me.txtDescrTsitati.MaxLength = 255
        Me.txtDescrTsitati.Name = "txtDescrTsitati"
        Me.txtDescrTsitati.Size = New System.Drawing.Size(476, 23)
        Me.txtDescrTsitati.TabIndex = 407
        '
        'btLocalizaSituacaoAtivacao
        '
        Me.btLocalizaSituacaoAtivacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoAtivacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoAtivacao.Location = New System.Drawing.Point(274, 116)
        Me.btLocalizaSituacaoAtivacao.Name = "btLocalizaSituacaoAtivacao"
        Me.btLocalizaSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoAtivacao.TabIndex = 9
        Me.btLocalizaSituacaoAtivacao.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitati
        '
        Me.txtCodIdTsitati.AccessibleDescription = "Código Situação Ativação"
        Me.txtCodIdTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitati.Location = New System.Drawing.Point(201, 116)
        Me.txtCodIdTsitati.MaxLength = 2
        Me.txtCodIdTsitati.Name = "txtCodIdTsitati"
        Me.txtCodIdTsitati.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitati.TabIndex = 8
        '
        'btLimparFasesConexao
        '
        Me.btLimparFasesConexao.Image = CType(resources.GetObject("btLimparFasesConexao.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao.Location = New System.Drawing.Point(297, 87)
        Me.btLimparFasesConexao.Name = "btLimparFasesConexao"
        Me.btLimparFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao.TabIndex = 7
        Me.btLimparFasesConexao.UseVisualStyleBackColor = True
        '
        'lblFasesTfascon
        '
        Me.lblFasesTfascon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon.AutoSize = True
        Me.lblFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon.Location = New System.Drawing.Point(688, 91)
        Me.lblFasesTfascon.Name = "lblFasesTfascon"
        Me.lblFasesTfascon.Size = New System.Drawing.Size(77, 15)
        Me.lblFasesTfascon.TabIndex = 406
        Me.lblFasesTfascon.Text = "Quant. Fases:"
        Me.lblFasesTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon
        '
        Me.txtFasesTfascon.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon.Enabled = False
        Me.txtFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon.Location = New System.Drawing.Point(771, 87)
        Me.txtFasesTfascon.MaxLength = 11
        Me.txtFasesTfascon.Name = "txtFasesTfascon"
        Me.txtFasesTfascon.Size = New System.Drawing.Size(176, 23)
        Me.txtFasesTfascon.TabIndex = 405
        '
        'lblQuantFiosTfascon
        '
        Me.lblQuantFiosTfascon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblQuantFiosTfascon.AutoSize = True
        Me.lblQuantFiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantFiosTfascon.Location = New System.Drawing.Point(369, 91)
        Me.lblQuantFiosTfascon.Name = "lblQuantFiosTfascon"
        Me.lblQuantFiosTfascon.Size = New System.Drawing.Size(96, 15)
        Me.lblQuantFiosTfascon.TabIndex = 404
        Me.lblQuantFiosTfascon.Text = "Quantidade Fios:"
        Me.lblQuantFiosTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTfascon
        '
        Me.lblCodIdTfascon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon.AutoSize = True
        Me.lblCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon.Location = New System.Drawing.Point(50, 91)
        Me.lblCodIdTfascon.Name = "lblCodIdTfascon"
        Me.lblCodIdTfascon.Size = New System.Drawing.Size(145, 15)
        Me.lblCodIdTfascon.TabIndex = 403
        Me.lblCodIdTfascon.Text = "Código Fases de Conexão:"
        Me.lblCodIdTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuantFiosTfascon
        '
        Me.txtQuantFiosTfascon.AccessibleDescription = "Quantidade Fios"
        Me.txtQuantFiosTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuantFiosTfascon.Enabled = False
        Me.txtQuantFiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantFiosTfascon.Location = New System.Drawing.Point(471, 87)
        Me.txtQuantFiosTfascon.MaxLength = 11
        Me.txtQuantFiosTfascon.Name = "txtQuantFiosTfascon"
        Me.txtQuantFiosTfascon.Size = New System.Drawing.Size(200, 23)
        Me.txtQuantFiosTfascon.TabIndex = 402
        '
        'btLocalizaFasesConexao
        '
        Me.btLocalizaFasesConexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao.Location = New System.Drawing.Point(274, 87)
        Me.btLocalizaFasesConexao.Name = "btLocalizaFasesConexao"
        Me.btLocalizaFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao.TabIndex = 6
        Me.btLocalizaFasesConexao.UseVisualStyleBackColor = True
        '
        'txtCodIdTfascon
        '
        Me.txtCodIdTfascon.AccessibleDescription = "Código Fases de Conexão"
        Me.txtCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon.Location = New System.Drawing.Point(201, 87)
        Me.txtCodIdTfascon.MaxLength = 4
        Me.txtCodIdTfascon.Name = "txtCodIdTfascon"
        Me.txtCodIdTfascon.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(16, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(930, 1)
        Me.Panel1.TabIndex = 395
        '
        'txtPac_2
        '
        Me.txtPac_2.AccessibleDescription = "Ponto Acopl. Comum Elétrico 2"
        Me.txtPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_2.Location = New System.Drawing.Point(471, 51)
        Me.txtPac_2.MaxLength = 20
        Me.txtPac_2.Name = "txtPac_2"
        Me.txtPac_2.Size = New System.Drawing.Size(135, 23)
        Me.txtPac_2.TabIndex = 4
        '
        'lblPac_2
        '
        Me.lblPac_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblPac_2.AutoSize = True
        Me.lblPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_2.Location = New System.Drawing.Point(288, 55)
        Me.lblPac_2.Name = "lblPac_2"
        Me.lblPac_2.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_2.TabIndex = 394
        Me.lblPac_2.Text = "Ponto Acopl. Comum Elétrico 2:"
        Me.lblPac_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_1
        '
        Me.txtPac_1.AccessibleDescription = "Ponto Acopl. Comum Elétrico 1"
        Me.txtPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_1.Location = New System.Drawing.Point(201, 51)
        Me.txtPac_1.MaxLength = 20
        Me.txtPac_1.Name = "txtPac_1"
        Me.txtPac_1.Size = New System.Drawing.Size(70, 23)
        Me.txtPac_1.TabIndex = 3
        '
        'lblPac_1
        '
        Me.lblPac_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblPac_1.AutoSize = True
        Me.lblPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_1.Location = New System.Drawing.Point(18, 55)
        Me.lblPac_1.Name = "lblPac_1"
        Me.lblPac_1.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_1.TabIndex = 393
        Me.lblPac_1.Text = "Ponto Acopl. Comum Elétrico 1:"
        Me.lblPac_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(471, 22)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(476, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(332, 26)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 392
        Me.lblDist.Text = "Código da Distr. ANEEL:"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCod_id
        '
        Me.lblCod_id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCod_id.AutoSize = True
        Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCod_id.Location = New System.Drawing.Point(76, 26)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
        Me.lblCod_id.TabIndex = 391
        Me.lblCod_id.Text = "Código Identificador:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código Identificador"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(201, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(909, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 396
        Me.txtId.TabStop = False
        '
        'frmCadastroUnidadeSeccionadoraMediaTensao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(983, 545)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroUnidadeSeccionadoraMediaTensao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro - Unidade Seccionadora de Média Tensão"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
