Partial Class frmCadastroEquipTransforSubestação
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroEquipTransforSubestação))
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
        Me.txtIdTten_ter = New System.Windows.Forms.TextBox()
        Me.txtIdTten_sec = New System.Windows.Forms.TextBox()
        Me.txtIdTten_pri = New System.Windows.Forms.TextBox()
        Me.txtIdTfascon = New System.Windows.Forms.TextBox()
        Me.txtIdTpos = New System.Windows.Forms.TextBox()
        Me.txtIdTlig = New System.Windows.Forms.TextBox()
        Me.txtIdTpotaprt = New System.Windows.Forms.TextBox()
        Me.txtIdTclaten = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btLimparSituacaoContabil = New System.Windows.Forms.Button()
        Me.btLimparTensaoTerc = New System.Windows.Forms.Button()
        Me.btLimparTensaoSec = New System.Windows.Forms.Button()
        Me.btLimparTensaoPrim = New System.Windows.Forms.Button()
        Me.btLimparFasesConexao = New System.Windows.Forms.Button()
        Me.btLimparPosse = New System.Windows.Forms.Button()
        Me.btLimparEsquemaLigacao = New System.Windows.Forms.Button()
        Me.btLimparPotenciaNominal = New System.Windows.Forms.Button()
        Me.btLimparClasseTensao = New System.Windows.Forms.Button()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.lblPot_f02 = New System.Windows.Forms.Label()
        Me.txtPot_f02 = New System.Windows.Forms.TextBox()
        Me.lblPot_f01 = New System.Windows.Forms.Label()
        Me.txtPot_f01 = New System.Windows.Forms.TextBox()
        Me.lblPer_tot = New System.Windows.Forms.Label()
        Me.txtPer_tot = New System.Windows.Forms.TextBox()
        Me.lblPer_fer = New System.Windows.Forms.Label()
        Me.txtPer_fer = New System.Windows.Forms.TextBox()
        Me.lblDat_imo = New System.Windows.Forms.Label()
        Me.dtpDat_imo = New System.Windows.Forms.DateTimePicker()
        Me.lblDescTsitcont = New System.Windows.Forms.Label()
        Me.txtDescTsitcont = New System.Windows.Forms.TextBox()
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblDescrTten_ter = New System.Windows.Forms.Label()
        Me.txtDescrTten_ter = New System.Windows.Forms.TextBox()
        Me.lblTenTten_ter = New System.Windows.Forms.Label()
        Me.txtTenTten_ter = New System.Windows.Forms.TextBox()
        Me.btLocalizaTensaoTerc = New System.Windows.Forms.Button()
        Me.txtCodIdTten_ter = New System.Windows.Forms.TextBox()
        Me.lblCodIdTten_ter = New System.Windows.Forms.Label()
        Me.lblDescrTten_sec = New System.Windows.Forms.Label()
        Me.txtDescrTten_sec = New System.Windows.Forms.TextBox()
        Me.lblTenTten_sec = New System.Windows.Forms.Label()
        Me.txtTenTten_sec = New System.Windows.Forms.TextBox()
        Me.btLocalizaTensaoSec = New System.Windows.Forms.Button()
        Me.txtCodIdTten_sec = New System.Windows.Forms.TextBox()
        Me.lblCodIdTten_sec = New System.Windows.Forms.Label()
        Me.lblDescrTten_pri = New System.Windows.Forms.Label()
        Me.txtDescrTten_pri = New System.Windows.Forms.TextBox()
        Me.lblTenTten_pri = New System.Windows.Forms.Label()
        Me.txtTenTten_pri = New System.Windows.Forms.TextBox()
        Me.btLocalizaTensaoPrim = New System.Windows.Forms.Button()
        Me.txtCodIdTten_pri = New System.Windows.Forms.TextBox()
        Me.lblCodIdTten_pri = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblFasesTfascon = New System.Windows.Forms.Label()
        Me.txtFasesTfascon = New System.Windows.Forms.TextBox()
        Me.lblQuant_fiosTfascon = New System.Windows.Forms.Label()
        Me.lblCodIdTfascon = New System.Windows.Forms.Label()
        Me.txtQuant_fiosTfascon = New System.Windows.Forms.TextBox()
        Me.btLocalizaFasesConexao = New System.Windows.Forms.Button()
        Me.txtCodIdTfascon = New System.Windows.Forms.TextBox()
        Me.chkflx_inv = New System.Windows.Forms.CheckBox()
        Me.lblDescrTpos = New System.Windows.Forms.Label()
        Me.txtDescrTpos = New System.Windows.Forms.TextBox()
        Me.btLocalizaPosse = New System.Windows.Forms.Button()
        Me.txtCodIdTpos = New System.Windows.Forms.TextBox()
        Me.lblCodIdTpos = New System.Windows.Forms.Label()
        Me.lblDescrTlig = New System.Windows.Forms.Label()
        Me.lblCodIdTlig = New System.Windows.Forms.Label()
        Me.txtDescrTlig = New System.Windows.Forms.TextBox()
        Me.btLocalizaEsquemaLigacao = New System.Windows.Forms.Button()
        Me.txtCodIdTlig = New System.Windows.Forms.TextBox()
        Me.lblDescrTpotaprt = New System.Windows.Forms.Label()
        Me.txtDescrTpotaprt = New System.Windows.Forms.TextBox()
        Me.lblPotTpotaprt = New System.Windows.Forms.Label()
        Me.txtPotTpotaprt = New System.Windows.Forms.TextBox()
        Me.btLocalizaPotenciaNominal = New System.Windows.Forms.Button()
        Me.txtCodIdTpotaprt = New System.Windows.Forms.TextBox()
        Me.lblCodIdTpotaprt = New System.Windows.Forms.Label()
        Me.lblDescrTclaten = New System.Windows.Forms.Label()
        Me.txtDescrTclaten = New System.Windows.Forms.TextBox()
        Me.lblTenTclaten = New System.Windows.Forms.Label()
        Me.txtTenTclaten = New System.Windows.Forms.TextBox()
        Me.btLocalizaClasseTensao = New System.Windows.Forms.Button()
        Me.txtCodIdTclaten = New System.Windows.Forms.TextBox()
        Me.lblCodIdTclaten = New System.Windows.Forms.Label()
        Me.lblPac_3 = New System.Windows.Forms.Label()
        Me.txtPac_3 = New System.Windows.Forms.TextBox()
        Me.lblPac_2 = New System.Windows.Forms.Label()
        Me.txtPac_2 = New System.Windows.Forms.TextBox()
        Me.lblPac_1 = New System.Windows.Forms.Label()
        Me.txtPac_1 = New System.Windows.Forms.TextBox()
        Me.txtDist = New System.Windows.Forms.TextBox()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.txtCod_id = New System.Windows.Forms.TextBox()
        Me.lblCod_id = New System.Windows.Forms.Label()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(946, 54)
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
        Me.GroupBox1.Controls.Add(Me.txtIdTsitcont)
        Me.GroupBox1.Controls.Add(Me.txtIdTten_ter)
        Me.GroupBox1.Controls.Add(Me.txtIdTten_sec)
        Me.GroupBox1.Controls.Add(Me.txtIdTten_pri)
        Me.GroupBox1.Controls.Add(Me.txtIdTfascon)
        Me.GroupBox1.Controls.Add(Me.txtIdTpos)
        Me.GroupBox1.Controls.Add(Me.txtIdTlig)
        Me.GroupBox1.Controls.Add(Me.txtIdTpotaprt)
        Me.GroupBox1.Controls.Add(Me.txtIdTclaten)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoContabil)
        Me.GroupBox1.Controls.Add(Me.btLimparTensaoTerc)
        Me.GroupBox1.Controls.Add(Me.btLimparTensaoSec)
        Me.GroupBox1.Controls.Add(Me.btLimparTensaoPrim)
        Me.GroupBox1.Controls.Add(Me.btLimparFasesConexao)
        Me.GroupBox1.Controls.Add(Me.btLimparPosse)
        Me.GroupBox1.Controls.Add(Me.btLimparEsquemaLigacao)
        Me.GroupBox1.Controls.Add(Me.btLimparPotenciaNominal)
        Me.GroupBox1.Controls.Add(Me.btLimparClasseTensao)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.lblPot_f02)
        Me.GroupBox1.Controls.Add(Me.txtPot_f02)
        Me.GroupBox1.Controls.Add(Me.lblPot_f01)
        Me.GroupBox1.Controls.Add(Me.txtPot_f01)
        Me.GroupBox1.Controls.Add(Me.lblPer_tot)
        Me.GroupBox1.Controls.Add(Me.txtPer_tot)
        Me.GroupBox1.Controls.Add(Me.lblPer_fer)
        Me.GroupBox1.Controls.Add(Me.txtPer_fer)
        Me.GroupBox1.Controls.Add(Me.lblDat_imo)
        Me.GroupBox1.Controls.Add(Me.dtpDat_imo)
        Me.GroupBox1.Controls.Add(Me.lblDescTsitcont)
        Me.GroupBox1.Controls.Add(Me.txtDescTsitcont)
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
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.lblDescrTten_ter)
        Me.GroupBox1.Controls.Add(Me.txtDescrTten_ter)
        Me.GroupBox1.Controls.Add(Me.lblTenTten_ter)
        Me.GroupBox1.Controls.Add(Me.txtTenTten_ter)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTensaoTerc)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTten_ter)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTten_ter)
        Me.GroupBox1.Controls.Add(Me.lblDescrTten_sec)
        Me.GroupBox1.Controls.Add(Me.txtDescrTten_sec)
        Me.GroupBox1.Controls.Add(Me.lblTenTten_sec)
        Me.GroupBox1.Controls.Add(Me.txtTenTten_sec)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTensaoSec)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTten_sec)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTten_sec)
        Me.GroupBox1.Controls.Add(Me.lblDescrTten_pri)
        Me.GroupBox1.Controls.Add(Me.txtDescrTten_pri)
        Me.GroupBox1.Controls.Add(Me.lblTenTten_pri)
        Me.GroupBox1.Controls.Add(Me.txtTenTten_pri)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTensaoPrim)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTten_pri)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTten_pri)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.lblFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.txtFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.lblQuant_fiosTfascon)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.txtQuant_fiosTfascon)
        Me.GroupBox1.Controls.Add(Me.btLocalizaFasesConexao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.chkflx_inv)
        Me.GroupBox1.Controls.Add(Me.lblDescrTpos)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpos)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPosse)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.lblDescrTlig)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTlig)
        Me.GroupBox1.Controls.Add(Me.txtDescrTlig)
        Me.GroupBox1.Controls.Add(Me.btLocalizaEsquemaLigacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTlig)
        Me.GroupBox1.Controls.Add(Me.lblDescrTpotaprt)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpotaprt)
        Me.GroupBox1.Controls.Add(Me.lblPotTpotaprt)
        Me.GroupBox1.Controls.Add(Me.txtPotTpotaprt)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPotenciaNominal)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpotaprt)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpotaprt)
        Me.GroupBox1.Controls.Add(Me.lblDescrTclaten)
        Me.GroupBox1.Controls.Add(Me.txtDescrTclaten)
        Me.GroupBox1.Controls.Add(Me.lblTenTclaten)
        Me.GroupBox1.Controls.Add(Me.txtTenTclaten)
        Me.GroupBox1.Controls.Add(Me.btLocalizaClasseTensao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTclaten)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTclaten)
        Me.GroupBox1.Controls.Add(Me.lblPac_3)
        Me.GroupBox1.Controls.Add(Me.txtPac_3)
        Me.GroupBox1.Controls.Add(Me.lblPac_2)
        Me.GroupBox1.Controls.Add(Me.txtPac_2)
        Me.GroupBox1.Controls.Add(Me.lblPac_1)
        Me.GroupBox1.Controls.Add(Me.txtPac_1)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(922, 517)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Equipamento Transformador de Subestação"
        '
        'txtIdTsitcont
        '
        Me.txtIdTsitcont.Location = New System.Drawing.Point(935, 419)
        Me.txtIdTsitcont.Name = "txtIdTsitcont"
        Me.txtIdTsitcont.ReadOnly = True
        Me.txtIdTsitcont.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitcont.TabIndex = 389
        Me.txtIdTsitcont.TabStop = False
        '
        'txtIdTten_ter
        '
        Me.txtIdTten_ter.Location = New System.Drawing.Point(935, 297)
        Me.txtIdTten_ter.Name = "txtIdTten_ter"
        Me.txtIdTten_ter.ReadOnly = True
        Me.txtIdTten_ter.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTten_ter.TabIndex = 388
        Me.txtIdTten_ter.TabStop = False
        '
        'txtIdTten_sec
        '
        Me.txtIdTten_sec.Location = New System.Drawing.Point(935, 268)
        Me.txtIdTten_sec.Name = "txtIdTten_sec"
        Me.txtIdTten_sec.ReadOnly = True
        Me.txtIdTten_sec.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTten_sec.TabIndex = 387
        Me.txtIdTten_sec.TabStop = False
        '
        'txtIdTten_pri
        '
        Me.txtIdTten_pri.Location = New System.Drawing.Point(935, 239)
        Me.txtIdTten_pri.Name = "txtIdTten_pri"
        Me.txtIdTten_pri.ReadOnly = True
        Me.txtIdTten_pri.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTten_pri.TabIndex = 386
        Me.txtIdTten_pri.TabStop = False
        '
        'txtIdTfascon
        '
        Me.txtIdTfascon.Location = New System.Drawing.Point(935, 203)
        Me.txtIdTfascon.Name = "txtIdTfascon"
        Me.txtIdTfascon.ReadOnly = True
        Me.txtIdTfascon.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon.TabIndex = 385
        Me.txtIdTfascon.TabStop = False
        '
        'txtIdTpos
        '
        Me.txtIdTpos.Location = New System.Drawing.Point(935, 174)
        Me.txtIdTpos.Name = "txtIdTpos"
        Me.txtIdTpos.ReadOnly = True
        Me.txtIdTpos.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTpos.TabIndex = 384
        Me.txtIdTpos.TabStop = False
        '
        'txtIdTlig
        '
        Me.txtIdTlig.Location = New System.Drawing.Point(935, 145)
        Me.txtIdTlig.Name = "txtIdTlig"
        Me.txtIdTlig.ReadOnly = True
        Me.txtIdTlig.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTlig.TabIndex = 383
        Me.txtIdTlig.TabStop = False
        '
        'txtIdTpotaprt
        '
        Me.txtIdTpotaprt.Location = New System.Drawing.Point(935, 116)
        Me.txtIdTpotaprt.Name = "txtIdTpotaprt"
        Me.txtIdTpotaprt.ReadOnly = True
        Me.txtIdTpotaprt.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTpotaprt.TabIndex = 382
        Me.txtIdTpotaprt.TabStop = False
        '
        'txtIdTclaten
        '
        Me.txtIdTclaten.Location = New System.Drawing.Point(935, 87)
        Me.txtIdTclaten.Name = "txtIdTclaten"
        Me.txtIdTclaten.ReadOnly = True
        Me.txtIdTclaten.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTclaten.TabIndex = 381
        Me.txtIdTclaten.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(11, 80)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(894, 1)
        Me.Panel3.TabIndex = 342
        '
        'btLimparSituacaoContabil
        '
        Me.btLimparSituacaoContabil.Image = CType(resources.GetObject("btLimparSituacaoContabil.Image"), System.Drawing.Image)
        Me.btLimparSituacaoContabil.Location = New System.Drawing.Point(303, 419)
        Me.btLimparSituacaoContabil.Name = "btLimparSituacaoContabil"
        Me.btLimparSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoContabil.TabIndex = 44
        Me.btLimparSituacaoContabil.UseVisualStyleBackColor = True
        '
        'btLimparTensaoTerc
        '
        Me.btLimparTensaoTerc.Image = CType(resources.GetObject("btLimparTensaoTerc.Image"), System.Drawing.Image)
        Me.btLimparTensaoTerc.Location = New System.Drawing.Point(303, 297)
        Me.btLimparTensaoTerc.Name = "btLimparTensaoTerc"
        Me.btLimparTensaoTerc.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTensaoTerc.TabIndex = 29
        Me.btLimparTensaoTerc.UseVisualStyleBackColor = True
        '
        'btLimparTensaoSec
        '
        Me.btLimparTensaoSec.Image = CType(resources.GetObject("btLimparTensaoSec.Image"), System.Drawing.Image)
        Me.btLimparTensaoSec.Location = New System.Drawing.Point(303, 268)
        Me.btLimparTensaoSec.Name = "btLimparTensaoSec"
        Me.btLimparTensaoSec.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTensaoSec.TabIndex = 26
        Me.btLimparTensaoSec.UseVisualStyleBackColor = True
        '
        'btLimparTensaoPrim
        '
        Me.btLimparTensaoPrim.Image = CType(resources.GetObject("btLimparTensaoPrim.Image"), System.Drawing.Image)
        Me.btLimparTensaoPrim.Location = New System.Drawing.Point(303, 239)
        Me.btLimparTensaoPrim.Name = "btLimparTensaoPrim"
        Me.btLimparTensaoPrim.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTensaoPrim.TabIndex = 23
        Me.btLimparTensaoPrim.UseVisualStyleBackColor = True
        '
        'btLimparFasesConexao
        '
        Me.btLimparFasesConexao.Image = CType(resources.GetObject("btLimparFasesConexao.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao.Location = New System.Drawing.Point(303, 203)
        Me.btLimparFasesConexao.Name = "btLimparFasesConexao"
        Me.btLimparFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao.TabIndex = 20
        Me.btLimparFasesConexao.UseVisualStyleBackColor = True
        '
        'btLimparPosse
        '
        Me.btLimparPosse.Image = CType(resources.GetObject("btLimparPosse.Image"), System.Drawing.Image)
        Me.btLimparPosse.Location = New System.Drawing.Point(303, 174)
        Me.btLimparPosse.Name = "btLimparPosse"
        Me.btLimparPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPosse.TabIndex = 17
        Me.btLimparPosse.UseVisualStyleBackColor = True
        '
        'btLimparEsquemaLigacao
        '
        Me.btLimparEsquemaLigacao.Image = CType(resources.GetObject("btLimparEsquemaLigacao.Image"), System.Drawing.Image)
        Me.btLimparEsquemaLigacao.Location = New System.Drawing.Point(303, 145)
        Me.btLimparEsquemaLigacao.Name = "btLimparEsquemaLigacao"
        Me.btLimparEsquemaLigacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparEsquemaLigacao.TabIndex = 14
        Me.btLimparEsquemaLigacao.UseVisualStyleBackColor = True
        '
        'btLimparPotenciaNominal
        '
        Me.btLimparPotenciaNominal.Image = CType(resources.GetObject("btLimparPotenciaNominal.Image"), System.Drawing.Image)
        Me.btLimparPotenciaNominal.Location = New System.Drawing.Point(303, 116)
        Me.btLimparPotenciaNominal.Name = "btLimparPotenciaNominal"
        Me.btLimparPotenciaNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPotenciaNominal.TabIndex = 11
        Me.btLimparPotenciaNominal.UseVisualStyleBackColor = True
        '
        'btLimparClasseTensao
        '
        Me.btLimparClasseTensao.Image = CType(resources.GetObject("btLimparClasseTensao.Image"), System.Drawing.Image)
        Me.btLimparClasseTensao.Location = New System.Drawing.Point(303, 87)
        Me.btLimparClasseTensao.Name = "btLimparClasseTensao"
        Me.btLimparClasseTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparClasseTensao.TabIndex = 8
        Me.btLimparClasseTensao.UseVisualStyleBackColor = True
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(451, 477)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(456, 22)
        Me.txtDescr.TabIndex = 50
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(359, 481)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 380
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'lblPot_f02
        '
        Me.lblPot_f02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPot_f02.AutoSize = True
        Me.lblPot_f02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPot_f02.Location = New System.Drawing.Point(8, 481)
        Me.lblPot_f02.Name = "lblPot_f02"
        Me.lblPot_f02.Size = New System.Drawing.Size(244, 15)
        Me.lblPot_f02.TabIndex = 378
        Me.lblPot_f02.Text = "Potência Nom. Ventilação Forçada 02 (MVA):"
        Me.lblPot_f02.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPot_f02
        '
        Me.txtPot_f02.AccessibleDescription = "Potência Nom. Ventilação Forçada 02 (MVA)"
        Me.txtPot_f02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPot_f02.Location = New System.Drawing.Point(255, 477)
        Me.txtPot_f02.MaxLength = 14
        Me.txtPot_f02.Name = "txtPot_f02"
        Me.txtPot_f02.Size = New System.Drawing.Size(95, 23)
        Me.txtPot_f02.TabIndex = 49
        Me.txtPot_f02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPot_f01
        '
        Me.lblPot_f01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPot_f01.AutoSize = True
        Me.lblPot_f01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPot_f01.Location = New System.Drawing.Point(516, 452)
        Me.lblPot_f01.Name = "lblPot_f01"
        Me.lblPot_f01.Size = New System.Drawing.Size(244, 15)
        Me.lblPot_f01.TabIndex = 376
        Me.lblPot_f01.Text = "Potência Nom. Ventilação Forçada 01 (MVA):"
        Me.lblPot_f01.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPot_f01
        '
        Me.txtPot_f01.AccessibleDescription = "Potência Nom. Ventilação Forçada 01 (MVA)"
        Me.txtPot_f01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPot_f01.Location = New System.Drawing.Point(762, 448)
        Me.txtPot_f01.MaxLength = 14
        Me.txtPot_f01.Name = "txtPot_f01"
        Me.txtPot_f01.Size = New System.Drawing.Size(145, 23)
        Me.txtPot_f01.TabIndex = 48
        Me.txtPot_f01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPer_tot
        '
        Me.lblPer_tot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPer_tot.AutoSize = True
        Me.lblPer_tot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPer_tot.Location = New System.Drawing.Point(284, 452)
        Me.lblPer_tot.Name = "lblPer_tot"
        Me.lblPer_tot.Size = New System.Drawing.Size(150, 15)
        Me.lblPer_tot.TabIndex = 374
        Me.lblPer_tot.Text = "Percentual Perda Total (%):"
        Me.lblPer_tot.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPer_tot
        '
        Me.txtPer_tot.AccessibleDescription = "Percentual Perda Total (%)"
        Me.txtPer_tot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPer_tot.Location = New System.Drawing.Point(440, 448)
        Me.txtPer_tot.MaxLength = 6
        Me.txtPer_tot.Name = "txtPer_tot"
        Me.txtPer_tot.Size = New System.Drawing.Size(70, 23)
        Me.txtPer_tot.TabIndex = 47
        Me.txtPer_tot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPer_fer
        '
        Me.lblPer_fer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPer_fer.AutoSize = True
        Me.lblPer_fer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPer_fer.Location = New System.Drawing.Point(35, 452)
        Me.lblPer_fer.Name = "lblPer_fer"
        Me.lblPer_fer.Size = New System.Drawing.Size(167, 15)
        Me.lblPer_fer.TabIndex = 373
        Me.lblPer_fer.Text = "Percentual Perda no Ferro (%):"
        Me.lblPer_fer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPer_fer
        '
        Me.txtPer_fer.AccessibleDescription = "Percentual Perda no Ferro (%)"
        Me.txtPer_fer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPer_fer.Location = New System.Drawing.Point(208, 448)
        Me.txtPer_fer.MaxLength = 6
        Me.txtPer_fer.Name = "txtPer_fer"
        Me.txtPer_fer.Size = New System.Drawing.Size(70, 23)
        Me.txtPer_fer.TabIndex = 46
        Me.txtPer_fer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDat_imo
        '
        Me.lblDat_imo.AutoSize = True
        Me.lblDat_imo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDat_imo.Location = New System.Drawing.Point(702, 423)
        Me.lblDat_imo.Name = "lblDat_imo"
        Me.lblDat_imo.Size = New System.Drawing.Size(104, 15)
        Me.lblDat_imo.TabIndex = 370
        Me.lblDat_imo.Text = "Data Imobilização:"
        '
        'dtpDat_imo
        '
        Me.dtpDat_imo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDat_imo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDat_imo.Location = New System.Drawing.Point(812, 419)
        Me.dtpDat_imo.Name = "dtpDat_imo"
        Me.dtpDat_imo.Size = New System.Drawing.Size(95, 23)
        Me.dtpDat_imo.TabIndex = 45
        '
        'lblDescTsitcont
        '
        Me.lblDescTsitcont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescTsitcont.AutoSize = True
        Me.lblDescTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescTsitcont.Location = New System.Drawing.Point(332, 423)
        Me.lblDescTsitcont.Name = "lblDescTsitcont"
        Me.lblDescTsitcont.Size = New System.Drawing.Size(157, 15)
        Me.lblDescTsitcont.TabIndex = 368
        Me.lblDescTsitcont.Text = "Descrição Situação Contábil:"
        Me.lblDescTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescTsitcont
        '
        Me.txtDescTsitcont.AccessibleDescription = "Descrição Situação Contábil"
        Me.txtDescTsitcont.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescTsitcont.Enabled = False
        Me.txtDescTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescTsitcont.Location = New System.Drawing.Point(495, 419)
        Me.txtDescTsitcont.Name = "txtDescTsitcont"
        Me.txtDescTsitcont.Size = New System.Drawing.Size(191, 23)
        Me.txtDescTsitcont.TabIndex = 366
        '
        'btLocalizaSituacaoContabil
        '
        Me.btLocalizaSituacaoContabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoContabil.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoContabil.Location = New System.Drawing.Point(280, 419)
        Me.btLocalizaSituacaoContabil.Name = "btLocalizaSituacaoContabil"
        Me.btLocalizaSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoContabil.TabIndex = 43
        Me.btLocalizaSituacaoContabil.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitcont
        '
        Me.txtCodIdTsitcont.AccessibleDescription = "Código Ref. Situação Contábil"
        Me.txtCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitcont.Location = New System.Drawing.Point(208, 419)
        Me.txtCodIdTsitcont.MaxLength = 3
        Me.txtCodIdTsitcont.Name = "txtCodIdTsitcont"
        Me.txtCodIdTsitcont.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitcont.TabIndex = 42
        '
        'lblCodIdTsitcont
        '
        Me.lblCodIdTsitcont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitcont.AutoSize = True
        Me.lblCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitcont.Location = New System.Drawing.Point(34, 423)
        Me.lblCodIdTsitcont.Name = "lblCodIdTsitcont"
        Me.lblCodIdTsitcont.Size = New System.Drawing.Size(168, 15)
        Me.lblCodIdTsitcont.TabIndex = 367
        Me.lblCodIdTsitcont.Text = "Código Ref. Situação Contábil:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIduc
        '
        Me.lblIduc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblIduc.AutoSize = True
        Me.lblIduc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIduc.Location = New System.Drawing.Point(252, 394)
        Me.lblIduc.Name = "lblIduc"
        Me.lblIduc.Size = New System.Drawing.Size(136, 15)
        Me.lblIduc.TabIndex = 363
        Me.lblIduc.Text = "Código Individualizador:"
        Me.lblIduc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtIduc
        '
        Me.txtIduc.AccessibleDescription = "Código Individualizador"
        Me.txtIduc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIduc.Location = New System.Drawing.Point(394, 390)
        Me.txtIduc.MaxLength = 99
        Me.txtIduc.Name = "txtIduc"
        Me.txtIduc.Size = New System.Drawing.Size(292, 23)
        Me.txtIduc.TabIndex = 40
        '
        'lblA6
        '
        Me.lblA6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA6.AutoSize = True
        Me.lblA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA6.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA6.Location = New System.Drawing.Point(89, 394)
        Me.lblA6.Name = "lblA6"
        Me.lblA6.Size = New System.Drawing.Size(113, 15)
        Me.lblA6.TabIndex = 362
        Me.lblA6.Text = "Código Atributo A6:"
        Me.lblA6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA6
        '
        Me.txtA6.AccessibleDescription = "Código Atributo A6"
        Me.txtA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA6.Location = New System.Drawing.Point(208, 390)
        Me.txtA6.MaxLength = 2
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(38, 23)
        Me.txtA6.TabIndex = 39
        '
        'lblA5
        '
        Me.lblA5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA5.AutoSize = True
        Me.lblA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA5.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA5.Location = New System.Drawing.Point(750, 365)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(113, 15)
        Me.lblA5.TabIndex = 361
        Me.lblA5.Text = "Código Atributo A5:"
        Me.lblA5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA5
        '
        Me.txtA5.AccessibleDescription = "Código Atributo A5"
        Me.txtA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA5.Location = New System.Drawing.Point(869, 361)
        Me.txtA5.MaxLength = 2
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(38, 23)
        Me.txtA5.TabIndex = 38
        '
        'lblA4
        '
        Me.lblA4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA4.AutoSize = True
        Me.lblA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA4.Location = New System.Drawing.Point(580, 365)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(113, 15)
        Me.lblA4.TabIndex = 360
        Me.lblA4.Text = "Código Atributo A4:"
        Me.lblA4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA4
        '
        Me.txtA4.AccessibleDescription = "Código Atributo A4"
        Me.txtA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA4.Location = New System.Drawing.Point(699, 361)
        Me.txtA4.MaxLength = 2
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(38, 23)
        Me.txtA4.TabIndex = 37
        '
        'lblA3
        '
        Me.lblA3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA3.AutoSize = True
        Me.lblA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA3.Location = New System.Drawing.Point(416, 365)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(113, 15)
        Me.lblA3.TabIndex = 359
        Me.lblA3.Text = "Código Atributo A3:"
        Me.lblA3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA3
        '
        Me.txtA3.AccessibleDescription = "Código Atributo A3"
        Me.txtA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA3.Location = New System.Drawing.Point(535, 361)
        Me.txtA3.MaxLength = 2
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(38, 23)
        Me.txtA3.TabIndex = 36
        '
        'lblA2
        '
        Me.lblA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA2.AutoSize = True
        Me.lblA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA2.Location = New System.Drawing.Point(252, 365)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(113, 15)
        Me.lblA2.TabIndex = 358
        Me.lblA2.Text = "Código Atributo A2:"
        Me.lblA2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA2
        '
        Me.txtA2.AccessibleDescription = "Código Atributo A2"
        Me.txtA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(371, 361)
        Me.txtA2.MaxLength = 2
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(38, 23)
        Me.txtA2.TabIndex = 35
        '
        'lblA1
        '
        Me.lblA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA1.AutoSize = True
        Me.lblA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA1.Location = New System.Drawing.Point(36, 365)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(166, 15)
        Me.lblA1.TabIndex = 357
        Me.lblA1.Text = "Código Atributo Tipo de Bem:"
        Me.lblA1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA1
        '
        Me.txtA1.AccessibleDescription = "Código Atributo Tipo de Bem"
        Me.txtA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(208, 361)
        Me.txtA1.MaxLength = 2
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(38, 23)
        Me.txtA1.TabIndex = 34
        '
        'lblTuc
        '
        Me.lblTuc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTuc.AutoSize = True
        Me.lblTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuc.Location = New System.Drawing.Point(717, 337)
        Me.lblTuc.Name = "lblTuc"
        Me.lblTuc.Size = New System.Drawing.Size(146, 15)
        Me.lblTuc.TabIndex = 356
        Me.lblTuc.Text = "Código Unidade Cadastro:"
        Me.lblTuc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTuc
        '
        Me.txtTuc.AccessibleDescription = "Código Unidade Cadastro"
        Me.txtTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTuc.Location = New System.Drawing.Point(869, 333)
        Me.txtTuc.MaxLength = 3
        Me.txtTuc.Name = "txtTuc"
        Me.txtTuc.Size = New System.Drawing.Size(38, 23)
        Me.txtTuc.TabIndex = 33
        '
        'lblCm
        '
        Me.lblCm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCm.AutoSize = True
        Me.lblCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCm.Location = New System.Drawing.Point(533, 337)
        Me.lblCm.Name = "lblCm"
        Me.lblCm.Size = New System.Drawing.Size(136, 15)
        Me.lblCm.TabIndex = 355
        Me.lblCm.Text = "Código Centro Modular:"
        Me.lblCm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCm
        '
        Me.txtCm.AccessibleDescription = "Código Centro Modular"
        Me.txtCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCm.Location = New System.Drawing.Point(673, 333)
        Me.txtCm.MaxLength = 3
        Me.txtCm.Name = "txtCm"
        Me.txtCm.Size = New System.Drawing.Size(38, 23)
        Me.txtCm.TabIndex = 32
        '
        'lblTi
        '
        Me.lblTi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTi.AutoSize = True
        Me.lblTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTi.Location = New System.Drawing.Point(332, 337)
        Me.lblTi.Name = "lblTi"
        Me.lblTi.Size = New System.Drawing.Size(148, 15)
        Me.lblTi.TabIndex = 354
        Me.lblTi.Text = "Código Tipo de Instalação:"
        Me.lblTi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTi
        '
        Me.txtTi.AccessibleDescription = "Código Tipo de Instalação"
        Me.txtTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTi.Location = New System.Drawing.Point(486, 333)
        Me.txtTi.MaxLength = 2
        Me.txtTi.Name = "txtTi"
        Me.txtTi.Size = New System.Drawing.Size(38, 23)
        Me.txtTi.TabIndex = 31
        '
        'lblOdi
        '
        Me.lblOdi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOdi.AutoSize = True
        Me.lblOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdi.Location = New System.Drawing.Point(43, 337)
        Me.lblOdi.Name = "lblOdi"
        Me.lblOdi.Size = New System.Drawing.Size(159, 15)
        Me.lblOdi.TabIndex = 353
        Me.lblOdi.Text = "Código Ordem Imobilização:"
        Me.lblOdi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOdi
        '
        Me.txtOdi.AccessibleDescription = "Código Ordem Imobilização"
        Me.txtOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdi.Location = New System.Drawing.Point(208, 333)
        Me.txtOdi.MaxLength = 99
        Me.txtOdi.Name = "txtOdi"
        Me.txtOdi.Size = New System.Drawing.Size(118, 23)
        Me.txtOdi.TabIndex = 30
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(11, 326)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(894, 1)
        Me.Panel2.TabIndex = 341
        '
        'lblDescrTten_ter
        '
        Me.lblDescrTten_ter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTten_ter.AutoSize = True
        Me.lblDescrTten_ter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTten_ter.Location = New System.Drawing.Point(551, 301)
        Me.lblDescrTten_ter.Name = "lblDescrTten_ter"
        Me.lblDescrTten_ter.Size = New System.Drawing.Size(118, 15)
        Me.lblDescrTten_ter.TabIndex = 340
        Me.lblDescrTten_ter.Text = "Descrição da Tensão:"
        Me.lblDescrTten_ter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTten_ter
        '
        Me.txtDescrTten_ter.AccessibleDescription = "Descrição da Tensão"
        Me.txtDescrTten_ter.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTten_ter.Enabled = False
        Me.txtDescrTten_ter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTten_ter.Location = New System.Drawing.Point(675, 297)
        Me.txtDescrTten_ter.MaxLength = 255
        Me.txtDescrTten_ter.Name = "txtDescrTten_ter"
        Me.txtDescrTten_ter.Size = New System.Drawing.Size(232, 23)
        Me.txtDescrTten_ter.TabIndex = 337
        '
        'lblTenTten_ter
        '
        Me.lblTenTten_ter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTenTten_ter.AutoSize = True
        Me.lblTenTten_ter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTenTten_ter.Location = New System.Drawing.Point(381, 301)
        Me.lblTenTten_ter.Name = "lblTenTten_ter"
        Me.lblTenTten_ter.Size = New System.Drawing.Size(66, 15)
        Me.lblTenTten_ter.TabIndex = 339
        Me.lblTenTten_ter.Text = "Tensão (V):"
        Me.lblTenTten_ter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTenTten_ter
        '
        Me.txtTenTten_ter.AccessibleDescription = "Tensão (V)"
        Me.txtTenTten_ter.BackColor = System.Drawing.SystemColors.Control
        Me.txtTenTten_ter.Enabled = False
        Me.txtTenTten_ter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTenTten_ter.Location = New System.Drawing.Point(453, 297)
        Me.txtTenTten_ter.MaxLength = 11
        Me.txtTenTten_ter.Name = "txtTenTten_ter"
        Me.txtTenTten_ter.Size = New System.Drawing.Size(87, 23)
        Me.txtTenTten_ter.TabIndex = 336
        Me.txtTenTten_ter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaTensaoTerc
        '
        Me.btLocalizaTensaoTerc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTensaoTerc.Image = My.Resources.Resources.search1
        Me.btLocalizaTensaoTerc.Location = New System.Drawing.Point(280, 297)
        Me.btLocalizaTensaoTerc.Name = "btLocalizaTensaoTerc"
        Me.btLocalizaTensaoTerc.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTensaoTerc.TabIndex = 28
        Me.btLocalizaTensaoTerc.UseVisualStyleBackColor = True
        '
        'txtCodIdTten_ter
        '
        Me.txtCodIdTten_ter.AccessibleDescription = "Código Tensão Terciário"
        Me.txtCodIdTten_ter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTten_ter.Location = New System.Drawing.Point(208, 297)
        Me.txtCodIdTten_ter.MaxLength = 3
        Me.txtCodIdTten_ter.Name = "txtCodIdTten_ter"
        Me.txtCodIdTten_ter.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTten_ter.TabIndex = 27
        '
        'lblCodIdTten_ter
        '
        Me.lblCodIdTten_ter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTten_ter.AutoSize = True
        Me.lblCodIdTten_ter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTten_ter.Location = New System.Drawing.Point(63, 301)
        Me.lblCodIdTten_ter.Name = "lblCodIdTten_ter"
        Me.lblCodIdTten_ter.Size = New System.Drawing.Size(139, 15)
        Me.lblCodIdTten_ter.TabIndex = 338
        Me.lblCodIdTten_ter.Text = "Código Tensão Terciário:"
        Me.lblCodIdTten_ter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDescrTten_sec
        '
        Me.lblDescrTten_sec.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTten_sec.AutoSize = True
        Me.lblDescrTten_sec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTten_sec.Location = New System.Drawing.Point(551, 272)
        Me.lblDescrTten_sec.Name = "lblDescrTten_sec"
        Me.lblDescrTten_sec.Size = New System.Drawing.Size(118, 15)
        Me.lblDescrTten_sec.TabIndex = 334
        Me.lblDescrTten_sec.Text = "Descrição da Tensão:"
        Me.lblDescrTten_sec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTten_sec
        '
        Me.txtDescrTten_sec.AccessibleDescription = "Descrição da Tensão"
        Me.txtDescrTten_sec.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTten_sec.Enabled = False
        Me.txtDescrTten_sec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTten_sec.Location = New System.Drawing.Point(675, 268)
        Me.txtDescrTten_sec.MaxLength = 255
        Me.txtDescrTten_sec.Name = "txtDescrTten_sec"
        Me.txtDescrTten_sec.Size = New System.Drawing.Size(232, 23)
        Me.txtDescrTten_sec.TabIndex = 331
        '
        'lblTenTten_sec
        '
        Me.lblTenTten_sec.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTenTten_sec.AutoSize = True
        Me.lblTenTten_sec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTenTten_sec.Location = New System.Drawing.Point(381, 272)
        Me.lblTenTten_sec.Name = "lblTenTten_sec"
        Me.lblTenTten_sec.Size = New System.Drawing.Size(66, 15)
        Me.lblTenTten_sec.TabIndex = 333
        Me.lblTenTten_sec.Text = "Tensão (V):"
        Me.lblTenTten_sec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTenTten_sec
        '
        Me.txtTenTten_sec.AccessibleDescription = "Tensão (V)"
        Me.txtTenTten_sec.BackColor = System.Drawing.SystemColors.Control
        Me.txtTenTten_sec.Enabled = False
        Me.txtTenTten_sec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTenTten_sec.Location = New System.Drawing.Point(453, 268)
        Me.txtTenTten_sec.MaxLength = 11
        Me.txtTenTten_sec.Name = "txtTenTten_sec"
        Me.txtTenTten_sec.Size = New System.Drawing.Size(87, 23)
        Me.txtTenTten_sec.TabIndex = 330
        Me.txtTenTten_sec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaTensaoSec
        '
        Me.btLocalizaTensaoSec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTensaoSec.Image = My.Resources.Resources.search1
        Me.btLocalizaTensaoSec.Location = New System.Drawing.Point(280, 268)
        Me.btLocalizaTensaoSec.Name = "btLocalizaTensaoSec"
        Me.btLocalizaTensaoSec.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTensaoSec.TabIndex = 25
        Me.btLocalizaTensaoSec.UseVisualStyleBackColor = True
        '
        'txtCodIdTten_sec
        '
        Me.txtCodIdTten_sec.AccessibleDescription = "Código Tensão Secundário"
        Me.txtCodIdTten_sec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTten_sec.Location = New System.Drawing.Point(208, 268)
        Me.txtCodIdTten_sec.MaxLength = 3
        Me.txtCodIdTten_sec.Name = "txtCodIdTten_sec"
        Me.txtCodIdTten_sec.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTten_sec.TabIndex = 24
        '
        'lblCodIdTten_sec
        '
        Me.lblCodIdTten_sec.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTten_sec.AutoSize = True
        Me.lblCodIdTten_sec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTten_sec.Location = New System.Drawing.Point(50, 272)
        Me.lblCodIdTten_sec.Name = "lblCodIdTten_sec"
        Me.lblCodIdTten_sec.Size = New System.Drawing.Size(152, 15)
        Me.lblCodIdTten_sec.TabIndex = 332
        Me.lblCodIdTten_sec.Text = "Código Tensão Secundário:"
        Me.lblCodIdTten_sec.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDescrTten_pri
        '
        Me.lblDescrTten_pri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTten_pri.AutoSize = True
        Me.lblDescrTten_pri.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTten_pri.Location = New System.Drawing.Point(551, 243)
        Me.lblDescrTten_pri.Name = "lblDescrTten_pri"
        Me.lblDescrTten_pri.Size = New System.Drawing.Size(118, 15)
        Me.lblDescrTten_pri.TabIndex = 328
        Me.lblDescrTten_pri.Text = "Descrição da Tensão:"
        Me.lblDescrTten_pri.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTten_pri
        '
        Me.txtDescrTten_pri.AccessibleDescription = "Descrição da Tensão"
        Me.txtDescrTten_pri.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTten_pri.Enabled = False
        Me.txtDescrTten_pri.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTten_pri.Location = New System.Drawing.Point(675, 239)
        Me.txtDescrTten_pri.MaxLength = 255
        Me.txtDescrTten_pri.Name = "txtDescrTten_pri"
        Me.txtDescrTten_pri.Size = New System.Drawing.Size(232, 23)
        Me.txtDescrTten_pri.TabIndex = 325
        '
        'lblTenTten_pri
        '
        Me.lblTenTten_pri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTenTten_pri.AutoSize = True
        Me.lblTenTten_pri.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTenTten_pri.Location = New System.Drawing.Point(381, 243)
        Me.lblTenTten_pri.Name = "lblTenTten_pri"
        Me.lblTenTten_pri.Size = New System.Drawing.Size(66, 15)
        Me.lblTenTten_pri.TabIndex = 327
        Me.lblTenTten_pri.Text = "Tensão (V):"
        Me.lblTenTten_pri.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTenTten_pri
        '
        Me.txtTenTten_pri.AccessibleDescription = "Tensão (V)"
        Me.txtTenTten_pri.BackColor = System.Drawing.SystemColors.Control
        Me.txtTenTten_pri.Enabled = False
        Me.txtTenTten_pri.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTenTten_pri.Location = New System.Drawing.Point(453, 239)
        Me.txtTenTten_pri.MaxLength = 11
        Me.txtTenTten_pri.Name = "txtTenTten_pri"
        Me.txtTenTten_pri.Size = New System.Drawing.Size(87, 23)
        Me.txtTenTten_pri.TabIndex = 324
        Me.txtTenTten_pri.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaTensaoPrim
        '
        Me.btLocalizaTensaoPrim.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTensaoPrim.Image = My.Resources.Resources.search1
        Me.btLocalizaTensaoPrim.Location = New System.Drawing.Point(280, 239)
        Me.btLocalizaTensaoPrim.Name = "btLocalizaTensaoPrim"
        Me.btLocalizaTensaoPrim.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTensaoPrim.TabIndex = 22
        Me.btLocalizaTensaoPrim.UseVisualStyleBackColor = True
        '
        'txtCodIdTten_pri
        '
        Me.txtCodIdTten_pri.AccessibleDescription = "Código Tensão Primário"
        Me.txtCodIdTten_pri.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTten_pri.Location = New System.Drawing.Point(208, 239)
        Me.txtCodIdTten_pri.MaxLength = 3
        Me.txtCodIdTten_pri.Name = "txtCodIdTten_pri"
        Me.txtCodIdTten_pri.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTten_pri.TabIndex = 21
        '
        'lblCodIdTten_pri
        '
        Me.lblCodIdTten_pri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTten_pri.AutoSize = True
        Me.lblCodIdTten_pri.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTten_pri.Location = New System.Drawing.Point(64, 243)
        Me.lblCodIdTten_pri.Name = "lblCodIdTten_pri"
        Me.lblCodIdTten_pri.Size = New System.Drawing.Size(138, 15)
        Me.lblCodIdTten_pri.TabIndex = 326
        Me.lblCodIdTten_pri.Text = "Código Tensão Primário:"
        Me.lblCodIdTten_pri.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(11, 232)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(895, 1)
        Me.Panel1.TabIndex = 319
        '
        'lblFasesTfascon
        '
        Me.lblFasesTfascon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon.AutoSize = True
        Me.lblFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon.Location = New System.Drawing.Point(566, 207)
        Me.lblFasesTfascon.Name = "lblFasesTfascon"
        Me.lblFasesTfascon.Size = New System.Drawing.Size(103, 15)
        Me.lblFasesTfascon.TabIndex = 318
        Me.lblFasesTfascon.Text = "Quantidade Fases:"
        Me.lblFasesTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon
        '
        Me.txtFasesTfascon.AccessibleDescription = "Descrição Quant. Fases"
        Me.txtFasesTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon.Enabled = False
        Me.txtFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon.Location = New System.Drawing.Point(675, 204)
        Me.txtFasesTfascon.MaxLength = 11
        Me.txtFasesTfascon.Name = "txtFasesTfascon"
        Me.txtFasesTfascon.Size = New System.Drawing.Size(232, 23)
        Me.txtFasesTfascon.TabIndex = 317
        Me.txtFasesTfascon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQuant_fiosTfascon
        '
        Me.lblQuant_fiosTfascon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblQuant_fiosTfascon.AutoSize = True
        Me.lblQuant_fiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuant_fiosTfascon.Location = New System.Drawing.Point(351, 207)
        Me.lblQuant_fiosTfascon.Name = "lblQuant_fiosTfascon"
        Me.lblQuant_fiosTfascon.Size = New System.Drawing.Size(96, 15)
        Me.lblQuant_fiosTfascon.TabIndex = 316
        Me.lblQuant_fiosTfascon.Text = "Quantidade Fios:"
        Me.lblQuant_fiosTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTfascon
        '
        Me.lblCodIdTfascon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon.AutoSize = True
        Me.lblCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon.Location = New System.Drawing.Point(57, 207)
        Me.lblCodIdTfascon.Name = "lblCodIdTfascon"
        Me.lblCodIdTfascon.Size = New System.Drawing.Size(145, 15)
        Me.lblCodIdTfascon.TabIndex = 315
        Me.lblCodIdTfascon.Text = "Código Fases de Conexão:"
        Me.lblCodIdTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuant_fiosTfascon
        '
        Me.txtQuant_fiosTfascon.AccessibleDescription = "Descrição Quant. Fios"
        Me.txtQuant_fiosTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuant_fiosTfascon.Enabled = False
        Me.txtQuant_fiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuant_fiosTfascon.Location = New System.Drawing.Point(452, 203)
        Me.txtQuant_fiosTfascon.MaxLength = 11
        Me.txtQuant_fiosTfascon.Name = "txtQuant_fiosTfascon"
        Me.txtQuant_fiosTfascon.Size = New System.Drawing.Size(88, 23)
        Me.txtQuant_fiosTfascon.TabIndex = 314
        Me.txtQuant_fiosTfascon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaFasesConexao
        '
        Me.btLocalizaFasesConexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao.Location = New System.Drawing.Point(280, 203)
        Me.btLocalizaFasesConexao.Name = "btLocalizaFasesConexao"
        Me.btLocalizaFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao.TabIndex = 19
        Me.btLocalizaFasesConexao.UseVisualStyleBackColor = True
        '
        'txtCodIdTfascon
        '
        Me.txtCodIdTfascon.AccessibleDescription = "Código Fases de Conexão"
        Me.txtCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon.Location = New System.Drawing.Point(208, 203)
        Me.txtCodIdTfascon.MaxLength = 4
        Me.txtCodIdTfascon.Name = "txtCodIdTfascon"
        Me.txtCodIdTfascon.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon.TabIndex = 18
        '
        'chkflx_inv
        '
        Me.chkflx_inv.AutoSize = True
        Me.chkflx_inv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkflx_inv.Location = New System.Drawing.Point(699, 392)
        Me.chkflx_inv.Name = "chkflx_inv"
        Me.chkflx_inv.Size = New System.Drawing.Size(214, 19)
        Me.chkflx_inv.TabIndex = 41
        Me.chkflx_inv.Text = "Indicar que se trata de Fluxo Inverso"
        '
        'lblDescrTpos
        '
        Me.lblDescrTpos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpos.AutoSize = True
        Me.lblDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpos.Location = New System.Drawing.Point(337, 178)
        Me.lblDescrTpos.Name = "lblDescrTpos"
        Me.lblDescrTpos.Size = New System.Drawing.Size(110, 15)
        Me.lblDescrTpos.TabIndex = 310
        Me.lblDescrTpos.Text = "Descrição da Posse:"
        Me.lblDescrTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTpos
        '
        Me.txtDescrTpos.AccessibleDescription = "Descrição da Posse"
        Me.txtDescrTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpos.Enabled = False
        Me.txtDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpos.Location = New System.Drawing.Point(453, 174)
        Me.txtDescrTpos.Name = "txtDescrTpos"
        Me.txtDescrTpos.Size = New System.Drawing.Size(454, 23)
        Me.txtDescrTpos.TabIndex = 308
        '
        'btLocalizaPosse
        '
        Me.btLocalizaPosse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPosse.Image = My.Resources.Resources.search1
        Me.btLocalizaPosse.Location = New System.Drawing.Point(280, 174)
        Me.btLocalizaPosse.Name = "btLocalizaPosse"
        Me.btLocalizaPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPosse.TabIndex = 16
        Me.btLocalizaPosse.UseVisualStyleBackColor = True
        '
        'txtCodIdTpos
        '
        Me.txtCodIdTpos.AccessibleDescription = "Código Ref. Posse"
        Me.txtCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpos.Location = New System.Drawing.Point(208, 174)
        Me.txtCodIdTpos.MaxLength = 2
        Me.txtCodIdTpos.Name = "txtCodIdTpos"
        Me.txtCodIdTpos.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTpos.TabIndex = 15
        '
        'lblCodIdTpos
        '
        Me.lblCodIdTpos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpos.AutoSize = True
        Me.lblCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpos.Location = New System.Drawing.Point(97, 178)
        Me.lblCodIdTpos.Name = "lblCodIdTpos"
        Me.lblCodIdTpos.Size = New System.Drawing.Size(105, 15)
        Me.lblCodIdTpos.TabIndex = 309
        Me.lblCodIdTpos.Text = "Código Ref. Posse:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDescrTlig
        '
        Me.lblDescrTlig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTlig.AutoSize = True
        Me.lblDescrTlig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTlig.Location = New System.Drawing.Point(342, 149)
        Me.lblDescrTlig.Name = "lblDescrTlig"
        Me.lblDescrTlig.Size = New System.Drawing.Size(105, 15)
        Me.lblDescrTlig.TabIndex = 305
        Me.lblDescrTlig.Text = "Descrição Ligação:"
        Me.lblDescrTlig.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTlig
        '
        Me.lblCodIdTlig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTlig.AutoSize = True
        Me.lblCodIdTlig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTlig.Location = New System.Drawing.Point(58, 149)
        Me.lblCodIdTlig.Name = "lblCodIdTlig"
        Me.lblCodIdTlig.Size = New System.Drawing.Size(144, 15)
        Me.lblCodIdTlig.TabIndex = 304
        Me.lblCodIdTlig.Text = "Código Esquema Ligação:"
        Me.lblCodIdTlig.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTlig
        '
        Me.txtDescrTlig.AccessibleDescription = "Descrição Esquema Ligação"
        Me.txtDescrTlig.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTlig.Enabled = False
        Me.txtDescrTlig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTlig.Location = New System.Drawing.Point(452, 145)
        Me.txtDescrTlig.MaxLength = 255
        Me.txtDescrTlig.Name = "txtDescrTlig"
        Me.txtDescrTlig.Size = New System.Drawing.Size(455, 23)
        Me.txtDescrTlig.TabIndex = 303
        '
        'btLocalizaEsquemaLigacao
        '
        Me.btLocalizaEsquemaLigacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaEsquemaLigacao.Image = My.Resources.Resources.search1
        Me.btLocalizaEsquemaLigacao.Location = New System.Drawing.Point(280, 145)
        Me.btLocalizaEsquemaLigacao.Name = "btLocalizaEsquemaLigacao"
        Me.btLocalizaEsquemaLigacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaEsquemaLigacao.TabIndex = 13
        Me.btLocalizaEsquemaLigacao.UseVisualStyleBackColor = True
        '
        'txtCodIdTlig
        '
        Me.txtCodIdTlig.AccessibleDescription = "Código Esquema Ligação"
        Me.txtCodIdTlig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTlig.Location = New System.Drawing.Point(208, 145)
        Me.txtCodIdTlig.MaxLength = 20
        Me.txtCodIdTlig.Name = "txtCodIdTlig"
        Me.txtCodIdTlig.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTlig.TabIndex = 12
        '
        'lblDescrTpotaprt
        '
        Me.lblDescrTpotaprt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpotaprt.AutoSize = True
        Me.lblDescrTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpotaprt.Location = New System.Drawing.Point(559, 120)
        Me.lblDescrTpotaprt.Name = "lblDescrTpotaprt"
        Me.lblDescrTpotaprt.Size = New System.Drawing.Size(110, 15)
        Me.lblDescrTpotaprt.TabIndex = 300
        Me.lblDescrTpotaprt.Text = "Descrição Potência:"
        Me.lblDescrTpotaprt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTpotaprt
        '
        Me.txtDescrTpotaprt.AccessibleDescription = "Descrição Potência"
        Me.txtDescrTpotaprt.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpotaprt.Enabled = False
        Me.txtDescrTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpotaprt.Location = New System.Drawing.Point(675, 116)
        Me.txtDescrTpotaprt.MaxLength = 255
        Me.txtDescrTpotaprt.Name = "txtDescrTpotaprt"
        Me.txtDescrTpotaprt.Size = New System.Drawing.Size(232, 23)
        Me.txtDescrTpotaprt.TabIndex = 297
        '
        'lblPotTpotaprt
        '
        Me.lblPotTpotaprt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPotTpotaprt.AutoSize = True
        Me.lblPotTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPotTpotaprt.Location = New System.Drawing.Point(359, 120)
        Me.lblPotTpotaprt.Name = "lblPotTpotaprt"
        Me.lblPotTpotaprt.Size = New System.Drawing.Size(88, 15)
        Me.lblPotTpotaprt.TabIndex = 299
        Me.lblPotTpotaprt.Text = "Potência (kVA):"
        Me.lblPotTpotaprt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPotTpotaprt
        '
        Me.txtPotTpotaprt.AccessibleDescription = "Potência Aparente (kVA)"
        Me.txtPotTpotaprt.BackColor = System.Drawing.SystemColors.Control
        Me.txtPotTpotaprt.Enabled = False
        Me.txtPotTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPotTpotaprt.Location = New System.Drawing.Point(453, 116)
        Me.txtPotTpotaprt.MaxLength = 11
        Me.txtPotTpotaprt.Name = "txtPotTpotaprt"
        Me.txtPotTpotaprt.Size = New System.Drawing.Size(87, 23)
        Me.txtPotTpotaprt.TabIndex = 295
        Me.txtPotTpotaprt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaPotenciaNominal
        '
        Me.btLocalizaPotenciaNominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPotenciaNominal.Image = My.Resources.Resources.search1
        Me.btLocalizaPotenciaNominal.Location = New System.Drawing.Point(280, 116)
        Me.btLocalizaPotenciaNominal.Name = "btLocalizaPotenciaNominal"
        Me.btLocalizaPotenciaNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPotenciaNominal.TabIndex = 10
        Me.btLocalizaPotenciaNominal.UseVisualStyleBackColor = True
        '
        'txtCodIdTpotaprt
        '
        Me.txtCodIdTpotaprt.AccessibleDescription = "Código Potência Nominal (kVA)"
        Me.txtCodIdTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpotaprt.Location = New System.Drawing.Point(208, 116)
        Me.txtCodIdTpotaprt.MaxLength = 3
        Me.txtCodIdTpotaprt.Name = "txtCodIdTpotaprt"
        Me.txtCodIdTpotaprt.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTpotaprt.TabIndex = 9
        '
        'lblCodIdTpotaprt
        '
        Me.lblCodIdTpotaprt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpotaprt.AutoSize = True
        Me.lblCodIdTpotaprt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpotaprt.Location = New System.Drawing.Point(23, 120)
        Me.lblCodIdTpotaprt.Name = "lblCodIdTpotaprt"
        Me.lblCodIdTpotaprt.Size = New System.Drawing.Size(179, 15)
        Me.lblCodIdTpotaprt.TabIndex = 298
        Me.lblCodIdTpotaprt.Text = "Código Potência Nominal (kVA):"
        Me.lblCodIdTpotaprt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDescrTclaten
        '
        Me.lblDescrTclaten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTclaten.AutoSize = True
        Me.lblDescrTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTclaten.Location = New System.Drawing.Point(567, 91)
        Me.lblDescrTclaten.Name = "lblDescrTclaten"
        Me.lblDescrTclaten.Size = New System.Drawing.Size(102, 15)
        Me.lblDescrTclaten.TabIndex = 293
        Me.lblDescrTclaten.Text = "Descrição Tensão:"
        Me.lblDescrTclaten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTclaten
        '
        Me.txtDescrTclaten.AccessibleDescription = "Descrição Classe Tensão"
        Me.txtDescrTclaten.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTclaten.Enabled = False
        Me.txtDescrTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTclaten.Location = New System.Drawing.Point(675, 87)
        Me.txtDescrTclaten.MaxLength = 255
        Me.txtDescrTclaten.Name = "txtDescrTclaten"
        Me.txtDescrTclaten.Size = New System.Drawing.Size(232, 23)
        Me.txtDescrTclaten.TabIndex = 290
        '
        'lblTenTclaten
        '
        Me.lblTenTclaten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTenTclaten.AutoSize = True
        Me.lblTenTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTenTclaten.Location = New System.Drawing.Point(345, 91)
        Me.lblTenTclaten.Name = "lblTenTclaten"
        Me.lblTenTclaten.Size = New System.Drawing.Size(102, 15)
        Me.lblTenTclaten.TabIndex = 292
        Me.lblTenTclaten.Text = "Classe Tensão (V):"
        Me.lblTenTclaten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTenTclaten
        '
        Me.txtTenTclaten.AccessibleDescription = "Classe Tensão (V)"
        Me.txtTenTclaten.BackColor = System.Drawing.SystemColors.Control
        Me.txtTenTclaten.Enabled = False
        Me.txtTenTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTenTclaten.Location = New System.Drawing.Point(453, 87)
        Me.txtTenTclaten.MaxLength = 11
        Me.txtTenTclaten.Name = "txtTenTclaten"
        Me.txtTenTclaten.Size = New System.Drawing.Size(87, 23)
        Me.txtTenTclaten.TabIndex = 288
        Me.txtTenTclaten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaClasseTensao
        '
        Me.btLocalizaClasseTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaClasseTensao.Image = My.Resources.Resources.search1
        Me.btLocalizaClasseTensao.Location = New System.Drawing.Point(280, 87)
        Me.btLocalizaClasseTensao.Name = "btLocalizaClasseTensao"
        Me.btLocalizaClasseTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaClasseTensao.TabIndex = 7
        Me.btLocalizaClasseTensao.UseVisualStyleBackColor = True
        '
        'txtCodIdTclaten
        '
        Me.txtCodIdTclaten.AccessibleDescription = "Código Classe Tensão"
        Me.txtCodIdTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTclaten.Location = New System.Drawing.Point(208, 87)
        Me.txtCodIdTclaten.MaxLength = 3
        Me.txtCodIdTclaten.Name = "txtCodIdTclaten"
        Me.txtCodIdTclaten.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTclaten.TabIndex = 6
        '
        'lblCodIdTclaten
        '
        Me.lblCodIdTclaten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTclaten.AutoSize = True
        Me.lblCodIdTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTclaten.Location = New System.Drawing.Point(76, 91)
        Me.lblCodIdTclaten.Name = "lblCodIdTclaten"
        Me.lblCodIdTclaten.Size = New System.Drawing.Size(126, 15)
        Me.lblCodIdTclaten.TabIndex = 291
        Me.lblCodIdTclaten.Text = "Código Classe Tensão:"
        Me.lblCodIdTclaten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPac_3
        '
        Me.lblPac_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPac_3.AutoSize = True
        Me.lblPac_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_3.Location = New System.Drawing.Point(580, 55)
        Me.lblPac_3.Name = "lblPac_3"
        Me.lblPac_3.Size = New System.Drawing.Size(194, 15)
        Me.lblPac_3.TabIndex = 286
        Me.lblPac_3.Text = "Ponto Acoplam. Comum Elétrico 3:"
        Me.lblPac_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_3
        '
        Me.txtPac_3.AccessibleDescription = "Ponto Acoplam. Comum Elétrico 3"
        Me.txtPac_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_3.Location = New System.Drawing.Point(780, 51)
        Me.txtPac_3.MaxLength = 20
        Me.txtPac_3.Name = "txtPac_3"
        Me.txtPac_3.Size = New System.Drawing.Size(127, 23)
        Me.txtPac_3.TabIndex = 5
        '
        'lblPac_2
        '
        Me.lblPac_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPac_2.AutoSize = True
        Me.lblPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_2.Location = New System.Drawing.Point(284, 55)
        Me.lblPac_2.Name = "lblPac_2"
        Me.lblPac_2.Size = New System.Drawing.Size(194, 15)
        Me.lblPac_2.TabIndex = 285
        Me.lblPac_2.Text = "Ponto Acoplam. Comum Elétrico 2:"
        Me.lblPac_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_2
        '
        Me.txtPac_2.AccessibleDescription = "Ponto Acoplam. Comum Elétrico 2"
        Me.txtPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_2.Location = New System.Drawing.Point(484, 51)
        Me.txtPac_2.MaxLength = 20
        Me.txtPac_2.Name = "txtPac_2"
        Me.txtPac_2.Size = New System.Drawing.Size(90, 23)
        Me.txtPac_2.TabIndex = 4
        '
        'lblPac_1
        '
        Me.lblPac_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPac_1.AutoSize = True
        Me.lblPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_1.Location = New System.Drawing.Point(8, 55)
        Me.lblPac_1.Name = "lblPac_1"
        Me.lblPac_1.Size = New System.Drawing.Size(194, 15)
        Me.lblPac_1.TabIndex = 284
        Me.lblPac_1.Text = "Ponto Acoplam. Comum Elétrico 1:"
        Me.lblPac_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_1
        '
        Me.txtPac_1.AccessibleDescription = "Ponto Acoplam. Comum Elétrico 1"
        Me.txtPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_1.Location = New System.Drawing.Point(208, 51)
        Me.txtPac_1.MaxLength = 20
        Me.txtPac_1.Name = "txtPac_1"
        Me.txtPac_1.Size = New System.Drawing.Size(70, 23)
        Me.txtPac_1.TabIndex = 3
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(426, 22)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(481, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(287, 26)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 280
        Me.lblDist.Text = "Código da Distr. ANEEL:"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código Identificador"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(208, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'lblCod_id
        '
        Me.lblCod_id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCod_id.AutoSize = True
        Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCod_id.Location = New System.Drawing.Point(83, 26)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
        Me.lblCod_id.TabIndex = 279
        Me.lblCod_id.Text = "Código Identificador:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(869, 31)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 277
        Me.txtId.TabStop = False
        '
        'frmCadastroEquipTransforSubestação
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 586)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroEquipTransforSubestação"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro - Equipamento Transformador de Subestação"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
