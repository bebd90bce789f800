Partial Class frmCadastroEquipRegulador
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroEquipRegulador))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtIdTsitcont = New System.Windows.Forms.TextBox()
        Me.txtIdTreltc = New System.Windows.Forms.TextBox()
        Me.txtIdTreltp = New System.Windows.Forms.TextBox()
        Me.txtIdTcor = New System.Windows.Forms.TextBox()
        Me.txtIdTfascon_s = New System.Windows.Forms.TextBox()
        Me.txtIdTfascon_p = New System.Windows.Forms.TextBox()
        Me.txtIdTregu = New System.Windows.Forms.TextBox()
        Me.txtIdTpotaprt = New System.Windows.Forms.TextBox()
        Me.btLimparSituacaoContabil = New System.Windows.Forms.Button()
        Me.btLimparTransformadorCorrente = New System.Windows.Forms.Button()
        Me.btLimparTransformadorPotencial = New System.Windows.Forms.Button()
        Me.btLimparCorrenteNominal = New System.Windows.Forms.Button()
        Me.btLimparFasesSec = New System.Windows.Forms.Button()
        Me.btLimparFasesPrim = New System.Windows.Forms.Button()
        Me.btLimparTipoRegulador = New System.Windows.Forms.Button()
        Me.btLimparPotenciaNominal = New System.Windows.Forms.Button()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblEne_12 = New System.Windows.Forms.Label()
        Me.txtEne_12 = New System.Windows.Forms.TextBox()
        Me.lblEne_11 = New System.Windows.Forms.Label()
        Me.txtEne_11 = New System.Windows.Forms.TextBox()
        Me.lblEne_10 = New System.Windows.Forms.Label()
        Me.txtEne_10 = New System.Windows.Forms.TextBox()
        Me.lblEne_09 = New System.Windows.Forms.Label()
        Me.txtEne_09 = New System.Windows.Forms.TextBox()
        Me.lblEne_06 = New System.Windows.Forms.Label()
        Me.txtEne_06 = New System.Windows.Forms.TextBox()
        Me.lblEne_03 = New System.Windows.Forms.Label()
        Me.txtEne_03 = New System.Windows.Forms.TextBox()
        Me.lblEne_08 = New System.Windows.Forms.Label()
        Me.txtEne_08 = New System.Windows.Forms.TextBox()
        Me.lblEne_05 = New System.Windows.Forms.Label()
        Me.txtEne_05 = New System.Windows.Forms.TextBox()
        Me.lblEne_02 = New System.Windows.Forms.Label()
        Me.txtEne_02 = New System.Windows.Forms.TextBox()
        Me.lblEne_07 = New System.Windows.Forms.Label()
        Me.txtEne_07 = New System.Windows.Forms.TextBox()
        Me.lblEne_04 = New System.Windows.Forms.Label()
        Me.txtEne_04 = New System.Windows.Forms.TextBox()
        Me.lblEne_01 = New System.Windows.Forms.Label()
        Me.txtEne_01 = New System.Windows.Forms.TextBox()
        Me.lblXhl = New System.Windows.Forms.Label()
        Me.txtXhl = New System.Windows.Forms.TextBox()
        Me.lblR = New System.Windows.Forms.Label()
        Me.txtR = New System.Windows.Forms.TextBox()
        Me.lblPer_tot = New System.Windows.Forms.Label()
        Me.txtPer_tot = New System.Windows.Forms.TextBox()
        Me.lblPer_fer = New System.Windows.Forms.Label()
        Me.txtPer_fer = New System.Windows.Forms.TextBox()
        Me.lblDat_imo = New System.Windows.Forms.Label()
        Me.dtpDat_imo = New System.Windows.Forms.DateTimePicker()
        Me.lblDescrTsitcont = New System.Windows.Forms.Label()
        Me.txtDescrTsitcont = New System.Windows.Forms.TextBox()
        Me.btLocalizaSituacaoContabil = New System.Windows.Forms.Button()
        Me.txtCodIdTsitcont = New System.Windows.Forms.TextBox()
        Me.lblCodIdTsitcont = New System.Windows.Forms.Label()
        Me.lblIduc = New System.Windows.Forms.Label()
        Me.txtIduc = New System.Windows.Forms.TextBox()
        Me.lblA6 = New System.Windows.Forms.Label()
        Me.txtA6 = New System.Windows.Forms.TextBox()
        Me.lblA5 = New System.Windows.Forms.Label()
        Me.txtA5 = New System.Windows.Forms.TextBox()
        Me.lblA4 = New System.Windows.Forms.Label()
        Me.txtA4 = New System.Windows.Forms.TextBox()
        Me.lblA3 = New System.Windows.Forms.Label()
        Me.txtA3 = New System.Windows.Forms.TextBox()
        Me.lblA2 = New System.Windows.Forms.Label()
        Me.txtA2 = New System.Windows.Forms.TextBox()
        Me.lblA1 = New System.Windows.Forms.Label()
        Me.txtA1 = New System.Windows.Forms.TextBox()
        Me.lblTuc = New System.Windows.Forms.Label()
        Me.txtTuc = New System.Windows.Forms.TextBox()
        Me.lblCm = New System.Windows.Forms.Label()
        Me.txtCm = New System.Windows.Forms.TextBox()
        Me.lblTi = New System.Windows.Forms.Label()
        Me.txtTi = New System.Windows.Forms.TextBox()
        Me.lblOdi = New System.Windows.Forms.Label()
        Me.txtOdi = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblDescrTreltc = New System.Windows.Forms.Label()
        Me.lblCodIdTreltc = New System.Windows.Forms.Label()
        Me.txtDescrTreltc = New System.Windows.Forms.TextBox()
        Me.btLocalizaTransformadorCorrente = New System.Windows.Forms.Button()
        Me.txtCodIdTreltc = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblDescrTreltp = New System.Windows.Forms.Label()
        Me.lblCodIdTreltp = New System.Windows.Forms.Label()
        Me.txtDescrTreltp = New System.Windows.Forms.TextBox()
        Me.btLocalizaTransformadorPotencial = New System.Windows.Forms.Button()
        Me.txtCodIdTreltp = New System.Windows.Forms.TextBox()
        Me.lblDescrTcor = New System.Windows.Forms.Label()
        Me.txtDescrTcor = New System.Windows.Forms.TextBox()
        Me.lblCorrTcor = New System.Windows.Forms.Label()
        Me.txtCorrTcor = New System.Windows.Forms.TextBox()
        Me.btLocalizaCorrenteNominal = New System.Windows.Forms.Button()
        Me.txtCodIdTcor = New System.Windows.Forms.TextBox()
        Me.lblCodIdTcor = New System.Windows.Forms.Label()
        Me.lblFasesTfascon_s = New System.Windows.Forms.Label()
        Me.txtFasesTfascon_s = New System.Windows.Forms.TextBox()
        Me.lblQuant_fiosTfascon_s = New System.Windows.Forms.Label()
        Me.lblCodIdTfascon_s = New System.Windows.Forms.Label()
        Me.txtQuant_fiosTfascon_s = New System.Windows.Forms.TextBox()
        Me.btLocalizaFasesSec = New System.Windows.Forms.Button()
        Me.txtCodIdTfascon_s = New System.Windows.Forms.TextBox()
        Me.lblFasesTfascon_p = New System.Windows.Forms.Label()
        Me.txtFasesTfascon_p = New System.Windows.Forms.TextBox()
        Me.lblQuant_fiosTfascon_p = New System.Windows.Forms.Label()
        Me.lblCodIdTfascon_p = New System.Windows.Forms.Label()
        Me.txtQuant_fiosTfascon_p = New System.Windows.Forms.TextBox()
        Me.btLocalizaFasesPrim = New System.Windows.Forms.Button()
        Me.txtCodIdTfascon_p = New System.Windows.Forms.TextBox()
        Me.lblTen_reg = New System.Windows.Forms.Label()
        Me.txtTen_reg = New System.Windows.Forms.TextBox()
        Me.lblDescrTregu = New System.Windows.Forms.Label()
        Me.lblCodIdTregu = New System.Windows.Forms.Label()
        Me.txtDescrTregu = New System.Windows.Forms.TextBox()
        Me.btLocalizaTipoRegulador = New System.Windows.Forms.Button()
        Me.txtCodIdTregu = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDescrTpotaprt = New System.Windows.Forms.Label()
        Me.txtDescrTpotaprt = New System.Windows.Forms.TextBox()
        Me.lblPotTpotaprt = New System.Windows.Forms.Label()
        Me.txtPotTpotaprt = New System.Windows.Forms.TextBox()
        Me.btLocalizaPotenciaNominal = New System.Windows.Forms.Button()
        Me.txtCodIdTpotaprt = New System.Windows.Forms.TextBox()
        Me.lblCodIdTpotaprt = New System.Windows.Forms.Label()
        Me.lblPac_2 = New System.Windows.Forms.Label()
        Me.txtPac_2 = New System.Windows.Forms.TextBox()
        Me.lblPac_1 = New System.Windows.Forms.Label()
        Me.txtPac_1 = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(975, 54)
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
        Me.GroupBox1.Controls.Add(Me.txtIdTsitcont)
        Me.GroupBox1.Controls.Add(Me.txtIdTreltc)
        Me.GroupBox1.Controls.Add(Me.txtIdTreltp)
        Me.GroupBox1.Controls.Add(Me.txtIdTcor)
        Me.GroupBox1.Controls.Add(Me.txtIdTfascon_s)
        Me.GroupBox1.Controls.Add(Me.txtIdTfascon_p)
        Me.GroupBox1.Controls.Add(Me.txtIdTregu)
        Me.GroupBox1.Controls.Add(Me.txtIdTpotaprt)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoContabil)
        Me.GroupBox1.Controls.Add(Me.btLimparTransformadorCorrente)
        Me.GroupBox1.Controls.Add(Me.btLimparTransformadorPotencial)
        Me.GroupBox1.Controls.Add(Me.btLimparCorrenteNominal)
        Me.GroupBox1.Controls.Add(Me.btLimparFasesSec)
        Me.GroupBox1.Controls.Add(Me.btLimparFasesPrim)
        Me.GroupBox1.Controls.Add(Me.btLimparTipoRegulador)
        Me.GroupBox1.Controls.Add(Me.btLimparPotenciaNominal)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.lblEne_12)
        Me.GroupBox1.Controls.Add(Me.txtEne_12)
        Me.GroupBox1.Controls.Add(Me.lblEne_11)
        Me.GroupBox1.Controls.Add(Me.txtEne_11)
        Me.GroupBox1.Controls.Add(Me.lblEne_10)
        Me.GroupBox1.Controls.Add(Me.txtEne_10)
        Me.GroupBox1.Controls.Add(Me.lblEne_09)
        Me.GroupBox1.Controls.Add(Me.txtEne_09)
        Me.GroupBox1.Controls.Add(Me.lblEne_06)
        Me.GroupBox1.Controls.Add(Me.txtEne_06)
        Me.GroupBox1.Controls.Add(Me.lblEne_03)
        Me.GroupBox1.Controls.Add(Me.txtEne_03)
        Me.GroupBox1.Controls.Add(Me.lblEne_08)
        Me.GroupBox1.Controls.Add(Me.txtEne_08)
        Me.GroupBox1.Controls.Add(Me.lblEne_05)
        Me.GroupBox1.Controls.Add(Me.txtEne_05)
        Me.GroupBox1.Controls.Add(Me.lblEne_02)
        Me.GroupBox1.Controls.Add(Me.txtEne_02)
        Me.GroupBox1.Controls.Add(Me.lblEne_07)
        Me.GroupBox1.Controls.Add(Me.txtEne_07)
        Me.GroupBox1.Controls.Add(Me.lblEne_04)
        Me.GroupBox1.Controls.Add(Me.txtEne_04)
        Me.GroupBox1.Controls.Add(Me.lblEne_01)
        Me.GroupBox1.Controls.Add(Me.txtEne_01)
        Me.GroupBox1.Controls.Add(Me.lblXhl)
        Me.GroupBox1.Controls.Add(Me.txtXhl)
        Me.GroupBox1.Controls.Add(Me.lblR)
        Me.GroupBox1.Controls.Add(Me.txtR)
        Me.GroupBox1.Controls.Add(Me.lblPer_tot)
        Me.GroupBox1.Controls.Add(Me.txtPer_tot)
        Me.GroupBox1.Controls.Add(Me.lblPer_fer)
        Me.GroupBox1.Controls.Add(Me.txtPer_fer)
        Me.GroupBox1.Controls.Add(Me.lblDat_imo)
        Me.GroupBox1.Controls.Add(Me.dtpDat_imo)
        Me.GroupBox1.Controls.Add(Me.lblDescrTsitcont)
        Me.GroupBox1.Controls.Add(Me.txtDescrTsitcont)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSituacaoContabil)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTsitcont)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTsitcont)
        Me.GroupBox1.Controls.Add(Me.lblIduc)
        Me.GroupBox1.Controls.Add(Me.txtIduc)
        Me.GroupBox1.Controls.Add(Me.lblA6)
        Me.GroupBox1.Controls.Add(Me.txtA6)
        Me.GroupBox1.Controls.Add(Me.lblA5)
        Me.GroupBox1.Controls.Add(Me.txtA5)
        Me.GroupBox1.Controls.Add(Me.lblA4)
        Me.GroupBox1.Controls.Add(Me.txtA4)
        Me.GroupBox1.Controls.Add(Me.lblA3)
        Me.GroupBox1.Controls.Add(Me.txtA3)
        Me.GroupBox1.Controls.Add(Me.lblA2)
        Me.GroupBox1.Controls.Add(Me.txtA2)
        Me.GroupBox1.Controls.Add(Me.lblA1)
        Me.GroupBox1.Controls.Add(Me.txtA1)
        Me.GroupBox1.Controls.Add(Me.lblTuc)
        Me.GroupBox1.Controls.Add(Me.txtTuc)
        Me.GroupBox1.Controls.Add(Me.lblCm)
        Me.GroupBox1.Controls.Add(Me.txtCm)
        Me.GroupBox1.Controls.Add(Me.lblTi)
        Me.GroupBox1.Controls.Add(Me.txtTi)
        Me.GroupBox1.Controls.Add(Me.lblOdi)
        Me.GroupBox1.Controls.Add(Me.txtOdi)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.lblDescrTreltc)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTreltc)
        Me.GroupBox1.Controls.Add(Me.txtDescrTreltc)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTransformadorCorrente)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTreltc)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.lblDescrTreltp)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTreltp)
        Me.GroupBox1.Controls.Add(Me.txtDescrTreltp)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTransformadorPotencial)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTreltp)
        Me.GroupBox1.Controls.Add(Me.lblDescrTcor)
        Me.GroupBox1.Controls.Add(Me.txtDescrTcor)
        Me.GroupBox1.Controls.Add(Me.lblCorrTcor)
        Me.GroupBox1.Controls.Add(Me.txtCorrTcor)
        Me.GroupBox1.Controls.Add(Me.btLocalizaCorrenteNominal)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTcor)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTcor)
        Me.GroupBox1.Controls.Add(Me.lblFasesTfascon_s)
        Me.GroupBox1.Controls.Add(Me.txtFasesTfascon_s)
        Me.GroupBox1.Controls.Add(Me.lblQuant_fiosTfascon_s)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTfascon_s)
        Me.GroupBox1.Controls.Add(Me.txtQuant_fiosTfascon_s)
        Me.GroupBox1.Controls.Add(Me.btLocalizaFasesSec)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTfascon_s)
        Me.GroupBox1.Controls.Add(Me.lblFasesTfascon_p)
        Me.GroupBox1.Controls.Add(Me.txtFasesTfascon_p)
        Me.GroupBox1.Controls.Add(Me.lblQuant_fiosTfascon_p)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTfascon_p)
        Me.GroupBox1.Controls.Add(Me.txtQuant_fiosTfascon_p)
        Me.GroupBox1.Controls.Add(Me.btLocalizaFasesPrim)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTfascon_p)
        Me.GroupBox1.Controls.Add(Me.lblTen_reg)
        Me.GroupBox1.Controls.Add(Me.txtTen_reg)
        Me.GroupBox1.Controls.Add(Me.lblDescrTregu)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTregu)
        Me.GroupBox1.Controls.Add(Me.txtDescrTregu)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTipoRegulador)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTregu)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.lblDescrTpotaprt)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpotaprt)
        Me.GroupBox1.Controls.Add(Me.lblPotTpotaprt)
        Me.GroupBox1.Controls.Add(Me.txtPotTpotaprt)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPotenciaNominal)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpotaprt)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpotaprt)
        Me.GroupBox1.Controls.Add(Me.lblPac_2)
        Me.GroupBox1.Controls.Add(Me.txtPac_2)
        Me.GroupBox1.Controls.Add(Me.lblPac_1)
        Me.GroupBox1.Controls.Add(Me.txtPac_1)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(951, 587)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Equipamento Regulador"
        '
        'txtIdTsitcont
        '
        Me.txtIdTsitcont.Enabled = False
        Me.txtIdTsitcont.Location = New System.Drawing.Point(961, 399)
        Me.txtIdTsitcont.Name = "txtIdTsitcont"
        Me.txtIdTsitcont.ReadOnly = True
        Me.txtIdTsitcont.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitcont.TabIndex = 398
        Me.txtIdTsitcont.TabStop = False
        Me.txtIdTsitcont.Visible = False
        '
        'txtIdTreltc
        '
        Me.txtIdTreltc.Enabled = False
        Me.txtIdTreltc.Location = New System.Drawing.Point(961, 275)
        Me.txtIdTreltc.Name = "txtIdTreltc"
        Me.txtIdTreltc.ReadOnly = True
        Me.txtIdTreltc.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTreltc.TabIndex = 397
        Me.txtIdTreltc.TabStop = False
        Me.txtIdTreltc.Visible = False
        '
        'txtIdTreltp
        '
        Me.txtIdTreltp.Enabled = False
        Me.txtIdTreltp.Location = New System.Drawing.Point(961, 246)
        Me.txtIdTreltp.Name = "txtIdTreltp"
        Me.txtIdTreltp.ReadOnly = True
        Me.txtIdTreltp.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTreltp.TabIndex = 396
        Me.txtIdTreltp.TabStop = False
        Me.txtIdTreltp.Visible = False
        '
        'txtIdTcor
        '
        Me.txtIdTcor.Enabled = False
        Me.txtIdTcor.Location = New System.Drawing.Point(961, 217)
        Me.txtIdTcor.Name = "txtIdTcor"
        Me.txtIdTcor.ReadOnly = True
        Me.txtIdTcor.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTcor.TabIndex = 395
        Me.txtIdTcor.TabStop = False
        Me.txtIdTcor.Visible = False
        '
        'txtIdTfascon_s
        '
        Me.txtIdTfascon_s.Enabled = False
        Me.txtIdTfascon_s.Location = New System.Drawing.Point(961, 182)
        Me.txtIdTfascon_s.Name = "txtIdTfascon_s"
        Me.txtIdTfascon_s.ReadOnly = True
        Me.txtIdTfascon_s.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon_s.TabIndex = 394
        Me.txtIdTfascon_s.TabStop = False
        Me.txtIdTfascon_s.Visible = False
        '
        'txtIdTfascon_p
        '
        Me.txtIdTfascon_p.Enabled = False
        Me.txtIdTfascon_p.Location = New System.Drawing.Point(961, 153)
        Me.txtIdTfascon_p.Name = "txtIdTfascon_p"
        Me.txtIdTfascon_p.ReadOnly = True
        Me.txtIdTfascon_p.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon_p.TabIndex = 393
        Me.txtIdTfascon_p.TabStop = False
        Me.txtIdTfascon_p.Visible = False
        '
        'txtIdTregu
        '
        Me.txtIdTregu.Enabled = False
        Me.txtIdTregu.Location = New System.Drawing.Point(961, 117)
        Me.txtIdTregu.Name = "txtIdTregu"
        Me.txtIdTregu.ReadOnly = True
        Me.txtIdTregu.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTregu.TabIndex = 392
        Me.txtIdTregu.TabStop = False
        Me.txtIdTregu.Visible = False
        '
        'txtIdTpotaprt
        '
        Me.txtIdTpotaprt.Enabled = False
        Me.txtIdTpotaprt.Location = New System.Drawing.Point(961, 88)
        Me.txtIdTpotaprt.Name = "txtIdTpotaprt"
        Me.txtIdTpotaprt.ReadOnly = True
        Me.txtIdTpotaprt.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTpotaprt.TabIndex = 391
        Me.txtIdTpotaprt.TabStop = False
        Me.txtIdTpotaprt.Visible = False
        '
        'btLimparSituacaoContabil
        '
        Me.btLimparSituacaoContabil.Image = CType(resources.GetObject("btLimparSituacaoContabil.Image"), System.Drawing.Image)
        Me.btLimparSituacaoContabil.Location = New System.Drawing.Point(312, 398)
        Me.btLimparSituacaoContabil.Name = "btLimparSituacaoContabil"
        Me.btLimparSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoContabil.TabIndex = 41
        Me.btLimparSituacaoContabil.UseVisualStyleBackColor = True
        '
        'btLimparTransformadorCorrente
        '
        Me.btLimparTransformadorCorrente.Image = CType(resources.GetObject("btLimparTransformadorCorrente.Image"), System.Drawing.Image)
        Me.btLimparTransformadorCorrente.Location = New System.Drawing.Point(312, 275)
        Me.btLimparTransformadorCorrente.Name = "btLimparTransformadorCorrente"
        Me.btLimparTransformadorCorrente.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTransformadorCorrente.TabIndex = 26
        Me.btLimparTransformadorCorrente.UseVisualStyleBackColor = True
        '
        'btLimparTransformadorPotencial
        '
        Me.btLimparTransformadorPotencial.Image = CType(resources.GetObject("btLimparTransformadorPotencial.Image"), System.Drawing.Image)
        Me.btLimparTransformadorPotencial.Location = New System.Drawing.Point(312, 246)
        Me.btLimparTransformadorPotencial.Name = "btLimparTransformadorPotencial"
        Me.btLimparTransformadorPotencial.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTransformadorPotencial.TabIndex = 23
        Me.btLimparTransformadorPotencial.UseVisualStyleBackColor = True
        '
        'btLimparCorrenteNominal
        '
        Me.btLimparCorrenteNominal.Image = CType(resources.GetObject("btLimparCorrenteNominal.Image"), System.Drawing.Image)
        Me.btLimparCorrenteNominal.Location = New System.Drawing.Point(312, 217)
        Me.btLimparCorrenteNominal.Name = "btLimparCorrenteNominal"
        Me.btLimparCorrenteNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLimparCorrenteNominal.TabIndex = 20
        Me.btLimparCorrenteNominal.UseVisualStyleBackColor = True
        '
        'btLimparFasesSec
        '
        Me.btLimparFasesSec.Image = CType(resources.GetObject("btLimparFasesSec.Image"), System.Drawing.Image)
        Me.btLimparFasesSec.Location = New System.Drawing.Point(312, 181)
        Me.btLimparFasesSec.Name = "btLimparFasesSec"
        Me.btLimparFasesSec.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesSec.TabIndex = 17
        Me.btLimparFasesSec.UseVisualStyleBackColor = True
        '
        'btLimparFasesPrim
        '
        Me.btLimparFasesPrim.Image = CType(resources.GetObject("btLimparFasesPrim.Image"), System.Drawing.Image)
        Me.btLimparFasesPrim.Location = New System.Drawing.Point(312, 152)
        Me.btLimparFasesPrim.Name = "btLimparFasesPrim"
        Me.btLimparFasesPrim.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesPrim.TabIndex = 14
        Me.btLimparFasesPrim.UseVisualStyleBackColor = True
        '
        'btLimparTipoRegulador
        '
        Me.btLimparTipoRegulador.Image = CType(resources.GetObject("btLimparTipoRegulador.Image"), System.Drawing.Image)
        Me.btLimparTipoRegulador.Location = New System.Drawing.Point(312, 116)
        Me.btLimparTipoRegulador.Name = "btLimparTipoRegulador"
        Me.btLimparTipoRegulador.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTipoRegulador.TabIndex = 11
        Me.btLimparTipoRegulador.UseVisualStyleBackColor = True
        '
        'btLimparPotenciaNominal
        '
        Me.btLimparPotenciaNominal.Image = CType(resources.GetObject("btLimparPotenciaNominal.Image"), System.Drawing.Image)
        Me.btLimparPotenciaNominal.Location = New System.Drawing.Point(312, 87)
        Me.btLimparPotenciaNominal.Name = "btLimparPotenciaNominal"
        Me.btLimparPotenciaNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPotenciaNominal.TabIndex = 8
        Me.btLimparPotenciaNominal.UseVisualStyleBackColor = True
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(216, 549)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(720, 23)
        Me.txtDescr.TabIndex = 58
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(121, 553)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 382
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Location = New System.Drawing.Point(19, 456)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(917, 1)
        Me.Panel5.TabIndex = 380
        '
        'lblEne_12
        '
        Me.lblEne_12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_12.AutoSize = True
        Me.lblEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_12.Location = New System.Drawing.Point(727, 525)
        Me.lblEne_12.Name = "lblEne_12"
        Me.lblEne_12.Size = New System.Drawing.Size(133, 15)
        Me.lblEne_12.TabIndex = 379
        Me.lblEne_12.Text = "kWh Estim. 12º Período:"
        Me.lblEne_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_12
        '
        Me.txtEne_12.AccessibleDescription = "kWh Estim. 12º Período"
        Me.txtEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_12.Location = New System.Drawing.Point(866, 521)
        Me.txtEne_12.MaxLength = 14
        Me.txtEne_12.Name = "txtEne_12"
        Me.txtEne_12.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_12.TabIndex = 57
        Me.txtEne_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_11
        '
        Me.lblEne_11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_11.AutoSize = True
        Me.lblEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_11.Location = New System.Drawing.Point(512, 525)
        Me.lblEne_11.Name = "lblEne_11"
        Me.lblEne_11.Size = New System.Drawing.Size(133, 15)
        Me.lblEne_11.TabIndex = 378
        Me.lblEne_11.Text = "kWh Estim. 11º Período:"
        Me.lblEne_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_11
        '
        Me.txtEne_11.AccessibleDescription = "kWh Estim. 11º Período"
        Me.txtEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_11.Location = New System.Drawing.Point(651, 521)
        Me.txtEne_11.MaxLength = 14
        Me.txtEne_11.Name = "txtEne_11"
        Me.txtEne_11.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_11.TabIndex = 56
        Me.txtEne_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_10
        '
        Me.lblEne_10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_10.AutoSize = True
        Me.lblEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_10.Location = New System.Drawing.Point(292, 525)
        Me.lblEne_10.Name = "lblEne_10"
        Me.lblEne_10.Size = New System.Drawing.Size(133, 15)
        Me.lblEne_10.TabIndex = 377
        Me.lblEne_10.Text = "kWh Estim. 10º Período:"
        Me.lblEne_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_10
        '
        Me.txtEne_10.AccessibleDescription = "kWh Estim. 10º Período"
        Me.txtEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_10.Location = New System.Drawing.Point(431, 521)
        Me.txtEne_10.MaxLength = 14
        Me.txtEne_10.Name = "txtEne_10"
        Me.txtEne_10.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_10.TabIndex = 55
        Me.txtEne_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_09
        '
        Me.lblEne_09.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_09.AutoSize = True
        Me.lblEne_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_09.Location = New System.Drawing.Point(85, 525)
        Me.lblEne_09.Name = "lblEne_09"
        Me.lblEne_09.Size = New System.Drawing.Size(127, 15)
        Me.lblEne_09.TabIndex = 376
        Me.lblEne_09.Text = "kWh Estim. 9º Período:"
        Me.lblEne_09.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_09
        '
        Me.txtEne_09.AccessibleDescription = "kWh Estim. 9º Período"
        Me.txtEne_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_09.Location = New System.Drawing.Point(216, 521)
        Me.txtEne_09.MaxLength = 14
        Me.txtEne_09.Name = "txtEne_09"
        Me.txtEne_09.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_09.TabIndex = 54
        Me.txtEne_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_06
        '
        Me.lblEne_06.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_06.AutoSize = True
        Me.lblEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_06.Location = New System.Drawing.Point(298, 496)
        Me.lblEne_06.Name = "lblEne_06"
        Me.lblEne_06.Size = New System.Drawing.Size(127, 15)
        Me.lblEne_06.TabIndex = 375
        Me.lblEne_06.Text = "kWh Estim. 6º Período:"
        Me.lblEne_06.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_06
        '
        Me.txtEne_06.AccessibleDescription = "kWh Estim. 6º Período"
        Me.txtEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_06.Location = New System.Drawing.Point(431, 492)
        Me.txtEne_06.MaxLength = 14
        Me.txtEne_06.Name = "txtEne_06"
        Me.txtEne_06.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_06.TabIndex = 51
        Me.txtEne_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_03
        '
        Me.lblEne_03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_03.AutoSize = True
        Me.lblEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_03.Location = New System.Drawing.Point(518, 467)
        Me.lblEne_03.Name = "lblEne_03"
        Me.lblEne_03.Size = New System.Drawing.Size(127, 15)
        Me.lblEne_03.TabIndex = 374
        Me.lblEne_03.Text = "kWh Estim. 3º Período:"
        Me.lblEne_03.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_03
        '
        Me.txtEne_03.AccessibleDescription = "kWh Estim. 3º Período"
        Me.txtEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_03.Location = New System.Drawing.Point(651, 463)
        Me.txtEne_03.MaxLength = 14
        Me.txtEne_03.Name = "txtEne_03"
        Me.txtEne_03.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_03.TabIndex = 48
        Me.txtEne_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_08
        '
        Me.lblEne_08.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_08.AutoSize = True
        Me.lblEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_08.Location = New System.Drawing.Point(733, 496)
        Me.lblEne_08.Name = "lblEne_08"
        Me.lblEne_08.Size = New System.Drawing.Size(127, 15)
        Me.lblEne_08.TabIndex = 373
        Me.lblEne_08.Text = "kWh Estim. 8º Período:"
        Me.lblEne_08.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_08
        '
        Me.txtEne_08.AccessibleDescription = "kWh Estim. 8º Período"
        Me.txtEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_08.Location = New System.Drawing.Point(866, 492)
        Me.txtEne_08.MaxLength = 14
        Me.txtEne_08.Name = "txtEne_08"
        Me.txtEne_08.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_08.TabIndex = 53
        Me.txtEne_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_05
        '
        Me.lblEne_05.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_05.AutoSize = True
        Me.lblEne_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_05.Location = New System.Drawing.Point(83, 496)
        Me.lblEne_05.Name = "lblEne_05"
        Me.lblEne_05.Size = New System.Drawing.Size(127, 15)
        Me.lblEne_05.TabIndex = 372
        Me.lblEne_05.Text = "kWh Estim. 5º Período:"
        Me.lblEne_05.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_05
        '
        Me.txtEne_05.AccessibleDescription = "kWh Estim. 5º Período"
        Me.txtEne_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_05.Location = New System.Drawing.Point(216, 492)
        Me.txtEne_05.MaxLength = 14
        Me.txtEne_05.Name = "txtEne_05"
        Me.txtEne_05.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_05.TabIndex = 50
        Me.txtEne_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_02
        '
        Me.lblEne_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_02.AutoSize = True
        Me.lblEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_02.Location = New System.Drawing.Point(298, 467)
        Me.lblEne_02.Name = "lblEne_02"
        Me.lblEne_02.Size = New System.Drawing.Size(127, 15)
        Me.lblEne_02.TabIndex = 371
        Me.lblEne_02.Text = "kWh Estim. 2º Período:"
        Me.lblEne_02.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_02
        '
        Me.txtEne_02.AccessibleDescription = "kWh Estim. 2º Período"
        Me.txtEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_02.Location = New System.Drawing.Point(431, 463)
        Me.txtEne_02.MaxLength = 14
        Me.txtEne_02.Name = "txtEne_02"
        Me.txtEne_02.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_02.TabIndex = 47
        Me.txtEne_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_07
        '
        Me.lblEne_07.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_07.AutoSize = True
        Me.lblEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_07.Location = New System.Drawing.Point(518, 496)
        Me.lblEne_07.Name = "lblEne_07"
        Me.lblEne_07.Size = New System.Drawing.Size(127, 15)
        Me.lblEne_07.TabIndex = 370
        Me.lblEne_07.Text = "kWh Estim. 7º Período:"
        Me.lblEne_07.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_07
        '
        Me.txtEne_07.AccessibleDescription = "kWh Estim. 7º Período"
        Me.txtEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_07.Location = New System.Drawing.Point(651, 492)
        Me.txtEne_07.MaxLength = 14
        Me.txtEne_07.Name = "txtEne_07"
        Me.txtEne_07.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_07.TabIndex = 52
        Me.txtEne_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_04
        '
        Me.lblEne_04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_04.AutoSize = True
        Me.lblEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_04.Location = New System.Drawing.Point(733, 467)
        Me.lblEne_04.Name = "lblEne_04"
        Me.lblEne_04.Size = New System.Drawing.Size(127, 15)
        Me.lblEne_04.TabIndex = 369
        Me.lblEne_04.Text = "kWh Estim. 4º Período:"
        Me.lblEne_04.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_04
        '
        Me.txtEne_04.AccessibleDescription = "kWh Estim. 4º Período"
        Me.txtEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_04.Location = New System.Drawing.Point(866, 463)
        Me.txtEne_04.MaxLength = 14
        Me.txtEne_04.Name = "txtEne_04"
        Me.txtEne_04.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_04.TabIndex = 49
        Me.txtEne_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_01
        '
        Me.lblEne_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblEne_01.AutoSize = True
        Me.lblEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_01.Location = New System.Drawing.Point(83, 467)
        Me.lblEne_01.Name = "lblEne_01"
        Me.lblEne_01.Size = New System.Drawing.Size(127, 15)
        Me.lblEne_01.TabIndex = 368
        Me.lblEne_01.Text = "kWh Estim. 1º Período:"
        Me.lblEne_01.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_01
        '
        Me.txtEne_01.AccessibleDescription = "kWh Estim. 1º Período:"
        Me.txtEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_01.Location = New System.Drawing.Point(216, 463)
        Me.txtEne_01.MaxLength = 14
        Me.txtEne_01.Name = "txtEne_01"
        Me.txtEne_01.Size = New System.Drawing.Size(70, 23)
        Me.txtEne_01.TabIndex = 46
        Me.txtEne_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblXhl
        '
        Me.lblXhl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblXhl.AutoSize = True
        Me.lblXhl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXhl.Location = New System.Drawing.Point(689, 431)
        Me.lblXhl.Name = "lblXhl"
        Me.lblXhl.Size = New System.Drawing.Size(194, 15)
        Me.lblXhl.TabIndex = 355
        Me.lblXhl.Text = "Reatância Primário\Secundário (%):"
        Me.lblXhl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtXhl
        '
        Me.txtXhl.AccessibleDescription = "Reatância Primário p\ Secundário (%)"
        Me.txtXhl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXhl.Location = New System.Drawing.Point(885, 427)
        Me.txtXhl.MaxLength = 6
        Me.txtXhl.Name = "txtXhl"
        Me.txtXhl.Size = New System.Drawing.Size(50, 23)
        Me.txtXhl.TabIndex = 45
        Me.txtXhl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblR
        '
        Me.lblR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblR.AutoSize = True
        Me.lblR.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR.Location = New System.Drawing.Point(484, 431)
        Me.lblR.Name = "lblR"
        Me.lblR.Size = New System.Drawing.Size(148, 15)
        Me.lblR.TabIndex = 353
        Me.lblR.Text = "Percentual Resistência (%):"
        Me.lblR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtR
        '
        Me.txtR.AccessibleDescription = "Percentual Resistência (%)"
        Me.txtR.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR.Location = New System.Drawing.Point(633, 427)
        Me.txtR.MaxLength = 6
        Me.txtR.Name = "txtR"
        Me.txtR.Size = New System.Drawing.Size(50, 23)
        Me.txtR.TabIndex = 44
        Me.txtR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPer_tot
        '
        Me.lblPer_tot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblPer_tot.AutoSize = True
        Me.lblPer_tot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPer_tot.Location = New System.Drawing.Point(272, 431)
        Me.lblPer_tot.Name = "lblPer_tot"
        Me.lblPer_tot.Size = New System.Drawing.Size(150, 15)
        Me.lblPer_tot.TabIndex = 352
        Me.lblPer_tot.Text = "Percentual Perda Total (%):"
        Me.lblPer_tot.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPer_tot
        '
        Me.txtPer_tot.AccessibleDescription = "Percentual Perda Total (%)"
        Me.txtPer_tot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPer_tot.Location = New System.Drawing.Point(428, 427)
        Me.txtPer_tot.MaxLength = 6
        Me.txtPer_tot.Name = "txtPer_tot"
        Me.txtPer_tot.Size = New System.Drawing.Size(50, 23)
        Me.txtPer_tot.TabIndex = 43
        Me.txtPer_tot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPer_fer
        '
        Me.lblPer_fer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblPer_fer.AutoSize = True
        Me.lblPer_fer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPer_fer.Location = New System.Drawing.Point(45, 431)
        Me.lblPer_fer.Name = "lblPer_fer"
        Me.lblPer_fer.Size = New System.Drawing.Size(167, 15)
        Me.lblPer_fer.TabIndex = 351
        Me.lblPer_fer.Text = "Percentual Perda no Ferro (%):"
        Me.lblPer_fer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPer_fer
        '
        Me.txtPer_fer.AccessibleDescription = "Percentual Perda no Ferro (%)"
        Me.txtPer_fer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPer_fer.Location = New System.Drawing.Point(216, 427)
        Me.txtPer_fer.MaxLength = 6
        Me.txtPer_fer.Name = "txtPer_fer"
        Me.txtPer_fer.Size = New System.Drawing.Size(50, 23)
        Me.txtPer_fer.TabIndex = 42
        Me.txtPer_fer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDat_imo
        '
        Me.lblDat_imo.AutoSize = True
        Me.lblDat_imo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDat_imo.Location = New System.Drawing.Point(733, 373)
        Me.lblDat_imo.Name = "lblDat_imo"
        Me.lblDat_imo.Size = New System.Drawing.Size(104, 15)
        Me.lblDat_imo.TabIndex = 347
        Me.lblDat_imo.Text = "Data Imobilização:"
        '
        'dtpDat_imo
        '
        Me.dtpDat_imo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDat_imo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDat_imo.Location = New System.Drawing.Point(843, 369)
        Me.dtpDat_imo.Name = "dtpDat_imo"
        Me.dtpDat_imo.Size = New System.Drawing.Size(93, 23)
        Me.dtpDat_imo.TabIndex = 38
        '
        'lblDescrTsitcont
        '
        Me.lblDescrTsitcont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitcont.AutoSize = True
        Me.lblDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitcont.Location = New System.Drawing.Point(347, 402)
        Me.lblDescrTsitcont.Name = "lblDescrTsitcont"
        Me.lblDescrTsitcont.Size = New System.Drawing.Size(157, 15)
        Me.lblDescrTsitcont.TabIndex = 346
        Me.lblDescrTsitcont.Text = "Descrição Situação Contábil:"
        Me.lblDescrTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitcont
        '
        Me.txtDescrTsitcont.AccessibleDescription = "Descrição Situação Contábil"
        Me.txtDescrTsitcont.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitcont.Enabled = False
        Me.txtDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitcont.Location = New System.Drawing.Point(508, 398)
        Me.txtDescrTsitcont.Name = "txtDescrTsitcont"
        Me.txtDescrTsitcont.Size = New System.Drawing.Size(428, 23)
        Me.txtDescrTsitcont.TabIndex = 344
        '
        'btLocalizaSituacaoContabil
        '
        Me.btLocalizaSituacaoContabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoContabil.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoContabil.Location = New System.Drawing.Point(288, 398)
        Me.btLocalizaSituacaoContabil.Name = "btLocalizaSituacaoContabil"
        Me.btLocalizaSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoContabil.TabIndex = 40
        Me.btLocalizaSituacaoContabil.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitcont
        '
        Me.txtCodIdTsitcont.AccessibleDescription = "Código Ref. Situação Contábil"
        Me.txtCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitcont.Location = New System.Drawing.Point(216, 398)
        Me.txtCodIdTsitcont.MaxLength = 3
        Me.txtCodIdTsitcont.Name = "txtCodIdTsitcont"
        Me.txtCodIdTsitcont.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitcont.TabIndex = 39
        '
        'lblCodIdTsitcont
        '
        Me.lblCodIdTsitcont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitcont.AutoSize = True
        Me.lblCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitcont.Location = New System.Drawing.Point(42, 402)
        Me.lblCodIdTsitcont.Name = "lblCodIdTsitcont"
        Me.lblCodIdTsitcont.Size = New System.Drawing.Size(168, 15)
        Me.lblCodIdTsitcont.TabIndex = 345
        Me.lblCodIdTsitcont.Text = "Código Ref. Situação Contábil:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIduc
        '
        Me.lblIduc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblIduc.AutoSize = True
        Me.lblIduc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIduc.Location = New System.Drawing.Point(270, 373)
        Me.lblIduc.Name = "lblIduc"
        Me.lblIduc.Size = New System.Drawing.Size(136, 15)
        Me.lblIduc.TabIndex = 340
        Me.lblIduc.Text = "Código Individualizador:"
        Me.lblIduc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtIduc
        '
        Me.txtIduc.AccessibleDescription = "Código Individualizador"
        Me.txtIduc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIduc.Location = New System.Drawing.Point(412, 369)
        Me.txtIduc.MaxLength = 99
        Me.txtIduc.Name = "txtIduc"
        Me.txtIduc.Size = New System.Drawing.Size(315, 23)
        Me.txtIduc.TabIndex = 37
        '
        'lblA6
        '
        Me.lblA6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblA6.AutoSize = True
        Me.lblA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA6.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA6.Location = New System.Drawing.Point(99, 373)
        Me.lblA6.Name = "lblA6"
        Me.lblA6.Size = New System.Drawing.Size(113, 15)
        Me.lblA6.TabIndex = 339
        Me.lblA6.Text = "Código Atributo A6:"
        Me.lblA6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA6
        '
        Me.txtA6.AccessibleDescription = "Código Atributo A6"
        Me.txtA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA6.Location = New System.Drawing.Point(216, 369)
        Me.txtA6.MaxLength = 2
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(38, 23)
        Me.txtA6.TabIndex = 36
        '
        'lblA5
        '
        Me.lblA5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblA5.AutoSize = True
        Me.lblA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA5.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA5.Location = New System.Drawing.Point(783, 344)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(113, 15)
        Me.lblA5.TabIndex = 338
        Me.lblA5.Text = "Código Atributo A5:"
        Me.lblA5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA5
        '
        Me.txtA5.AccessibleDescription = "Código Atributo A5"
        Me.txtA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA5.Location = New System.Drawing.Point(898, 340)
        Me.txtA5.MaxLength = 2
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(38, 23)
        Me.txtA5.TabIndex = 35
        '
        'lblA4
        '
        Me.lblA4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblA4.AutoSize = True
        Me.lblA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA4.Location = New System.Drawing.Point(608, 344)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(113, 15)
        Me.lblA4.TabIndex = 337
        Me.lblA4.Text = "Código Atributo A4:"
        Me.lblA4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA4
        '
        Me.txtA4.AccessibleDescription = "Código Atributo A4"
        Me.txtA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA4.Location = New System.Drawing.Point(727, 340)
        Me.txtA4.MaxLength = 2
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(38, 23)
        Me.txtA4.TabIndex = 34
        '
        'lblA3
        '
        Me.lblA3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblA3.AutoSize = True
        Me.lblA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA3.Location = New System.Drawing.Point(441, 344)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(113, 15)
        Me.lblA3.TabIndex = 336
        Me.lblA3.Text = "Código Atributo A3:"
        Me.lblA3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA3
        '
        Me.txtA3.AccessibleDescription = "Código Atributo A3"
        Me.txtA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA3.Location = New System.Drawing.Point(560, 340)
        Me.txtA3.MaxLength = 2
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(38, 23)
        Me.txtA3.TabIndex = 33
        '
        'lblA2
        '
        Me.lblA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblA2.AutoSize = True
        Me.lblA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA2.Location = New System.Drawing.Point(268, 344)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(113, 15)
        Me.lblA2.TabIndex = 335
        Me.lblA2.Text = "Código Atributo A2:"
        Me.lblA2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA2
        '
        Me.txtA2.AccessibleDescription = "Código Atributo A2"
        Me.txtA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(387, 340)
        Me.txtA2.MaxLength = 2
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(38, 23)
        Me.txtA2.TabIndex = 32
        '
        'lblA1
        '
        Me.lblA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblA1.AutoSize = True
        Me.lblA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA1.Location = New System.Drawing.Point(44, 344)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(166, 15)
        Me.lblA1.TabIndex = 334
        Me.lblA1.Text = "Código Atributo Tipo de Bem:"
        Me.lblA1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA1
        '
        Me.txtA1.AccessibleDescription = "Código Atributo Tipo de Bem"
        Me.txtA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(216, 340)
        Me.txtA1.MaxLength = 2
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(38, 23)
        Me.txtA1.TabIndex = 31
        '
        'lblTuc
        '
        Me.lblTuc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblTuc.AutoSize = True
        Me.lblTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuc.Location = New System.Drawing.Point(750, 315)
        Me.lblTuc.Name = "lblTuc"
        Me.lblTuc.Size = New System.Drawing.Size(146, 15)
        Me.lblTuc.TabIndex = 333
        Me.lblTuc.Text = "Código Unidade Cadastro:"
        Me.lblTuc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTuc
        '
        Me.txtTuc.AccessibleDescription = "Código Unidade Cadastro"
        Me.txtTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTuc.Location = New System.Drawing.Point(898, 311)
        Me.txtTuc.MaxLength = 3
        Me.txtTuc.Name = "txtTuc"
        Me.txtTuc.Size = New System.Drawing.Size(38, 23)
        Me.txtTuc.TabIndex = 30
        '
        'lblCm
        '
        Me.lblCm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCm.AutoSize = True
        Me.lblCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCm.Location = New System.Drawing.Point(554, 315)
        Me.lblCm.Name = "lblCm"
        Me.lblCm.Size = New System.Drawing.Size(136, 15)
        Me.lblCm.TabIndex = 332
        Me.lblCm.Text = "Código Centro Modular:"
        Me.lblCm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCm
        '
        Me.txtCm.AccessibleDescription = "Código Centro Modular"
        Me.txtCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCm.Location = New System.Drawing.Point(697, 311)
        Me.txtCm.MaxLength = 3
        Me.txtCm.Name = "txtCm"
        Me.txtCm.Size = New System.Drawing.Size(38, 23)
        Me.txtCm.TabIndex = 29
        '
        'lblTi
        '
        Me.lblTi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblTi.AutoSize = True
        Me.lblTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTi.Location = New System.Drawing.Point(347, 315)
        Me.lblTi.Name = "lblTi"
        Me.lblTi.Size = New System.Drawing.Size(148, 15)
        Me.lblTi.TabIndex = 331
        Me.lblTi.Text = "Código Tipo de Instalação:"
        Me.lblTi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTi
        '
        Me.txtTi.AccessibleDescription = "Código Tipo de Instalação"
        Me.txtTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTi.Location = New System.Drawing.Point(501, 311)
        Me.txtTi.MaxLength = 2
        Me.txtTi.Name = "txtTi"
        Me.txtTi.Size = New System.Drawing.Size(38, 23)
        Me.txtTi.TabIndex = 28
        '
        'lblOdi
        '
        Me.lblOdi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblOdi.AutoSize = True
        Me.lblOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdi.Location = New System.Drawing.Point(51, 315)
        Me.lblOdi.Name = "lblOdi"
        Me.lblOdi.Size = New System.Drawing.Size(159, 15)
        Me.lblOdi.TabIndex = 330
        Me.lblOdi.Text = "Código Ordem Imobilização:"
        Me.lblOdi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOdi
        '
        Me.txtOdi.AccessibleDescription = "Código Ordem Imobilização"
        Me.txtOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdi.Location = New System.Drawing.Point(216, 311)
        Me.txtOdi.MaxLength = 99
        Me.txtOdi.Name = "txtOdi"
        Me.txtOdi.Size = New System.Drawing.Size(119, 23)
        Me.txtOdi.TabIndex = 27
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(19, 304)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(917, 1)
        Me.Panel4.TabIndex = 318
        '
        'lblDescrTreltc
        '
        Me.lblDescrTreltc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTreltc.AutoSize = True
        Me.lblDescrTreltc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTreltc.Location = New System.Drawing.Point(380, 279)
        Me.lblDescrTreltc.Name = "lblDescrTreltc"
        Me.lblDescrTreltc.Size = New System.Drawing.Size(106, 15)
        Me.lblDescrTreltc.TabIndex = 317
        Me.lblDescrTreltc.Text = "Transfor. Corrente:"
        Me.lblDescrTreltc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTreltc
        '
        Me.lblCodIdTreltc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTreltc.AutoSize = True
        Me.lblCodIdTreltc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTreltc.Location = New System.Drawing.Point(64, 279)
        Me.lblCodIdTreltc.Name = "lblCodIdTreltc"
        Me.lblCodIdTreltc.Size = New System.Drawing.Size(148, 15)
        Me.lblCodIdTreltc.TabIndex = 316
        Me.lblCodIdTreltc.Text = "Código Transfor. Corrente:"
        Me.lblCodIdTreltc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTreltc
        '
        Me.txtDescrTreltc.AccessibleDescription = "Transfor. Corrente"
        Me.txtDescrTreltc.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTreltc.Enabled = False
        Me.txtDescrTreltc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTreltc.Location = New System.Drawing.Point(492, 275)
        Me.txtDescrTreltc.MaxLength = 255
        Me.txtDescrTreltc.Name = "txtDescrTreltc"
        Me.txtDescrTreltc.Size = New System.Drawing.Size(444, 23)
        Me.txtDescrTreltc.TabIndex = 315
        '
        'btLocalizaTransformadorCorrente
        '
        Me.btLocalizaTransformadorCorrente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTransformadorCorrente.Image = My.Resources.Resources.search1
        Me.btLocalizaTransformadorCorrente.Location = New System.Drawing.Point(288, 275)
        Me.btLocalizaTransformadorCorrente.Name = "btLocalizaTransformadorCorrente"
        Me.btLocalizaTransformadorCorrente.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTransformadorCorrente.TabIndex = 25
        Me.btLocalizaTransformadorCorrente.UseVisualStyleBackColor = True
        '
        'txtCodIdTreltc
        '
        Me.txtCodIdTreltc.AccessibleDescription = "Código Transfor. Corrente"
        Me.txtCodIdTreltc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTreltc.Location = New System.Drawing.Point(216, 275)
        Me.txtCodIdTreltc.MaxLength = 3
        Me.txtCodIdTreltc.Name = "txtCodIdTreltc"
        Me.txtCodIdTreltc.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTreltc.TabIndex = 24
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(19, 210)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(917, 1)
        Me.Panel3.TabIndex = 312
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(19, 145)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(917, 1)
        Me.Panel2.TabIndex = 311
        '
        'lblDescrTreltp
        '
        Me.lblDescrTreltp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTreltp.AutoSize = True
        Me.lblDescrTreltp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTreltp.Location = New System.Drawing.Point(377, 250)
        Me.lblDescrTreltp.Name = "lblDescrTreltp"
        Me.lblDescrTreltp.Size = New System.Drawing.Size(109, 15)
        Me.lblDescrTreltp.TabIndex = 310
        Me.lblDescrTreltp.Text = "Transfor. Potencial:"
        Me.lblDescrTreltp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTreltp
        '
        Me.lblCodIdTreltp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTreltp.AutoSize = True
        Me.lblCodIdTreltp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTreltp.Location = New System.Drawing.Point(59, 250)
        Me.lblCodIdTreltp.Name = "lblCodIdTreltp"
        Me.lblCodIdTreltp.Size = New System.Drawing.Size(151, 15)
        Me.lblCodIdTreltp.TabIndex = 309
        Me.lblCodIdTreltp.Text = "Código Transfor. Potencial:"
        Me.lblCodIdTreltp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTreltp
        '
        Me.txtDescrTreltp.AccessibleDescription = "Transfor. Potencial"
        Me.txtDescrTreltp.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTreltp.Enabled = False
        Me.txtDescrTreltp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTreltp.Location = New System.Drawing.Point(492, 246)
        Me.txtDescrTreltp.MaxLength = 255
        Me.txtDescrTreltp.Name = "txtDescrTreltp"
        Me.txtDescrTreltp.Size = New System.Drawing.Size(444, 23)
        Me.txtDescrTreltp.TabIndex = 308
        '
        'btLocalizaTransformadorPotencial
        '
        Me.btLocalizaTransformadorPotencial.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTransformadorPotencial.Image = My.Resources.Resources.search1
        Me.btLocalizaTransformadorPotencial.Location = New System.Drawing.Point(288, 246)
        Me.btLocalizaTransformadorPotencial.Name = "btLocalizaTransformadorPotencial"
        Me.btLocalizaTransformadorPotencial.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTransformadorPotencial.TabIndex = 22
        Me.btLocalizaTransformadorPotencial.UseVisualStyleBackColor = True
        '
        'txtCodIdTreltp
        '
        Me.txtCodIdTreltp.AccessibleDescription = "Código Transfor. Potencial"
        Me.txtCodIdTreltp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTreltp.Location = New System.Drawing.Point(216, 246)
        Me.txtCodIdTreltp.MaxLength = 3
        Me.txtCodIdTreltp.Name = "txtCodIdTreltp"
        Me.txtCodIdTreltp.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTreltp.TabIndex = 21
        '
        'lblDescrTcor
        '
        Me.lblDescrTcor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTcor.AutoSize = True
        Me.lblDescrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTcor.Location = New System.Drawing.Point(589, 221)
        Me.lblDescrTcor.Name = "lblDescrTcor"
        Me.lblDescrTcor.Size = New System.Drawing.Size(126, 15)
        Me.lblDescrTcor.TabIndex = 305
        Me.lblDescrTcor.Text = "Descrição da Corrente:"
        Me.lblDescrTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTcor
        '
        Me.txtDescrTcor.AccessibleDescription = "Descrição Potência Aparente"
        Me.txtDescrTcor.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTcor.Enabled = False
        Me.txtDescrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTcor.Location = New System.Drawing.Point(721, 217)
        Me.txtDescrTcor.MaxLength = 255
        Me.txtDescrTcor.Name = "txtDescrTcor"
        Me.txtDescrTcor.Size = New System.Drawing.Size(215, 23)
        Me.txtDescrTcor.TabIndex = 302
        '
        'lblCorrTcor
        '
        Me.lblCorrTcor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCorrTcor.AutoSize = True
        Me.lblCorrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrTcor.Location = New System.Drawing.Point(411, 221)
        Me.lblCorrTcor.Name = "lblCorrTcor"
        Me.lblCorrTcor.Size = New System.Drawing.Size(75, 15)
        Me.lblCorrTcor.TabIndex = 304
        Me.lblCorrTcor.Text = "Corrente (A):"
        Me.lblCorrTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCorrTcor
        '
        Me.txtCorrTcor.AccessibleDescription = "Potência Aparente (kVA)"
        Me.txtCorrTcor.BackColor = System.Drawing.SystemColors.Control
        Me.txtCorrTcor.Enabled = False
        Me.txtCorrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorrTcor.Location = New System.Drawing.Point(492, 217)
        Me.txtCorrTcor.MaxLength = 11
        Me.txtCorrTcor.Name = "txtCorrTcor"
        Me.txtCorrTcor.Size = New System.Drawing.Size(87, 23)
        Me.txtCorrTcor.TabIndex = 300
        Me.txtCorrTcor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaCorrenteNominal
        '
        Me.btLocalizaCorrenteNominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaCorrenteNominal.Image = My.Resources.Resources.search1
        Me.btLocalizaCorrenteNominal.Location = New System.Drawing.Point(288, 217)
        Me.btLocalizaCorrenteNominal.Name = "btLocalizaCorrenteNominal"
        Me.btLocalizaCorrenteNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaCorrenteNominal.TabIndex = 19
        Me.btLocalizaCorrenteNominal.UseVisualStyleBackColor = True
        '
        'txtCodIdTcor
        '
        Me.txtCodIdTcor.AccessibleDescription = "Código Corrente Nominal "
        Me.txtCodIdTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTcor.Location = New System.Drawing.Point(216, 217)
        Me.txtCodIdTcor.MaxLength = 3
        Me.txtCodIdTcor.Name = "txtCodIdTcor"
        Me.txtCodIdTcor.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTcor.TabIndex = 18
        '
        'lblCodIdTcor
        '
        Me.lblCodIdTcor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTcor.AutoSize = True
        Me.lblCodIdTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTcor.Location = New System.Drawing.Point(63, 221)
        Me.lblCodIdTcor.Name = "lblCodIdTcor"
        Me.lblCodIdTcor.Size = New System.Drawing.Size(147, 15)
        Me.lblCodIdTcor.TabIndex = 303
        Me.lblCodIdTcor.Text = "Código Corrente Nominal:"
        Me.lblCodIdTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFasesTfascon_s
        '
        Me.lblFasesTfascon_s.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon_s.AutoSize = True
        Me.lblFasesTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon_s.Location = New System.Drawing.Point(667, 185)
        Me.lblFasesTfascon_s.Name = "lblFasesTfascon_s"
        Me.lblFasesTfascon_s.Size = New System.Drawing.Size(103, 15)
        Me.lblFasesTfascon_s.TabIndex = 295
        Me.lblFasesTfascon_s.Text = "Quantidade Fases:"
        Me.lblFasesTfascon_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon_s
        '
        Me.txtFasesTfascon_s.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon_s.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon_s.Enabled = False
        Me.txtFasesTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon_s.Location = New System.Drawing.Point(776, 181)
        Me.txtFasesTfascon_s.MaxLength = 11
        Me.txtFasesTfascon_s.Name = "txtFasesTfascon_s"
        Me.txtFasesTfascon_s.Size = New System.Drawing.Size(160, 23)
        Me.txtFasesTfascon_s.TabIndex = 294
        Me.txtFasesTfascon_s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQuant_fiosTfascon_s
        '
        Me.lblQuant_fiosTfascon_s.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblQuant_fiosTfascon_s.AutoSize = True
        Me.lblQuant_fiosTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuant_fiosTfascon_s.Location = New System.Drawing.Point(390, 185)
        Me.lblQuant_fiosTfascon_s.Name = "lblQuant_fiosTfascon_s"
        Me.lblQuant_fiosTfascon_s.Size = New System.Drawing.Size(96, 15)
        Me.lblQuant_fiosTfascon_s.TabIndex = 293
        Me.lblQuant_fiosTfascon_s.Text = "Quantidade Fios:"
        Me.lblQuant_fiosTfascon_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTfascon_s
        '
        Me.lblCodIdTfascon_s.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon_s.AutoSize = True
        Me.lblCodIdTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon_s.Location = New System.Drawing.Point(53, 185)
        Me.lblCodIdTfascon_s.Name = "lblCodIdTfascon_s"
        Me.lblCodIdTfascon_s.Size = New System.Drawing.Size(159, 15)
        Me.lblCodIdTfascon_s.TabIndex = 292
        Me.lblCodIdTfascon_s.Text = "Código Lig. Fase Secundário:"
        Me.lblCodIdTfascon_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuant_fiosTfascon_s
        '
        Me.txtQuant_fiosTfascon_s.AccessibleDescription = "Quantidade Fios"
        Me.txtQuant_fiosTfascon_s.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuant_fiosTfascon_s.Enabled = False
        Me.txtQuant_fiosTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuant_fiosTfascon_s.Location = New System.Drawing.Point(492, 181)
        Me.txtQuant_fiosTfascon_s.MaxLength = 11
        Me.txtQuant_fiosTfascon_s.Name = "txtQuant_fiosTfascon_s"
        Me.txtQuant_fiosTfascon_s.Size = New System.Drawing.Size(161, 23)
        Me.txtQuant_fiosTfascon_s.TabIndex = 291
        Me.txtQuant_fiosTfascon_s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaFasesSec
        '
        Me.btLocalizaFasesSec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesSec.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesSec.Location = New System.Drawing.Point(288, 181)
        Me.btLocalizaFasesSec.Name = "btLocalizaFasesSec"
        Me.btLocalizaFasesSec.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesSec.TabIndex = 16
        Me.btLocalizaFasesSec.UseVisualStyleBackColor = True
        '
        'txtCodIdTfascon_s
        '
        Me.txtCodIdTfascon_s.AccessibleDescription = "Código Lig. Fase Secundário"
        Me.txtCodIdTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon_s.Location = New System.Drawing.Point(216, 181)
        Me.txtCodIdTfascon_s.MaxLength = 4
        Me.txtCodIdTfascon_s.Name = "txtCodIdTfascon_s"
        Me.txtCodIdTfascon_s.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon_s.TabIndex = 15
        '
        'lblFasesTfascon_p
        '
        Me.lblFasesTfascon_p.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon_p.AutoSize = True
        Me.lblFasesTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon_p.Location = New System.Drawing.Point(667, 156)
        Me.lblFasesTfascon_p.Name = "lblFasesTfascon_p"
        Me.lblFasesTfascon_p.Size = New System.Drawing.Size(103, 15)
        Me.lblFasesTfascon_p.TabIndex = 289
        Me.lblFasesTfascon_p.Text = "Quantidade Fases:"
        Me.lblFasesTfascon_p.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon_p
        '
        Me.txtFasesTfascon_p.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon_p.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon_p.Enabled = False
        Me.txtFasesTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon_p.Location = New System.Drawing.Point(776, 152)
        Me.txtFasesTfascon_p.MaxLength = 11
        Me.txtFasesTfascon_p.Name = "txtFasesTfascon_p"
        Me.txtFasesTfascon_p.Size = New System.Drawing.Size(160, 23)
        Me.txtFasesTfascon_p.TabIndex = 288
        Me.txtFasesTfascon_p.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQuant_fiosTfascon_p
        '
        Me.lblQuant_fiosTfascon_p.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblQuant_fiosTfascon_p.AutoSize = True
        Me.lblQuant_fiosTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuant_fiosTfascon_p.Location = New System.Drawing.Point(390, 156)
        Me.lblQuant_fiosTfascon_p.Name = "lblQuant_fiosTfascon_p"
        Me.lblQuant_fiosTfascon_p.Size = New System.Drawing.Size(96, 15)
        Me.lblQuant_fiosTfascon_p.TabIndex = 287
        Me.lblQuant_fiosTfascon_p.Text = "Quantidade Fios:"
        Me.lblQuant_fiosTfascon_p.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTfascon_p
        '
        Me.lblCodIdTfascon_p.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon_p.AutoSize = True
        Me.lblCodIdTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon_p.Location = New System.Drawing.Point(67, 156)
        Me.lblCodIdTfascon_p.Name = "lblCodIdTfascon_p"
        Me.lblCodIdTfascon_p.Size = New System.Drawing.Size(145, 15)
        Me.lblCodIdTfascon_p.TabIndex = 286
        Me.lblCodIdTfascon_p.Text = "Código Lig. Fase Primário:"
        Me.lblCodIdTfascon_p.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuant_fiosTfascon_p
        '
        Me.txtQuant_fiosTfascon_p.AccessibleDescription = "Quantidade Fios"
        Me.txtQuant_fiosTfascon_p.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuant_fiosTfascon_p.Enabled = False
        Me.txtQuant_fiosTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuant_fiosTfascon_p.Location = New System.Drawing.Point(492, 152)
        Me.txtQuant_fiosTfascon_p.MaxLength = 11
        Me.txtQuant_fiosTfascon_p.Name = "txtQuant_fiosTfascon_p"
        Me.txtQuant_fiosTfascon_p.Size = New System.Drawing.Size(161, 23)
        Me.txtQuant_fiosTfascon_p.TabIndex = 285
        Me.txtQuant_fiosTfascon_p.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaFasesPrim
        '
        Me.btLocalizaFasesPrim.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesPrim.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesPrim.Location = New System.Drawing.Point(288, 152)
        Me.btLocalizaFasesPrim.Name = "btLocalizaFasesPrim"
        Me.btLocalizaFasesPrim.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesPrim.TabIndex = 13
        Me.btLocalizaFasesPrim.UseVisualStyleBackColor = True
        '
        'txtCodIdTfascon_p
        '
        Me.txtCodIdTfascon_p.AccessibleDescription = "Código Lig. Fase Primário"
        Me.txtCodIdTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon_p.Location = New System.Drawing.Point(216, 152)
        Me.txtCodIdTfascon_p.MaxLength = 4
        Me.txtCodIdTfascon_p.Name = "txtCodIdTfascon_p"
        Me.txtCodIdTfascon_p.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon_p.TabIndex = 12
        '
        'lblTen_reg
        '
        Me.lblTen_reg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblTen_reg.AutoSize = True
        Me.lblTen_reg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTen_reg.Location = New System.Drawing.Point(597, 55)
        Me.lblTen_reg.Name = "lblTen_reg"
        Me.lblTen_reg.Size = New System.Drawing.Size(153, 15)
        Me.lblTen_reg.TabIndex = 281
        Me.lblTen_reg.Text = "Tensão de Regulação (p.u.):"
        Me.lblTen_reg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTen_reg
        '
        Me.txtTen_reg.AccessibleDescription = "Tensão de Regulação (p.u.)"
        Me.txtTen_reg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTen_reg.Location = New System.Drawing.Point(759, 51)
        Me.txtTen_reg.MaxLength = 14
        Me.txtTen_reg.Name = "txtTen_reg"
        Me.txtTen_reg.Size = New System.Drawing.Size(177, 23)
        Me.txtTen_reg.TabIndex = 5
        Me.txtTen_reg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDescrTregu
        '
        Me.lblDescrTregu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTregu.AutoSize = True
        Me.lblDescrTregu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTregu.Location = New System.Drawing.Point(341, 120)
        Me.lblDescrTregu.Name = "lblDescrTregu"
        Me.lblDescrTregu.Size = New System.Drawing.Size(145, 15)
        Me.lblDescrTregu.TabIndex = 279
        Me.lblDescrTregu.Text = "Descrição Tipo Regulador:"
        Me.lblDescrTregu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTregu
        '
        Me.lblCodIdTregu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTregu.AutoSize = True
        Me.lblCodIdTregu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTregu.Location = New System.Drawing.Point(77, 120)
        Me.lblCodIdTregu.Name = "lblCodIdTregu"
        Me.lblCodIdTregu.Size = New System.Drawing.Size(133, 15)
        Me.lblCodIdTregu.TabIndex = 278
        Me.lblCodIdTregu.Text = "Código Tipo Regulador:"
        Me.lblCodIdTregu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTregu
        '
        Me.txtDescrTregu.AccessibleDescription = "Descrição Tipo Regulador"
        Me.txtDescrTregu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTregu.Enabled = False
        Me.txtDescrTregu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTregu.Location = New System.Drawing.Point(492, 116)
        Me.txtDescrTregu.MaxLength = 255
        Me.txtDescrTregu.Name = "txtDescrTregu"
        Me.txtDescrTregu.Size = New System.Drawing.Size(444, 23)
        Me.txtDescrTregu.TabIndex = 277
        '
        'btLocalizaTipoRegulador
        '
        Me.btLocalizaTipoRegulador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTipoRegulador.Image = My.Resources.Resources.search1
        Me.btLocalizaTipoRegulador.Location = New System.Drawing.Point(288, 116)
        Me.btLocalizaTipoRegulador.Name = "btLocalizaTipoRegulador"
        Me.btLocalizaTipoRegulador.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTipoRegulador.TabIndex = 10
        Me.btLocalizaTipoRegulador.UseVisualStyleBackColor = True
        '
        'txtCodIdTregu
        '
        Me.txtCodIdTregu.AccessibleDescription = "Código Tipo Regulador"
        Me.txtCodIdTregu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTregu.Location = New System.Drawing.Point(216, 116)
        Me.txtCodIdTregu.MaxLength = 2
        Me.txtCodIdTregu.Name = "txtCodIdTregu"
        Me.txtCodIdTregu.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTregu.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(19, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(917, 1)
        Me.Panel1.TabIndex = 274
        '
        'lblDescrTpotaprt
        '
        Me.lblDescrTpotaprt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpotaprt.AutoSize = True
        Me.lblDescrTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpotaprt.Location = New System.Drawing.Point(589, 91)
        Me.lblDescrTpotaprt.Name = "lblDescrTpotaprt"
        Me.lblDescrTpotaprt.Size = New System.Drawing.Size(161, 15)
        Me.lblDescrTpotaprt.TabIndex = 179
        Me.lblDescrTpotaprt.Text = "Descrição Potência Aparente:"
        Me.lblDescrTpotaprt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTpotaprt
        '
        Me.txtDescrTpotaprt.AccessibleDescription = "Descrição Potência Aparente"
        Me.txtDescrTpotaprt.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpotaprt.Enabled = False
        Me.txtDescrTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpotaprt.Location = New System.Drawing.Point(759, 87)
        Me.txtDescrTpotaprt.MaxLength = 255
        Me.txtDescrTpotaprt.Name = "txtDescrTpotaprt"
        Me.txtDescrTpotaprt.Size = New System.Drawing.Size(177, 23)
        Me.txtDescrTpotaprt.TabIndex = 176
        '
        'lblPotTpotaprt
        '
        Me.lblPotTpotaprt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblPotTpotaprt.AutoSize = True
        Me.lblPotTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPotTpotaprt.Location = New System.Drawing.Point(347, 91)
        Me.lblPotTpotaprt.Name = "lblPotTpotaprt"
        Me.lblPotTpotaprt.Size = New System.Drawing.Size(139, 15)
        Me.lblPotTpotaprt.TabIndex = 178
        Me.lblPotTpotaprt.Text = "Potência Aparente (kVA):"
        Me.lblPotTpotaprt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPotTpotaprt
        '
        Me.txtPotTpotaprt.AccessibleDescription = "Potência Aparente (kVA)"
        Me.txtPotTpotaprt.BackColor = System.Drawing.SystemColors.Control
        Me.txtPotTpotaprt.Enabled = False
        Me.txtPotTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPotTpotaprt.Location = New System.Drawing.Point(492, 87)
        Me.txtPotTpotaprt.MaxLength = 11
        Me.txtPotTpotaprt.Name = "txtPotTpotaprt"
        Me.txtPotTpotaprt.Size = New System.Drawing.Size(90, 23)
        Me.txtPotTpotaprt.TabIndex = 174
        Me.txtPotTpotaprt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaPotenciaNominal
        '
        Me.btLocalizaPotenciaNominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPotenciaNominal.Image = My.Resources.Resources.search1
        Me.btLocalizaPotenciaNominal.Location = New System.Drawing.Point(288, 87)
        Me.btLocalizaPotenciaNominal.Name = "btLocalizaPotenciaNominal"
        Me.btLocalizaPotenciaNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPotenciaNominal.TabIndex = 7
        Me.btLocalizaPotenciaNominal.UseVisualStyleBackColor = True
        '
        'txtCodIdTpotaprt
        '
        Me.txtCodIdTpotaprt.AccessibleDescription = "Código Potência Nominal (kVA)"
        Me.txtCodIdTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpotaprt.Location = New System.Drawing.Point(216, 87)
        Me.txtCodIdTpotaprt.MaxLength = 3
        Me.txtCodIdTpotaprt.Name = "txtCodIdTpotaprt"
        Me.txtCodIdTpotaprt.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTpotaprt.TabIndex = 6
        '
        'lblCodIdTpotaprt
        '
        Me.lblCodIdTpotaprt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpotaprt.AutoSize = True
        Me.lblCodIdTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpotaprt.Location = New System.Drawing.Point(33, 91)
        Me.lblCodIdTpotaprt.Name = "lblCodIdTpotaprt"
        Me.lblCodIdTpotaprt.Size = New System.Drawing.Size(179, 15)
        Me.lblCodIdTpotaprt.TabIndex = 177
        Me.lblCodIdTpotaprt.Text = "Código Potência Nominal (kVA):"
        Me.lblCodIdTpotaprt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPac_2
        '
        Me.lblPac_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblPac_2.AutoSize = True
        Me.lblPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_2.Location = New System.Drawing.Point(292, 55)
        Me.lblPac_2.Name = "lblPac_2"
        Me.lblPac_2.Size = New System.Drawing.Size(194, 15)
        Me.lblPac_2.TabIndex = 31
        Me.lblPac_2.Text = "Ponto Acoplam. Comum Elétrico 2:"
        Me.lblPac_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_2
        '
        Me.txtPac_2.AccessibleDescription = "Ponto Acoplam. Comum Elétrico 2"
        Me.txtPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_2.Location = New System.Drawing.Point(492, 51)
        Me.txtPac_2.MaxLength = 20
        Me.txtPac_2.Name = "txtPac_2"
        Me.txtPac_2.Size = New System.Drawing.Size(90, 23)
        Me.txtPac_2.TabIndex = 4
        '
        'lblPac_1
        '
        Me.lblPac_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblPac_1.AutoSize = True
        Me.lblPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_1.Location = New System.Drawing.Point(16, 55)
        Me.lblPac_1.Name = "lblPac_1"
        Me.lblPac_1.Size = New System.Drawing.Size(194, 15)
        Me.lblPac_1.TabIndex = 30
        Me.lblPac_1.Text = "Ponto Acoplam. Comum Elétrico 1:"
        Me.lblPac_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_1
        '
        Me.txtPac_1.AccessibleDescription = "Ponto Acoplam. Comum Elétrico 1"
        Me.txtPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_1.Location = New System.Drawing.Point(216, 51)
        Me.txtPac_1.MaxLength = 20
        Me.txtPac_1.Name = "txtPac_1"
        Me.txtPac_1.Size = New System.Drawing.Size(70, 23)
        Me.txtPac_1.TabIndex = 3
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(492, 22)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(444, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(353, 26)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 29
        Me.lblDist.Text = "Código da Distr. ANEEL:"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCod_id
        '
        Me.lblCod_id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lblCod_id.AutoSize = True
        Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCod_id.Location = New System.Drawing.Point(91, 26)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
        Me.lblCod_id.TabIndex = 28
        Me.lblCod_id.Text = "Código Identificador:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código Identificador"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(216, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(897, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 277
        Me.txtId.TabStop = False
        '
        'frmCadastroEquipRegulador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(975, 656)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroEquipRegulador"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro - Equipamento Regulador"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
