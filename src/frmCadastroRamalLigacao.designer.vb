Partial Class frmCadastroRamalLigacao
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroRamalLigacao))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtIdTsitcont_neu = New System.Windows.Forms.TextBox()
        Me.txtIdTsitcont_fas = New System.Windows.Forms.TextBox()
        Me.txtIdSegcon = New System.Windows.Forms.TextBox()
        Me.txtIdTpos = New System.Windows.Forms.TextBox()
        Me.txtIdTare = New System.Windows.Forms.TextBox()
        Me.txtIdConj = New System.Windows.Forms.TextBox()
        Me.txtIdSub = New System.Windows.Forms.TextBox()
        Me.txtIdTfascon = New System.Windows.Forms.TextBox()
        Me.txtIdCtmt = New System.Windows.Forms.TextBox()
        Me.txtIdUntrs = New System.Windows.Forms.TextBox()
        Me.txtIdUntrd = New System.Windows.Forms.TextBox()
        Me.txtIdPonnot_2 = New System.Windows.Forms.TextBox()
        Me.txtIdPonnot_1 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btLimparSituacaoContabil_neu = New System.Windows.Forms.Button()
        Me.btLimparSituacaoContabil_fas = New System.Windows.Forms.Button()
        Me.btLimparPosse = New System.Windows.Forms.Button()
        Me.btLimparAreaLocalizacao = New System.Windows.Forms.Button()
        Me.btLimparSegmentoCondutor = New System.Windows.Forms.Button()
        Me.btLimparConjunto = New System.Windows.Forms.Button()
        Me.btLimparSubestacao = New System.Windows.Forms.Button()
        Me.btLimparFasesConexao = New System.Windows.Forms.Button()
        Me.btLimparTransformadoraSubestacao = New System.Windows.Forms.Button()
        Me.btLimparPontoNotavel2 = New System.Windows.Forms.Button()
        Me.btLimparMediaTensao = New System.Windows.Forms.Button()
        Me.btLimparTransformadoraDistribuicao = New System.Windows.Forms.Button()
        Me.btLimparPontoNotavel1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblComp = New System.Windows.Forms.Label()
        Me.txtComp = New System.Windows.Forms.TextBox()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.lblDescrTsitcont_neu = New System.Windows.Forms.Label()
        Me.txtDescrTsitcont_neu = New System.Windows.Forms.TextBox()
        Me.btLocalizaSituacaoContabil_neu = New System.Windows.Forms.Button()
        Me.txtCodIdTsitcont_neu = New System.Windows.Forms.TextBox()
        Me.lblCodIdTsitcont_neu = New System.Windows.Forms.Label()
        Me.lblTi_neu = New System.Windows.Forms.Label()
        Me.txtTi_neu = New System.Windows.Forms.TextBox()
        Me.lblOdi_neu = New System.Windows.Forms.Label()
        Me.txtOdi_neu = New System.Windows.Forms.TextBox()
        Me.lblDescrTsitcont_fas = New System.Windows.Forms.Label()
        Me.txtDescrTsitcont_fas = New System.Windows.Forms.TextBox()
        Me.btLocalizaSituacaoContabil_fas = New System.Windows.Forms.Button()
        Me.txtCodIdTsitcont_fas = New System.Windows.Forms.TextBox()
        Me.lblCodIdTsitcont_fas = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblTi_fas = New System.Windows.Forms.Label()
        Me.txtTi_fas = New System.Windows.Forms.TextBox()
        Me.lblOdi_fas = New System.Windows.Forms.Label()
        Me.txtOdi_fas = New System.Windows.Forms.TextBox()
        Me.lblDs_tpos = New System.Windows.Forms.Label()
        Me.txtDescrTpos = New System.Windows.Forms.TextBox()
        Me.btLocalizaPosse = New System.Windows.Forms.Button()
        Me.txtCodIdTpos = New System.Windows.Forms.TextBox()
        Me.lblCodIdTpos = New System.Windows.Forms.Label()
        Me.lblCodIdSegcon = New System.Windows.Forms.Label()
        Me.btLocalizarSegmentoCondutor = New System.Windows.Forms.Button()
        Me.txtCodIdSegcon = New System.Windows.Forms.TextBox()
        Me.lblDescrTare = New System.Windows.Forms.Label()
        Me.lblCodIdTare = New System.Windows.Forms.Label()
        Me.txtDescrTare = New System.Windows.Forms.TextBox()
        Me.btLocalizaAreaLocalizacao = New System.Windows.Forms.Button()
        Me.txtCodIdTare = New System.Windows.Forms.TextBox()
        Me.chkSist_inteConj = New System.Windows.Forms.CheckBox()
        Me.chkSist_subtConj = New System.Windows.Forms.CheckBox()
        Me.lblNomConj = New System.Windows.Forms.Label()
        Me.lblCodIdConj = New System.Windows.Forms.Label()
        Me.txtNomConj = New System.Windows.Forms.TextBox()
        Me.btLocalizaConjunto = New System.Windows.Forms.Button()
        Me.txtCodIdConj = New System.Windows.Forms.TextBox()
        Me.lblNomSub = New System.Windows.Forms.Label()
        Me.lblCodIdSub = New System.Windows.Forms.Label()
        Me.txtNomSub = New System.Windows.Forms.TextBox()
        Me.btLocalizaSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdSub = New System.Windows.Forms.TextBox()
        Me.lblCodIdUntrs = New System.Windows.Forms.Label()
        Me.btLocalizaTransformadoraSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdUntrs = New System.Windows.Forms.TextBox()
        Me.lblFasesTfascon = New System.Windows.Forms.Label()
        Me.txtFasesTfascon = New System.Windows.Forms.TextBox()
        Me.lblQuant_fiosTfascon = New System.Windows.Forms.Label()
        Me.lblCodIdTfascon = New System.Windows.Forms.Label()
        Me.txtQuant_fiosTfascon = New System.Windows.Forms.TextBox()
        Me.btLocalizaFasesConexao = New System.Windows.Forms.Button()
        Me.txtCodIdTfascon = New System.Windows.Forms.TextBox()
        Me.lblNomCtmt = New System.Windows.Forms.Label()
        Me.lblCodIdCtmt = New System.Windows.Forms.Label()
        Me.txtNomCtmt = New System.Windows.Forms.TextBox()
        Me.btLocalizaMediaTensao = New System.Windows.Forms.Button()
        Me.txtCodIdCtmt = New System.Windows.Forms.TextBox()
        Me.lblCodIdUntrd = New System.Windows.Forms.Label()
        Me.btLocalizaTransformadoraDistribuicao = New System.Windows.Forms.Button()
        Me.txtCodIdUntrd = New System.Windows.Forms.TextBox()
        Me.lblPac_2 = New System.Windows.Forms.Label()
        Me.txtPac_2 = New System.Windows.Forms.TextBox()
        Me.lblPac_1 = New System.Windows.Forms.Label()
        Me.txtPac_1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCodIdPonnot_2 = New System.Windows.Forms.Label()
        Me.btLocalizaPontoNotavel2 = New System.Windows.Forms.Button()
        Me.txtCodIdPonnot_2 = New System.Windows.Forms.TextBox()
        Me.lblCodIdPonnot_1 = New System.Windows.Forms.Label()
        Me.btLocalizaPontoNotavel1 = New System.Windows.Forms.Button()
        Me.txtCodIdPonnot_1 = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(873, 54)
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
        Me.GroupBox1.Controls.Add(Me.txtIdTsitcont_neu)
        Me.GroupBox1.Controls.Add(Me.txtIdTsitcont_fas)
        Me.GroupBox1.Controls.Add(Me.txtIdSegcon)
        Me.GroupBox1.Controls.Add(Me.txtIdTpos)
        Me.GroupBox1.Controls.Add(Me.txtIdTare)
        Me.GroupBox1.Controls.Add(Me.txtIdConj)
        Me.GroupBox1.Controls.Add(Me.txtIdSub)
        Me.GroupBox1.Controls.Add(Me.txtIdTfascon)
        Me.GroupBox1.Controls.Add(Me.txtIdCtmt)
        Me.GroupBox1.Controls.Add(Me.txtIdUntrs)
        Me.GroupBox1.Controls.Add(Me.txtIdUntrd)
        Me.GroupBox1.Controls.Add(Me.txtIdPonnot_2)
        Me.GroupBox1.Controls.Add(Me.txtIdPonnot_1)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoContabil_neu)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoContabil_fas)
        Me.GroupBox1.Controls.Add(Me.btLimparPosse)
        Me.GroupBox1.Controls.Add(Me.btLimparAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.btLimparSegmentoCondutor)
        Me.GroupBox1.Controls.Add(Me.btLimparConjunto)
        Me.GroupBox1.Controls.Add(Me.btLimparSubestacao)
        Me.GroupBox1.Controls.Add(Me.btLimparFasesConexao)
        Me.GroupBox1.Controls.Add(Me.btLimparTransformadoraSubestacao)
        Me.GroupBox1.Controls.Add(Me.btLimparPontoNotavel2)
        Me.GroupBox1.Controls.Add(Me.btLimparMediaTensao)
        Me.GroupBox1.Controls.Add(Me.btLimparTransformadoraDistribuicao)
        Me.GroupBox1.Controls.Add(Me.btLimparPontoNotavel1)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.lblComp)
        Me.GroupBox1.Controls.Add(Me.txtComp)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescrTsitcont_neu)
        Me.GroupBox1.Controls.Add(Me.txtDescrTsitcont_neu)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSituacaoContabil_neu)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTsitcont_neu)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTsitcont_neu)
        Me.GroupBox1.Controls.Add(Me.lblTi_neu)
        Me.GroupBox1.Controls.Add(Me.txtTi_neu)
        Me.GroupBox1.Controls.Add(Me.lblOdi_neu)
        Me.GroupBox1.Controls.Add(Me.txtOdi_neu)
        Me.GroupBox1.Controls.Add(Me.lblDescrTsitcont_fas)
        Me.GroupBox1.Controls.Add(Me.txtDescrTsitcont_fas)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSituacaoContabil_fas)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTsitcont_fas)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTsitcont_fas)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.lblTi_fas)
        Me.GroupBox1.Controls.Add(Me.txtTi_fas)
        Me.GroupBox1.Controls.Add(Me.lblOdi_fas)
        Me.GroupBox1.Controls.Add(Me.txtOdi_fas)
        Me.GroupBox1.Controls.Add(Me.lblDs_tpos)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpos)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPosse)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.lblCodIdSegcon)
        Me.GroupBox1.Controls.Add(Me.btLocalizarSegmentoCondutor)
        Me.GroupBox1.Controls.Add(Me.txtCodIdSegcon)
        Me.GroupBox1.Controls.Add(Me.lblDescrTare)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTare)
        Me.GroupBox1.Controls.Add(Me.txtDescrTare)
        Me.GroupBox1.Controls.Add(Me.btLocalizaAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTare)
        Me.GroupBox1.Controls.Add(Me.chkSist_inteConj)
        Me.GroupBox1.Controls.Add(Me.chkSist_subtConj)
        Me.GroupBox1.Controls.Add(Me.lblNomConj)
        Me.GroupBox1.Controls.Add(Me.lblCodIdConj)
        Me.GroupBox1.Controls.Add(Me.txtNomConj)
        Me.GroupBox1.Controls.Add(Me.btLocalizaConjunto)
        Me.GroupBox1.Controls.Add(Me.txtCodIdConj)
        Me.GroupBox1.Controls.Add(Me.lblNomSub)
        Me.GroupBox1.Controls.Add(Me.lblCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtNomSub)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdSub)
        Me.GroupBox1.Controls.Add(Me.lblCodIdUntrs)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTransformadoraSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdUntrs)
        Me.GroupBox1.Controls.Add(Me.lblFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.txtFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.lblQuant_fiosTfascon)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.txtQuant_fiosTfascon)
        Me.GroupBox1.Controls.Add(Me.btLocalizaFasesConexao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.lblNomCtmt)
        Me.GroupBox1.Controls.Add(Me.lblCodIdCtmt)
        Me.GroupBox1.Controls.Add(Me.txtNomCtmt)
        Me.GroupBox1.Controls.Add(Me.btLocalizaMediaTensao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdCtmt)
        Me.GroupBox1.Controls.Add(Me.lblCodIdUntrd)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTransformadoraDistribuicao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdUntrd)
        Me.GroupBox1.Controls.Add(Me.lblPac_2)
        Me.GroupBox1.Controls.Add(Me.txtPac_2)
        Me.GroupBox1.Controls.Add(Me.lblPac_1)
        Me.GroupBox1.Controls.Add(Me.txtPac_1)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.lblCodIdPonnot_2)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPontoNotavel2)
        Me.GroupBox1.Controls.Add(Me.txtCodIdPonnot_2)
        Me.GroupBox1.Controls.Add(Me.lblCodIdPonnot_1)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPontoNotavel1)
        Me.GroupBox1.Controls.Add(Me.txtCodIdPonnot_1)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(855, 549)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Ramal de Ligação"
        '
        'txtIdTsitcont_neu
        '
        Me.txtIdTsitcont_neu.Enabled = False
        Me.txtIdTsitcont_neu.Location = New System.Drawing.Point(904, 470)
        Me.txtIdTsitcont_neu.Name = "txtIdTsitcont_neu"
        Me.txtIdTsitcont_neu.ReadOnly = True
        Me.txtIdTsitcont_neu.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitcont_neu.TabIndex = 197
        Me.txtIdTsitcont_neu.TabStop = False
        Me.txtIdTsitcont_neu.Visible = False
        '
        'txtIdTsitcont_fas
        '
        Me.txtIdTsitcont_fas.Enabled = False
        Me.txtIdTsitcont_fas.Location = New System.Drawing.Point(904, 405)
        Me.txtIdTsitcont_fas.Name = "txtIdTsitcont_fas"
        Me.txtIdTsitcont_fas.ReadOnly = True
        Me.txtIdTsitcont_fas.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitcont_fas.TabIndex = 196
        Me.txtIdTsitcont_fas.TabStop = False
        Me.txtIdTsitcont_fas.Visible = False
        '
        'txtIdSegcon
        '
        Me.txtIdSegcon.Enabled = False
        Me.txtIdSegcon.Location = New System.Drawing.Point(904, 311)
        Me.txtIdSegcon.Name = "txtIdSegcon"
        Me.txtIdSegcon.ReadOnly = True
        Me.txtIdSegcon.Size = New System.Drawing.Size(50, 23)
        Me.txtIdSegcon.TabIndex = 195
        Me.txtIdSegcon.TabStop = False
        Me.txtIdSegcon.Visible = False
        '
        'txtIdTpos
        '
        Me.txtIdTpos.Enabled = False
        Me.txtIdTpos.Location = New System.Drawing.Point(904, 341)
        Me.txtIdTpos.Name = "txtIdTpos"
        Me.txtIdTpos.ReadOnly = True
        Me.txtIdTpos.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTpos.TabIndex = 194
        Me.txtIdTpos.TabStop = False
        Me.txtIdTpos.Visible = False
        '
        'txtIdTare
        '
        Me.txtIdTare.Enabled = False
        Me.txtIdTare.Location = New System.Drawing.Point(904, 282)
        Me.txtIdTare.Name = "txtIdTare"
        Me.txtIdTare.ReadOnly = True
        Me.txtIdTare.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTare.TabIndex = 193
        Me.txtIdTare.TabStop = False
        Me.txtIdTare.Visible = False
        '
        'txtIdConj
        '
        Me.txtIdConj.Enabled = False
        Me.txtIdConj.Location = New System.Drawing.Point(904, 239)
        Me.txtIdConj.Name = "txtIdConj"
        Me.txtIdConj.ReadOnly = True
        Me.txtIdConj.Size = New System.Drawing.Size(50, 23)
        Me.txtIdConj.TabIndex = 192
        Me.txtIdConj.TabStop = False
        Me.txtIdConj.Visible = False
        '
        'txtIdSub
        '
        Me.txtIdSub.Enabled = False
        Me.txtIdSub.Location = New System.Drawing.Point(904, 211)
        Me.txtIdSub.Name = "txtIdSub"
        Me.txtIdSub.ReadOnly = True
        Me.txtIdSub.Size = New System.Drawing.Size(50, 23)
        Me.txtIdSub.TabIndex = 191
        Me.txtIdSub.TabStop = False
        Me.txtIdSub.Visible = False
        '
        'txtIdTfascon
        '
        Me.txtIdTfascon.Enabled = False
        Me.txtIdTfascon.Location = New System.Drawing.Point(904, 181)
        Me.txtIdTfascon.Name = "txtIdTfascon"
        Me.txtIdTfascon.ReadOnly = True
        Me.txtIdTfascon.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon.TabIndex = 190
        Me.txtIdTfascon.TabStop = False
        Me.txtIdTfascon.Visible = False
        '
        'txtIdCtmt
        '
        Me.txtIdCtmt.Enabled = False
        Me.txtIdCtmt.Location = New System.Drawing.Point(904, 153)
        Me.txtIdCtmt.Name = "txtIdCtmt"
        Me.txtIdCtmt.ReadOnly = True
        Me.txtIdCtmt.Size = New System.Drawing.Size(50, 23)
        Me.txtIdCtmt.TabIndex = 189
        Me.txtIdCtmt.TabStop = False
        Me.txtIdCtmt.Visible = False
        '
        'txtIdUntrs
        '
        Me.txtIdUntrs.Enabled = False
        Me.txtIdUntrs.Location = New System.Drawing.Point(963, 116)
        Me.txtIdUntrs.Name = "txtIdUntrs"
        Me.txtIdUntrs.ReadOnly = True
        Me.txtIdUntrs.Size = New System.Drawing.Size(50, 23)
        Me.txtIdUntrs.TabIndex = 188
        Me.txtIdUntrs.TabStop = False
        Me.txtIdUntrs.Visible = False
        '
        'txtIdUntrd
        '
        Me.txtIdUntrd.Enabled = False
        Me.txtIdUntrd.Location = New System.Drawing.Point(904, 116)
        Me.txtIdUntrd.Name = "txtIdUntrd"
        Me.txtIdUntrd.ReadOnly = True
        Me.txtIdUntrd.Size = New System.Drawing.Size(50, 23)
        Me.txtIdUntrd.TabIndex = 187
        Me.txtIdUntrd.TabStop = False
        Me.txtIdUntrd.Visible = False
        '
        'txtIdPonnot_2
        '
        Me.txtIdPonnot_2.Enabled = False
        Me.txtIdPonnot_2.Location = New System.Drawing.Point(963, 88)
        Me.txtIdPonnot_2.Name = "txtIdPonnot_2"
        Me.txtIdPonnot_2.ReadOnly = True
        Me.txtIdPonnot_2.Size = New System.Drawing.Size(50, 23)
        Me.txtIdPonnot_2.TabIndex = 186
        Me.txtIdPonnot_2.TabStop = False
        Me.txtIdPonnot_2.Visible = False
        '
        'txtIdPonnot_1
        '
        Me.txtIdPonnot_1.Enabled = False
        Me.txtIdPonnot_1.Location = New System.Drawing.Point(904, 88)
        Me.txtIdPonnot_1.Name = "txtIdPonnot_1"
        Me.txtIdPonnot_1.ReadOnly = True
        Me.txtIdPonnot_1.Size = New System.Drawing.Size(50, 23)
        Me.txtIdPonnot_1.TabIndex = 185
        Me.txtIdPonnot_1.TabStop = False
        Me.txtIdPonnot_1.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Location = New System.Drawing.Point(15, 145)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(824, 1)
        Me.Panel5.TabIndex = 99
        '
        'btLimparSituacaoContabil_neu
        '
        Me.btLimparSituacaoContabil_neu.Image = CType(resources.GetObject("btLimparSituacaoContabil_neu.Image"), System.Drawing.Image)
        Me.btLimparSituacaoContabil_neu.Location = New System.Drawing.Point(320, 470)
        Me.btLimparSituacaoContabil_neu.Name = "btLimparSituacaoContabil_neu"
        Me.btLimparSituacaoContabil_neu.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoContabil_neu.TabIndex = 47
        Me.btLimparSituacaoContabil_neu.UseVisualStyleBackColor = True
        '
        'btLimparSituacaoContabil_fas
        '
        Me.btLimparSituacaoContabil_fas.Image = CType(resources.GetObject("btLimparSituacaoContabil_fas.Image"), System.Drawing.Image)
        Me.btLimparSituacaoContabil_fas.Location = New System.Drawing.Point(320, 405)
        Me.btLimparSituacaoContabil_fas.Name = "btLimparSituacaoContabil_fas"
        Me.btLimparSituacaoContabil_fas.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoContabil_fas.TabIndex = 42
        Me.btLimparSituacaoContabil_fas.UseVisualStyleBackColor = True
        '
        'btLimparPosse
        '
        Me.btLimparPosse.Image = CType(resources.GetObject("btLimparPosse.Image"), System.Drawing.Image)
        Me.btLimparPosse.Location = New System.Drawing.Point(320, 340)
        Me.btLimparPosse.Name = "btLimparPosse"
        Me.btLimparPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPosse.TabIndex = 37
        Me.btLimparPosse.UseVisualStyleBackColor = True
        '
        'btLimparAreaLocalizacao
        '
        Me.btLimparAreaLocalizacao.Image = CType(resources.GetObject("btLimparAreaLocalizacao.Image"), System.Drawing.Image)
        Me.btLimparAreaLocalizacao.Location = New System.Drawing.Point(320, 282)
        Me.btLimparAreaLocalizacao.Name = "btLimparAreaLocalizacao"
        Me.btLimparAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparAreaLocalizacao.TabIndex = 31
        Me.btLimparAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'btLimparSegmentoCondutor
        '
        Me.btLimparSegmentoCondutor.Image = CType(resources.GetObject("btLimparSegmentoCondutor.Image"), System.Drawing.Image)
        Me.btLimparSegmentoCondutor.Location = New System.Drawing.Point(320, 311)
        Me.btLimparSegmentoCondutor.Name = "btLimparSegmentoCondutor"
        Me.btLimparSegmentoCondutor.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSegmentoCondutor.TabIndex = 34
        Me.btLimparSegmentoCondutor.UseVisualStyleBackColor = True
        '
        'btLimparConjunto
        '
        Me.btLimparConjunto.Image = CType(resources.GetObject("btLimparConjunto.Image"), System.Drawing.Image)
        Me.btLimparConjunto.Location = New System.Drawing.Point(320, 239)
        Me.btLimparConjunto.Name = "btLimparConjunto"
        Me.btLimparConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLimparConjunto.TabIndex = 28
        Me.btLimparConjunto.UseVisualStyleBackColor = True
        '
        'btLimparSubestacao
        '
        Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
        Me.btLimparSubestacao.Location = New System.Drawing.Point(320, 210)
        Me.btLimparSubestacao.Name = "btLimparSubestacao"
        Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubestacao.TabIndex = 25
        Me.btLimparSubestacao.UseVisualStyleBackColor = True
        '
        'btLimparFasesConexao
        '
        Me.btLimparFasesConexao.Image = CType(resources.GetObject("btLimparFasesConexao.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao.Location = New System.Drawing.Point(320, 181)
        Me.btLimparFasesConexao.Name = "btLimparFasesConexao"
        Me.btLimparFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao.TabIndex = 22
        Me.btLimparFasesConexao.UseVisualStyleBackColor = True
        '
        'btLimparTransformadoraSubestacao
        '
        Me.btLimparTransformadoraSubestacao.Image = CType(resources.GetObject("btLimparTransformadoraSubestacao.Image"), System.Drawing.Image)
        Me.btLimparTransformadoraSubestacao.Location = New System.Drawing.Point(631, 116)
        Me.btLimparTransformadoraSubestacao.Name = "btLimparTransformadoraSubestacao"
        Me.btLimparTransformadoraSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTransformadoraSubestacao.TabIndex = 16
        Me.btLimparTransformadoraSubestacao.UseVisualStyleBackColor = True
        '
        'btLimparPontoNotavel2
        '
        Me.btLimparPontoNotavel2.Image = CType(resources.GetObject("btLimparPontoNotavel2.Image"), System.Drawing.Image)
        Me.btLimparPontoNotavel2.Location = New System.Drawing.Point(631, 87)
        Me.btLimparPontoNotavel2.Name = "btLimparPontoNotavel2"
        Me.btLimparPontoNotavel2.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPontoNotavel2.TabIndex = 10
        Me.btLimparPontoNotavel2.UseVisualStyleBackColor = True
        '
        'btLimparMediaTensao
        '
        Me.btLimparMediaTensao.Image = CType(resources.GetObject("btLimparMediaTensao.Image"), System.Drawing.Image)
        Me.btLimparMediaTensao.Location = New System.Drawing.Point(320, 152)
        Me.btLimparMediaTensao.Name = "btLimparMediaTensao"
        Me.btLimparMediaTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparMediaTensao.TabIndex = 19
        Me.btLimparMediaTensao.UseVisualStyleBackColor = True
        '
        'btLimparTransformadoraDistribuicao
        '
        Me.btLimparTransformadoraDistribuicao.Image = CType(resources.GetObject("btLimparTransformadoraDistribuicao.Image"), System.Drawing.Image)
        Me.btLimparTransformadoraDistribuicao.Location = New System.Drawing.Point(320, 116)
        Me.btLimparTransformadoraDistribuicao.Name = "btLimparTransformadoraDistribuicao"
        Me.btLimparTransformadoraDistribuicao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTransformadoraDistribuicao.TabIndex = 13
        Me.btLimparTransformadoraDistribuicao.UseVisualStyleBackColor = True
        '
        'btLimparPontoNotavel1
        '
        Me.btLimparPontoNotavel1.Image = CType(resources.GetObject("btLimparPontoNotavel1.Image"), System.Drawing.Image)
        Me.btLimparPontoNotavel1.Location = New System.Drawing.Point(320, 87)
        Me.btLimparPontoNotavel1.Name = "btLimparPontoNotavel1"
        Me.btLimparPontoNotavel1.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPontoNotavel1.TabIndex = 7
        Me.btLimparPontoNotavel1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(15, 499)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(824, 1)
        Me.Panel4.TabIndex = 171
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(15, 434)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(824, 1)
        Me.Panel3.TabIndex = 170
        '
        'lblComp
        '
        Me.lblComp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblComp.AutoSize = True
        Me.lblComp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComp.Location = New System.Drawing.Point(59, 509)
        Me.lblComp.Name = "lblComp"
        Me.lblComp.Size = New System.Drawing.Size(160, 15)
        Me.lblComp.TabIndex = 169
        Me.lblComp.Text = "Comprimento do Ramal (m):"
        Me.lblComp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtComp
        '
        Me.txtComp.AccessibleDescription = "Comprimento do Ramal (m)"
        Me.txtComp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComp.Location = New System.Drawing.Point(225, 506)
        Me.txtComp.MaxLength = 14
        Me.txtComp.Name = "txtComp"
        Me.txtComp.Size = New System.Drawing.Size(154, 23)
        Me.txtComp.TabIndex = 48
        Me.txtComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(492, 506)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(347, 22)
        Me.txtDescr.TabIndex = 49
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(397, 509)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 167
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'lblDescrTsitcont_neu
        '
        Me.lblDescrTsitcont_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitcont_neu.AutoSize = True
        Me.lblDescrTsitcont_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitcont_neu.Location = New System.Drawing.Point(383, 474)
        Me.lblDescrTsitcont_neu.Name = "lblDescrTsitcont_neu"
        Me.lblDescrTsitcont_neu.Size = New System.Drawing.Size(103, 15)
        Me.lblDescrTsitcont_neu.TabIndex = 165
        Me.lblDescrTsitcont_neu.Text = "Situação Contábil:"
        Me.lblDescrTsitcont_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitcont_neu
        '
        Me.txtDescrTsitcont_neu.AccessibleDescription = "Descrição Situação Contábil"
        Me.txtDescrTsitcont_neu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitcont_neu.Enabled = False
        Me.txtDescrTsitcont_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitcont_neu.Location = New System.Drawing.Point(492, 470)
        Me.txtDescrTsitcont_neu.MaxLength = 255
        Me.txtDescrTsitcont_neu.Name = "txtDescrTsitcont_neu"
        Me.txtDescrTsitcont_neu.Size = New System.Drawing.Size(347, 23)
        Me.txtDescrTsitcont_neu.TabIndex = 162
        '
        'btLocalizaSituacaoContabil_neu
        '
        Me.btLocalizaSituacaoContabil_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoContabil_neu.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoContabil_neu.Location = New System.Drawing.Point(297, 470)
        Me.btLocalizaSituacaoContabil_neu.Name = "btLocalizaSituacaoContabil_neu"
        Me.btLocalizaSituacaoContabil_neu.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoContabil_neu.TabIndex = 46
        Me.btLocalizaSituacaoContabil_neu.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitcont_neu
        '
        Me.txtCodIdTsitcont_neu.AccessibleDescription = "Código Ref. Situação Contábil"
        Me.txtCodIdTsitcont_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitcont_neu.Location = New System.Drawing.Point(225, 470)
        Me.txtCodIdTsitcont_neu.MaxLength = 3
        Me.txtCodIdTsitcont_neu.Name = "txtCodIdTsitcont_neu"
        Me.txtCodIdTsitcont_neu.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitcont_neu.TabIndex = 45
        '
        'lblCodIdTsitcont_neu
        '
        Me.lblCodIdTsitcont_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitcont_neu.AutoSize = True
        Me.lblCodIdTsitcont_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitcont_neu.Location = New System.Drawing.Point(51, 474)
        Me.lblCodIdTsitcont_neu.Name = "lblCodIdTsitcont_neu"
        Me.lblCodIdTsitcont_neu.Size = New System.Drawing.Size(168, 15)
        Me.lblCodIdTsitcont_neu.TabIndex = 163
        Me.lblCodIdTsitcont_neu.Text = "Código Ref. Situação Contábil:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTsitcont_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTi_neu
        '
        Me.lblTi_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTi_neu.AutoSize = True
        Me.lblTi_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTi_neu.Location = New System.Drawing.Point(522, 445)
        Me.lblTi_neu.Name = "lblTi_neu"
        Me.lblTi_neu.Size = New System.Drawing.Size(196, 15)
        Me.lblTi_neu.TabIndex = 160
        Me.lblTi_neu.Text = "Código Neutro - Tipo de Instalação:"
        Me.lblTi_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTi_neu
        '
        Me.txtTi_neu.AccessibleDescription = "Código Neutro - Tipo de Instalação"
        Me.txtTi_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTi_neu.Location = New System.Drawing.Point(721, 441)
        Me.txtTi_neu.MaxLength = 2
        Me.txtTi_neu.Name = "txtTi_neu"
        Me.txtTi_neu.Size = New System.Drawing.Size(118, 23)
        Me.txtTi_neu.TabIndex = 44
        '
        'lblOdi_neu
        '
        Me.lblOdi_neu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOdi_neu.AutoSize = True
        Me.lblOdi_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdi_neu.Location = New System.Drawing.Point(12, 445)
        Me.lblOdi_neu.Name = "lblOdi_neu"
        Me.lblOdi_neu.Size = New System.Drawing.Size(207, 15)
        Me.lblOdi_neu.TabIndex = 158
        Me.lblOdi_neu.Text = "Código Neutro - Ordem Imobilização:"
        Me.lblOdi_neu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOdi_neu
        '
        Me.txtOdi_neu.AccessibleDescription = "Código Neutro - Ordem Imobilização"
        Me.txtOdi_neu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdi_neu.Location = New System.Drawing.Point(225, 441)
        Me.txtOdi_neu.MaxLength = 99
        Me.txtOdi_neu.Name = "txtOdi_neu"
        Me.txtOdi_neu.Size = New System.Drawing.Size(261, 23)
        Me.txtOdi_neu.TabIndex = 43
        '
        'lblDescrTsitcont_fas
        '
        Me.lblDescrTsitcont_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitcont_fas.AutoSize = True
        Me.lblDescrTsitcont_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitcont_fas.Location = New System.Drawing.Point(383, 409)
        Me.lblDescrTsitcont_fas.Name = "lblDescrTsitcont_fas"
        Me.lblDescrTsitcont_fas.Size = New System.Drawing.Size(103, 15)
        Me.lblDescrTsitcont_fas.TabIndex = 155
        Me.lblDescrTsitcont_fas.Text = "Situação Contábil:"
        Me.lblDescrTsitcont_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitcont_fas
        '
        Me.txtDescrTsitcont_fas.AccessibleDescription = "Descrição Situação Contábil"
        Me.txtDescrTsitcont_fas.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitcont_fas.Enabled = False
        Me.txtDescrTsitcont_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitcont_fas.Location = New System.Drawing.Point(492, 405)
        Me.txtDescrTsitcont_fas.MaxLength = 255
        Me.txtDescrTsitcont_fas.Name = "txtDescrTsitcont_fas"
        Me.txtDescrTsitcont_fas.Size = New System.Drawing.Size(347, 23)
        Me.txtDescrTsitcont_fas.TabIndex = 152
        '
        'btLocalizaSituacaoContabil_fas
        '
        Me.btLocalizaSituacaoContabil_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoContabil_fas.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoContabil_fas.Location = New System.Drawing.Point(297, 405)
        Me.btLocalizaSituacaoContabil_fas.Name = "btLocalizaSituacaoContabil_fas"
        Me.btLocalizaSituacaoContabil_fas.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoContabil_fas.TabIndex = 41
        Me.btLocalizaSituacaoContabil_fas.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitcont_fas
        '
        Me.txtCodIdTsitcont_fas.AccessibleDescription = "Código Ref. Situação Contábil"
        Me.txtCodIdTsitcont_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitcont_fas.Location = New System.Drawing.Point(225, 405)
        Me.txtCodIdTsitcont_fas.MaxLength = 3
        Me.txtCodIdTsitcont_fas.Name = "txtCodIdTsitcont_fas"
        Me.txtCodIdTsitcont_fas.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitcont_fas.TabIndex = 40
        '
        'lblCodIdTsitcont_fas
        '
        Me.lblCodIdTsitcont_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitcont_fas.AutoSize = True
        Me.lblCodIdTsitcont_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitcont_fas.Location = New System.Drawing.Point(51, 409)
        Me.lblCodIdTsitcont_fas.Name = "lblCodIdTsitcont_fas"
        Me.lblCodIdTsitcont_fas.Size = New System.Drawing.Size(168, 15)
        Me.lblCodIdTsitcont_fas.TabIndex = 153
        Me.lblCodIdTsitcont_fas.Text = "Código Ref. Situação Contábil:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTsitcont_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(15, 369)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(824, 1)
        Me.Panel2.TabIndex = 150
        '
        'lblTi_fas
        '
        Me.lblTi_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTi_fas.AutoSize = True
        Me.lblTi_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTi_fas.Location = New System.Drawing.Point(520, 380)
        Me.lblTi_fas.Name = "lblTi_fas"
        Me.lblTi_fas.Size = New System.Drawing.Size(198, 15)
        Me.lblTi_fas.TabIndex = 149
        Me.lblTi_fas.Text = "Código da Fase - Tipo de Instalação:"
        Me.lblTi_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTi_fas
        '
        Me.txtTi_fas.AccessibleDescription = "Código da Fase - Tipo de Instalação"
        Me.txtTi_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTi_fas.Location = New System.Drawing.Point(721, 376)
        Me.txtTi_fas.MaxLength = 2
        Me.txtTi_fas.Name = "txtTi_fas"
        Me.txtTi_fas.Size = New System.Drawing.Size(118, 23)
        Me.txtTi_fas.TabIndex = 39
        '
        'lblOdi_fas
        '
        Me.lblOdi_fas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOdi_fas.AutoSize = True
        Me.lblOdi_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdi_fas.Location = New System.Drawing.Point(26, 380)
        Me.lblOdi_fas.Name = "lblOdi_fas"
        Me.lblOdi_fas.Size = New System.Drawing.Size(193, 15)
        Me.lblOdi_fas.TabIndex = 147
        Me.lblOdi_fas.Text = "Código Fase - Ordem Imobilização:"
        Me.lblOdi_fas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOdi_fas
        '
        Me.txtOdi_fas.AccessibleDescription = "Código da Fase - Ordem Imobilização"
        Me.txtOdi_fas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdi_fas.Location = New System.Drawing.Point(225, 376)
        Me.txtOdi_fas.MaxLength = 99
        Me.txtOdi_fas.Name = "txtOdi_fas"
        Me.txtOdi_fas.Size = New System.Drawing.Size(261, 23)
        Me.txtOdi_fas.TabIndex = 38
        '
        'lblDs_tpos
        '
        Me.lblDs_tpos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDs_tpos.AutoSize = True
        Me.lblDs_tpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs_tpos.Location = New System.Drawing.Point(376, 344)
        Me.lblDs_tpos.Name = "lblDs_tpos"
        Me.lblDs_tpos.Size = New System.Drawing.Size(110, 15)
        Me.lblDs_tpos.TabIndex = 145
        Me.lblDs_tpos.Text = "Descrição da Posse:"
        Me.lblDs_tpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTpos
        '
        Me.txtDescrTpos.AccessibleDescription = "Descrição da Posse"
        Me.txtDescrTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpos.Enabled = False
        Me.txtDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpos.Location = New System.Drawing.Point(492, 340)
        Me.txtDescrTpos.Name = "txtDescrTpos"
        Me.txtDescrTpos.Size = New System.Drawing.Size(347, 23)
        Me.txtDescrTpos.TabIndex = 142
        '
        'btLocalizaPosse
        '
        Me.btLocalizaPosse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPosse.Image = My.Resources.Resources.search1
        Me.btLocalizaPosse.Location = New System.Drawing.Point(297, 340)
        Me.btLocalizaPosse.Name = "btLocalizaPosse"
        Me.btLocalizaPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPosse.TabIndex = 36
        Me.btLocalizaPosse.UseVisualStyleBackColor = True
        '
        'txtCodIdTpos
        '
        Me.txtCodIdTpos.AccessibleDescription = "Código Ref. Posse"
        Me.txtCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpos.Location = New System.Drawing.Point(225, 340)
        Me.txtCodIdTpos.MaxLength = 2
        Me.txtCodIdTpos.Name = "txtCodIdTpos"
        Me.txtCodIdTpos.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTpos.TabIndex = 35
        '
        'lblCodIdTpos
        '
        Me.lblCodIdTpos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpos.AutoSize = True
        Me.lblCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpos.Location = New System.Drawing.Point(114, 344)
        Me.lblCodIdTpos.Name = "lblCodIdTpos"
        Me.lblCodIdTpos.Size = New System.Drawing.Size(105, 15)
        Me.lblCodIdTpos.TabIndex = 143
        Me.lblCodIdTpos.Text = "Código Ref. Posse:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdSegcon
        '
        Me.lblCodIdSegcon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdSegcon.AutoSize = True
        Me.lblCodIdSegcon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdSegcon.Location = New System.Drawing.Point(59, 315)
        Me.lblCodIdSegcon.Name = "lblCodIdSegcon"
        Me.lblCodIdSegcon.Size = New System.Drawing.Size(160, 15)
        Me.lblCodIdSegcon.TabIndex = 140
        Me.lblCodIdSegcon.Text = "Código Segmento Condutor:"
        Me.lblCodIdSegcon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizarSegmentoCondutor
        '
        Me.btLocalizarSegmentoCondutor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizarSegmentoCondutor.Image = My.Resources.Resources.search1
        Me.btLocalizarSegmentoCondutor.Location = New System.Drawing.Point(297, 311)
        Me.btLocalizarSegmentoCondutor.Name = "btLocalizarSegmentoCondutor"
        Me.btLocalizarSegmentoCondutor.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizarSegmentoCondutor.TabIndex = 33
        Me.btLocalizarSegmentoCondutor.UseVisualStyleBackColor = True
        '
        'txtCodIdSegcon
        '
        Me.txtCodIdSegcon.AccessibleDescription = "Código Segmento Condutor"
        Me.txtCodIdSegcon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSegcon.Location = New System.Drawing.Point(225, 311)
        Me.txtCodIdSegcon.MaxLength = 20
        Me.txtCodIdSegcon.Name = "txtCodIdSegcon"
        Me.txtCodIdSegcon.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdSegcon.TabIndex = 32
        '
        'lblDescrTare
        '
        Me.lblDescrTare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTare.AutoSize = True
        Me.lblDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTare.Location = New System.Drawing.Point(372, 286)
        Me.lblDescrTare.Name = "lblDescrTare"
        Me.lblDescrTare.Size = New System.Drawing.Size(114, 15)
        Me.lblDescrTare.TabIndex = 137
        Me.lblDescrTare.Text = "Àrea de Localização:"
        Me.lblDescrTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTare
        '
        Me.lblCodIdTare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTare.AutoSize = True
        Me.lblCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTare.Location = New System.Drawing.Point(63, 286)
        Me.lblCodIdTare.Name = "lblCodIdTare"
        Me.lblCodIdTare.Size = New System.Drawing.Size(156, 15)
        Me.lblCodIdTare.TabIndex = 136
        Me.lblCodIdTare.Text = "Código Àrea de Localização:"
        Me.lblCodIdTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTare
        '
        Me.txtDescrTare.AccessibleDescription = "Descrição Àrea de Localização"
        Me.txtDescrTare.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTare.Enabled = False
        Me.txtDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTare.Location = New System.Drawing.Point(492, 282)
        Me.txtDescrTare.Name = "txtDescrTare"
        Me.txtDescrTare.Size = New System.Drawing.Size(347, 23)
        Me.txtDescrTare.TabIndex = 134
        '
        'btLocalizaAreaLocalizacao
        '
        Me.btLocalizaAreaLocalizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaAreaLocalizacao.Image = My.Resources.Resources.search1
        Me.btLocalizaAreaLocalizacao.Location = New System.Drawing.Point(297, 282)
        Me.btLocalizaAreaLocalizacao.Name = "btLocalizaAreaLocalizacao"
        Me.btLocalizaAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaAreaLocalizacao.TabIndex = 30
        Me.btLocalizaAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'txtCodIdTare
        '
        Me.txtCodIdTare.AccessibleDescription = "Código Àrea de Localização"
        Me.txtCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTare.Location = New System.Drawing.Point(225, 282)
        Me.txtCodIdTare.MaxLength = 2
        Me.txtCodIdTare.Name = "txtCodIdTare"
        Me.txtCodIdTare.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTare.TabIndex = 29
        '
        'chkSist_inteConj
        '
        Me.chkSist_inteConj.AutoSize = True
        Me.chkSist_inteConj.Enabled = False
        Me.chkSist_inteConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSist_inteConj.Location = New System.Drawing.Point(647, 241)
        Me.chkSist_inteConj.Name = "chkSist_inteConj"
        Me.chkSist_inteConj.Size = New System.Drawing.Size(192, 19)
        Me.chkSist_inteConj.TabIndex = 131
        Me.chkSist_inteConj.Text = "Pertence ao Sistema Interligado"
        '
        'chkSist_subtConj
        '
        Me.chkSist_subtConj.AutoSize = True
        Me.chkSist_subtConj.Enabled = False
        Me.chkSist_subtConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSist_subtConj.Location = New System.Drawing.Point(647, 259)
        Me.chkSist_subtConj.Name = "chkSist_subtConj"
        Me.chkSist_subtConj.Size = New System.Drawing.Size(143, 19)
        Me.chkSist_subtConj.TabIndex = 132
        Me.chkSist_subtConj.Text = "Conjunto Subterrâneo"
        '
        'lblNomConj
        '
        Me.lblNomConj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomConj.AutoSize = True
        Me.lblNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomConj.Location = New System.Drawing.Point(373, 243)
        Me.lblNomConj.Name = "lblNomConj"
        Me.lblNomConj.Size = New System.Drawing.Size(113, 15)
        Me.lblNomConj.TabIndex = 130
        Me.lblNomConj.Text = "Nome do Conjunto:"
        Me.lblNomConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdConj
        '
        Me.lblCodIdConj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdConj.AutoSize = True
        Me.lblCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdConj.Location = New System.Drawing.Point(100, 243)
        Me.lblCodIdConj.Name = "lblCodIdConj"
        Me.lblCodIdConj.Size = New System.Drawing.Size(119, 15)
        Me.lblCodIdConj.TabIndex = 129
        Me.lblCodIdConj.Text = "Código do Conjunto:"
        Me.lblCodIdConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomConj
        '
        Me.txtNomConj.AccessibleDescription = "Nome do Conjunto"
        Me.txtNomConj.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomConj.Enabled = False
        Me.txtNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomConj.Location = New System.Drawing.Point(492, 239)
        Me.txtNomConj.Name = "txtNomConj"
        Me.txtNomConj.Size = New System.Drawing.Size(149, 23)
        Me.txtNomConj.TabIndex = 127
        '
        'btLocalizaConjunto
        '
        Me.btLocalizaConjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaConjunto.Image = My.Resources.Resources.search1
        Me.btLocalizaConjunto.Location = New System.Drawing.Point(297, 239)
        Me.btLocalizaConjunto.Name = "btLocalizaConjunto"
        Me.btLocalizaConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaConjunto.TabIndex = 27
        Me.btLocalizaConjunto.UseVisualStyleBackColor = True
        '
        'txtCodIdConj
        '
        Me.txtCodIdConj.AccessibleDescription = "Código do Conjunto"
        Me.txtCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdConj.Location = New System.Drawing.Point(225, 239)
        Me.txtCodIdConj.MaxLength = 2
        Me.txtCodIdConj.Name = "txtCodIdConj"
        Me.txtCodIdConj.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdConj.TabIndex = 26
        '
        'lblNomSub
        '
        Me.lblNomSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomSub.AutoSize = True
        Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomSub.Location = New System.Drawing.Point(364, 214)
        Me.lblNomSub.Name = "lblNomSub"
        Me.lblNomSub.Size = New System.Drawing.Size(122, 15)
        Me.lblNomSub.TabIndex = 125
        Me.lblNomSub.Text = "Nome da Subestação:"
        Me.lblNomSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdSub
        '
        Me.lblCodIdSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdSub.AutoSize = True
        Me.lblCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdSub.Location = New System.Drawing.Point(107, 213)
        Me.lblCodIdSub.Name = "lblCodIdSub"
        Me.lblCodIdSub.Size = New System.Drawing.Size(112, 15)
        Me.lblCodIdSub.TabIndex = 124
        Me.lblCodIdSub.Text = "Código Subestação:"
        Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomSub
        '
        Me.txtNomSub.AccessibleDescription = "Nome da Subestação"
        Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomSub.Enabled = False
        Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomSub.Location = New System.Drawing.Point(492, 210)
        Me.txtNomSub.Name = "txtNomSub"
        Me.txtNomSub.Size = New System.Drawing.Size(347, 23)
        Me.txtNomSub.TabIndex = 122
        '
        'btLocalizaSubestacao
        '
        Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSubestacao.Location = New System.Drawing.Point(297, 210)
        Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
        Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubestacao.TabIndex = 24
        Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdSub
        '
        Me.txtCodIdSub.AccessibleDescription = "Código da Subestação"
        Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSub.Location = New System.Drawing.Point(225, 210)
        Me.txtCodIdSub.MaxLength = 20
        Me.txtCodIdSub.Name = "txtCodIdSub"
        Me.txtCodIdSub.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdSub.TabIndex = 23
        '
        'lblCodIdUntrs
        '
        Me.lblCodIdUntrs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdUntrs.AutoSize = True
        Me.lblCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdUntrs.Location = New System.Drawing.Point(363, 120)
        Me.lblCodIdUntrs.Name = "lblCodIdUntrs"
        Me.lblCodIdUntrs.Size = New System.Drawing.Size(167, 15)
        Me.lblCodIdUntrs.TabIndex = 120
        Me.lblCodIdUntrs.Text = "Código Transf. de Subestação:"
        Me.lblCodIdUntrs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizaTransformadoraSubestacao
        '
        Me.btLocalizaTransformadoraSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTransformadoraSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaTransformadoraSubestacao.Location = New System.Drawing.Point(608, 116)
        Me.btLocalizaTransformadoraSubestacao.Name = "btLocalizaTransformadoraSubestacao"
        Me.btLocalizaTransformadoraSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTransformadoraSubestacao.TabIndex = 15
        Me.btLocalizaTransformadoraSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdUntrs
        '
        Me.txtCodIdUntrs.AccessibleDescription = "Código Transf. de Subestação"
        Me.txtCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdUntrs.Location = New System.Drawing.Point(536, 116)
        Me.txtCodIdUntrs.MaxLength = 20
        Me.txtCodIdUntrs.Name = "txtCodIdUntrs"
        Me.txtCodIdUntrs.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdUntrs.TabIndex = 14
        '
        'lblFasesTfascon
        '
        Me.lblFasesTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon.AutoSize = True
        Me.lblFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon.Location = New System.Drawing.Point(571, 185)
        Me.lblFasesTfascon.Name = "lblFasesTfascon"
        Me.lblFasesTfascon.Size = New System.Drawing.Size(103, 15)
        Me.lblFasesTfascon.TabIndex = 117
        Me.lblFasesTfascon.Text = "Quantidade Fases:"
        Me.lblFasesTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon
        '
        Me.txtFasesTfascon.AccessibleDescription = "Descrição Quant. Fases"
        Me.txtFasesTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon.Enabled = False
        Me.txtFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon.Location = New System.Drawing.Point(680, 181)
        Me.txtFasesTfascon.Name = "txtFasesTfascon"
        Me.txtFasesTfascon.Size = New System.Drawing.Size(159, 23)
        Me.txtFasesTfascon.TabIndex = 116
        '
        'lblQuant_fiosTfascon
        '
        Me.lblQuant_fiosTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuant_fiosTfascon.AutoSize = True
        Me.lblQuant_fiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuant_fiosTfascon.Location = New System.Drawing.Point(390, 185)
        Me.lblQuant_fiosTfascon.Name = "lblQuant_fiosTfascon"
        Me.lblQuant_fiosTfascon.Size = New System.Drawing.Size(96, 15)
        Me.lblQuant_fiosTfascon.TabIndex = 115
        Me.lblQuant_fiosTfascon.Text = "Quantidade Fios:"
        Me.lblQuant_fiosTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTfascon
        '
        Me.lblCodIdTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon.AutoSize = True
        Me.lblCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon.Location = New System.Drawing.Point(74, 185)
        Me.lblCodIdTfascon.Name = "lblCodIdTfascon"
        Me.lblCodIdTfascon.Size = New System.Drawing.Size(145, 15)
        Me.lblCodIdTfascon.TabIndex = 114
        Me.lblCodIdTfascon.Text = "Código Fases de Conexão:"
        Me.lblCodIdTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuant_fiosTfascon
        '
        Me.txtQuant_fiosTfascon.AccessibleDescription = "Descrição Quant. Fios"
        Me.txtQuant_fiosTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuant_fiosTfascon.Enabled = False
        Me.txtQuant_fiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuant_fiosTfascon.Location = New System.Drawing.Point(492, 181)
        Me.txtQuant_fiosTfascon.Name = "txtQuant_fiosTfascon"
        Me.txtQuant_fiosTfascon.Size = New System.Drawing.Size(70, 23)
        Me.txtQuant_fiosTfascon.TabIndex = 112
        '
        'btLocalizaFasesConexao
        '
        Me.btLocalizaFasesConexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao.Location = New System.Drawing.Point(297, 181)
        Me.btLocalizaFasesConexao.Name = "btLocalizaFasesConexao"
        Me.btLocalizaFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao.TabIndex = 21
        Me.btLocalizaFasesConexao.UseVisualStyleBackColor = True
        '
        'txtCodIdTfascon
        '
        Me.txtCodIdTfascon.AccessibleDescription = "Código Fases de Conexão"
        Me.txtCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon.Location = New System.Drawing.Point(225, 181)
        Me.txtCodIdTfascon.MaxLength = 4
        Me.txtCodIdTfascon.Name = "txtCodIdTfascon"
        Me.txtCodIdTfascon.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon.TabIndex = 20
        '
        'lblNomCtmt
        '
        Me.lblNomCtmt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCtmt.AutoSize = True
        Me.lblNomCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomCtmt.Location = New System.Drawing.Point(366, 156)
        Me.lblNomCtmt.Name = "lblNomCtmt"
        Me.lblNomCtmt.Size = New System.Drawing.Size(120, 15)
        Me.lblNomCtmt.TabIndex = 110
        Me.lblNomCtmt.Text = "Nome Média Tensão:"
        Me.lblNomCtmt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdCtmt
        '
        Me.lblCodIdCtmt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdCtmt.AutoSize = True
        Me.lblCodIdCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdCtmt.Location = New System.Drawing.Point(48, 156)
        Me.lblCodIdCtmt.Name = "lblCodIdCtmt"
        Me.lblCodIdCtmt.Size = New System.Drawing.Size(171, 15)
        Me.lblCodIdCtmt.TabIndex = 109
        Me.lblCodIdCtmt.Text = "Código Circuito Média Tensão:"
        Me.lblCodIdCtmt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomCtmt
        '
        Me.txtNomCtmt.AccessibleDescription = "Nome Média Tensão"
        Me.txtNomCtmt.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomCtmt.Enabled = False
        Me.txtNomCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomCtmt.Location = New System.Drawing.Point(492, 152)
        Me.txtNomCtmt.MaxLength = 255
        Me.txtNomCtmt.Name = "txtNomCtmt"
        Me.txtNomCtmt.Size = New System.Drawing.Size(347, 23)
        Me.txtNomCtmt.TabIndex = 107
        '
        'btLocalizaMediaTensao
        '
        Me.btLocalizaMediaTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaMediaTensao.Image = My.Resources.Resources.search1
        Me.btLocalizaMediaTensao.Location = New System.Drawing.Point(297, 152)
        Me.btLocalizaMediaTensao.Name = "btLocalizaMediaTensao"
        Me.btLocalizaMediaTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaMediaTensao.TabIndex = 18
        Me.btLocalizaMediaTensao.UseVisualStyleBackColor = True
        '
        'txtCodIdCtmt
        '
        Me.txtCodIdCtmt.AccessibleDescription = "Código Circuito Média Tensão"
        Me.txtCodIdCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdCtmt.Location = New System.Drawing.Point(225, 152)
        Me.txtCodIdCtmt.MaxLength = 20
        Me.txtCodIdCtmt.Name = "txtCodIdCtmt"
        Me.txtCodIdCtmt.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdCtmt.TabIndex = 17
        '
        'lblCodIdUntrd
        '
        Me.lblCodIdUntrd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdUntrd.AutoSize = True
        Me.lblCodIdUntrd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdUntrd.Location = New System.Drawing.Point(49, 120)
        Me.lblCodIdUntrd.Name = "lblCodIdUntrd"
        Me.lblCodIdUntrd.Size = New System.Drawing.Size(170, 15)
        Me.lblCodIdUntrd.TabIndex = 105
        Me.lblCodIdUntrd.Text = "Código Transf. de Distribuição:"
        Me.lblCodIdUntrd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizaTransformadoraDistribuicao
        '
        Me.btLocalizaTransformadoraDistribuicao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTransformadoraDistribuicao.Image = My.Resources.Resources.search1
        Me.btLocalizaTransformadoraDistribuicao.Location = New System.Drawing.Point(297, 116)
        Me.btLocalizaTransformadoraDistribuicao.Name = "btLocalizaTransformadoraDistribuicao"
        Me.btLocalizaTransformadoraDistribuicao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTransformadoraDistribuicao.TabIndex = 12
        Me.btLocalizaTransformadoraDistribuicao.UseVisualStyleBackColor = True
        '
        'txtCodIdUntrd
        '
        Me.txtCodIdUntrd.AccessibleDescription = "Código Transf. de Distribuição"
        Me.txtCodIdUntrd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdUntrd.Location = New System.Drawing.Point(225, 116)
        Me.txtCodIdUntrd.MaxLength = 20
        Me.txtCodIdUntrd.Name = "txtCodIdUntrd"
        Me.txtCodIdUntrd.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdUntrd.TabIndex = 11
        '
        'lblPac_2
        '
        Me.lblPac_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPac_2.AutoSize = True
        Me.lblPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_2.Location = New System.Drawing.Point(353, 55)
        Me.lblPac_2.Name = "lblPac_2"
        Me.lblPac_2.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_2.TabIndex = 102
        Me.lblPac_2.Text = "Ponto Acopl. Comum Elétrico 2:"
        Me.lblPac_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_2
        '
        Me.txtPac_2.AccessibleDescription = "Ponto Acoplamento Comum Elétrico 2"
        Me.txtPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_2.Location = New System.Drawing.Point(536, 51)
        Me.txtPac_2.MaxLength = 20
        Me.txtPac_2.Name = "txtPac_2"
        Me.txtPac_2.Size = New System.Drawing.Size(303, 23)
        Me.txtPac_2.TabIndex = 4
        '
        'lblPac_1
        '
        Me.lblPac_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPac_1.AutoSize = True
        Me.lblPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_1.Location = New System.Drawing.Point(42, 55)
        Me.lblPac_1.Name = "lblPac_1"
        Me.lblPac_1.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_1.TabIndex = 100
        Me.lblPac_1.Text = "Ponto Acopl. Comum Elétrico 1:"
        Me.lblPac_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_1
        '
        Me.txtPac_1.AccessibleDescription = "Ponto Acoplamento Comum Elétrico 1"
        Me.txtPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_1.Location = New System.Drawing.Point(225, 51)
        Me.txtPac_1.MaxLength = 20
        Me.txtPac_1.Name = "txtPac_1"
        Me.txtPac_1.Size = New System.Drawing.Size(118, 23)
        Me.txtPac_1.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(15, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(824, 1)
        Me.Panel1.TabIndex = 98
        '
        'lblCodIdPonnot_2
        '
        Me.lblCodIdPonnot_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdPonnot_2.AutoSize = True
        Me.lblCodIdPonnot_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdPonnot_2.Location = New System.Drawing.Point(349, 91)
        Me.lblCodIdPonnot_2.Name = "lblCodIdPonnot_2"
        Me.lblCodIdPonnot_2.Size = New System.Drawing.Size(181, 15)
        Me.lblCodIdPonnot_2.TabIndex = 27
        Me.lblCodIdPonnot_2.Text = "Código Ponto Notável Conect. 2:"
        Me.lblCodIdPonnot_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizaPontoNotavel2
        '
        Me.btLocalizaPontoNotavel2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPontoNotavel2.Image = My.Resources.Resources.search1
        Me.btLocalizaPontoNotavel2.Location = New System.Drawing.Point(608, 87)
        Me.btLocalizaPontoNotavel2.Name = "btLocalizaPontoNotavel2"
        Me.btLocalizaPontoNotavel2.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPontoNotavel2.TabIndex = 9
        Me.btLocalizaPontoNotavel2.UseVisualStyleBackColor = True
        '
        'txtCodIdPonnot_2
        '
        Me.txtCodIdPonnot_2.AccessibleDescription = "Código Ponto Notável Conectado 2"
        Me.txtCodIdPonnot_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdPonnot_2.Location = New System.Drawing.Point(536, 87)
        Me.txtCodIdPonnot_2.MaxLength = 20
        Me.txtCodIdPonnot_2.Name = "txtCodIdPonnot_2"
        Me.txtCodIdPonnot_2.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdPonnot_2.TabIndex = 8
        '
        'lblCodIdPonnot_1
        '
        Me.lblCodIdPonnot_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdPonnot_1.AutoSize = True
        Me.lblCodIdPonnot_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdPonnot_1.Location = New System.Drawing.Point(38, 91)
        Me.lblCodIdPonnot_1.Name = "lblCodIdPonnot_1"
        Me.lblCodIdPonnot_1.Size = New System.Drawing.Size(181, 15)
        Me.lblCodIdPonnot_1.TabIndex = 24
        Me.lblCodIdPonnot_1.Text = "Código Ponto Notável Conect. 1:"
        Me.lblCodIdPonnot_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizaPontoNotavel1
        '
        Me.btLocalizaPontoNotavel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPontoNotavel1.Image = My.Resources.Resources.search1
        Me.btLocalizaPontoNotavel1.Location = New System.Drawing.Point(297, 87)
        Me.btLocalizaPontoNotavel1.Name = "btLocalizaPontoNotavel1"
        Me.btLocalizaPontoNotavel1.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPontoNotavel1.TabIndex = 6
        Me.btLocalizaPontoNotavel1.UseVisualStyleBackColor = True
        '
        'txtCodIdPonnot_1
        '
        Me.txtCodIdPonnot_1.AccessibleDescription = "Código Ponto Notável Conectado 1"
        Me.txtCodIdPonnot_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdPonnot_1.Location = New System.Drawing.Point(225, 87)
        Me.txtCodIdPonnot_1.MaxLength = 20
        Me.txtCodIdPonnot_1.Name = "txtCodIdPonnot_1"
        Me.txtCodIdPonnot_1.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdPonnot_1.TabIndex = 5
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(536, 22)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(303, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(397, 26)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 17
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
        Me.lblCod_id.Location = New System.Drawing.Point(41, 26)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(178, 15)
        Me.lblCod_id.TabIndex = 14
        Me.lblCod_id.Text = "Código Ident. Ramal de Ligação:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código Ident. Ramal de Ligação"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(225, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(118, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(801, 31)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 7
        Me.txtId.TabStop = False
        '
        'frmCadastroRamalLigacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 618)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroRamalLigacao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro Ramal de Ligação"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
