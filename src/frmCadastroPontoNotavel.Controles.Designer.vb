Partial Class frmCadastroPontoNotavel
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroPontoNotavel))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtIdConj = New System.Windows.Forms.TextBox()
        Me.txtIdTsitcont = New System.Windows.Forms.TextBox()
        Me.txtIdTare = New System.Windows.Forms.TextBox()
        Me.txtIdTestalt = New System.Windows.Forms.TextBox()
        Me.txtIdTestesf = New System.Windows.Forms.TextBox()
        Me.txtIdTestmat = New System.Windows.Forms.TextBox()
        Me.txtIdTestr = New System.Windows.Forms.TextBox()
        Me.txtIdTpos = New System.Windows.Forms.TextBox()
        Me.txtIdTponnot = New System.Windows.Forms.TextBox()
        Me.btLimparSituacaoContabil = New System.Windows.Forms.Button()
        Me.btLimparConjunto = New System.Windows.Forms.Button()
        Me.btLimparAreaLocalizacao = New System.Windows.Forms.Button()
        Me.btLimparAlturaEstrutura = New System.Windows.Forms.Button()
        Me.btLimparEsforcoEstrutura = New System.Windows.Forms.Button()
        Me.btLimparMaterialEstrutura = New System.Windows.Forms.Button()
        Me.btLimparTipoEstrutura = New System.Windows.Forms.Button()
        Me.btLimparPosse = New System.Windows.Forms.Button()
        Me.btLimparTipoPontoNotavel = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.lblDescrTsitcont = New System.Windows.Forms.Label()
        Me.txtDescrTsitcont = New System.Windows.Forms.TextBox()
        Me.btLocalizaSituacaoContabil = New System.Windows.Forms.Button()
        Me.txtCodIdTsitcont = New System.Windows.Forms.TextBox()
        Me.lblCodIdTsitcont = New System.Windows.Forms.Label()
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
        Me.LblCm = New System.Windows.Forms.Label()
        Me.txtCm = New System.Windows.Forms.TextBox()
        Me.lblTi = New System.Windows.Forms.Label()
        Me.txtTi = New System.Windows.Forms.TextBox()
        Me.lblOdi = New System.Windows.Forms.Label()
        Me.txtOdi = New System.Windows.Forms.TextBox()
        Me.lblMun = New System.Windows.Forms.Label()
        Me.txtMun = New System.Windows.Forms.TextBox()
        Me.chkSistInteConj = New System.Windows.Forms.CheckBox()
        Me.chkSistSubtConj = New System.Windows.Forms.CheckBox()
        Me.lblNomConj = New System.Windows.Forms.Label()
        Me.lblCodIdConj = New System.Windows.Forms.Label()
        Me.txtNomConj = New System.Windows.Forms.TextBox()
        Me.btLocalizaConjunto = New System.Windows.Forms.Button()
        Me.txtCodIdConj = New System.Windows.Forms.TextBox()
        Me.lblDescrTare = New System.Windows.Forms.Label()
        Me.lblCodIdTare = New System.Windows.Forms.Label()
        Me.txtDescrTare = New System.Windows.Forms.TextBox()
        Me.btLocalizaAreaLocalizacao = New System.Windows.Forms.Button()
        Me.txtCodIdTare = New System.Windows.Forms.TextBox()
        Me.lblDescrTestalt = New System.Windows.Forms.Label()
        Me.txtDescrTestalt = New System.Windows.Forms.TextBox()
        Me.lblAltTestalt = New System.Windows.Forms.Label()
        Me.lblCodIdTestalt = New System.Windows.Forms.Label()
        Me.txtAltTestalt = New System.Windows.Forms.TextBox()
        Me.btLocalizaAlturaEstrutura = New System.Windows.Forms.Button()
        Me.txtCodIdTestalt = New System.Windows.Forms.TextBox()
        Me.lblDescrTestesf = New System.Windows.Forms.Label()
        Me.txtDescrTestesf = New System.Windows.Forms.TextBox()
        Me.lblEsfTestesf = New System.Windows.Forms.Label()
        Me.lblCodIdTestesf = New System.Windows.Forms.Label()
        Me.txtEsfTestesf = New System.Windows.Forms.TextBox()
        Me.btLocalizaEsforcoEstrutura = New System.Windows.Forms.Button()
        Me.txtCodIdTestesf = New System.Windows.Forms.TextBox()
        Me.lblDescrTestmat = New System.Windows.Forms.Label()
        Me.lblCodIdTestmat = New System.Windows.Forms.Label()
        Me.txtDescrTestmat = New System.Windows.Forms.TextBox()
        Me.btLocalizaMaterialEstrutura = New System.Windows.Forms.Button()
        Me.txtCodIdTestmat = New System.Windows.Forms.TextBox()
        Me.lblDescrTestr = New System.Windows.Forms.Label()
        Me.lblCodIdTestr = New System.Windows.Forms.Label()
        Me.txtDescrTestr = New System.Windows.Forms.TextBox()
        Me.btLocalizaTipoEstrutura = New System.Windows.Forms.Button()
        Me.txCodIdTestr = New System.Windows.Forms.TextBox()
        Me.lblDescrTpos = New System.Windows.Forms.Label()
        Me.txtDescrTpos = New System.Windows.Forms.TextBox()
        Me.btLocalizaPosse = New System.Windows.Forms.Button()
        Me.txtCodIdTpos = New System.Windows.Forms.TextBox()
        Me.lblCodIdTpos = New System.Windows.Forms.Label()
        Me.lblDescrTponnot = New System.Windows.Forms.Label()
        Me.lblCodIdTponnot = New System.Windows.Forms.Label()
        Me.txtDescrTponnot = New System.Windows.Forms.TextBox()
        Me.btLocalizaTipoPontoNotavel = New System.Windows.Forms.Button()
        Me.txtCodIdTponnot = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(846, 54)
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
        Me.btExcluir.Size = New System.Drawing.Size(46, 51)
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
        Me.GroupBox1.Controls.Add(Me.txtIdConj)
        Me.GroupBox1.Controls.Add(Me.txtIdTsitcont)
        Me.GroupBox1.Controls.Add(Me.txtIdTare)
        Me.GroupBox1.Controls.Add(Me.txtIdTestalt)
        Me.GroupBox1.Controls.Add(Me.txtIdTestesf)
        Me.GroupBox1.Controls.Add(Me.txtIdTestmat)
        Me.GroupBox1.Controls.Add(Me.txtIdTestr)
        Me.GroupBox1.Controls.Add(Me.txtIdTpos)
        Me.GroupBox1.Controls.Add(Me.txtIdTponnot)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoContabil)
        Me.GroupBox1.Controls.Add(Me.btLimparConjunto)
        Me.GroupBox1.Controls.Add(Me.btLimparAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.btLimparAlturaEstrutura)
        Me.GroupBox1.Controls.Add(Me.btLimparEsforcoEstrutura)
        Me.GroupBox1.Controls.Add(Me.btLimparMaterialEstrutura)
        Me.GroupBox1.Controls.Add(Me.btLimparTipoEstrutura)
        Me.GroupBox1.Controls.Add(Me.btLimparPosse)
        Me.GroupBox1.Controls.Add(Me.btLimparTipoPontoNotavel)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescrTsitcont)
        Me.GroupBox1.Controls.Add(Me.txtDescrTsitcont)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSituacaoContabil)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTsitcont)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTsitcont)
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
        Me.GroupBox1.Controls.Add(Me.LblCm)
        Me.GroupBox1.Controls.Add(Me.txtCm)
        Me.GroupBox1.Controls.Add(Me.lblTi)
        Me.GroupBox1.Controls.Add(Me.txtTi)
        Me.GroupBox1.Controls.Add(Me.lblOdi)
        Me.GroupBox1.Controls.Add(Me.txtOdi)
        Me.GroupBox1.Controls.Add(Me.lblMun)
        Me.GroupBox1.Controls.Add(Me.txtMun)
        Me.GroupBox1.Controls.Add(Me.chkSistInteConj)
        Me.GroupBox1.Controls.Add(Me.chkSistSubtConj)
        Me.GroupBox1.Controls.Add(Me.lblNomConj)
        Me.GroupBox1.Controls.Add(Me.lblCodIdConj)
        Me.GroupBox1.Controls.Add(Me.txtNomConj)
        Me.GroupBox1.Controls.Add(Me.btLocalizaConjunto)
        Me.GroupBox1.Controls.Add(Me.txtCodIdConj)
        Me.GroupBox1.Controls.Add(Me.lblDescrTare)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTare)
        Me.GroupBox1.Controls.Add(Me.txtDescrTare)
        Me.GroupBox1.Controls.Add(Me.btLocalizaAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTare)
        Me.GroupBox1.Controls.Add(Me.lblDescrTestalt)
        Me.GroupBox1.Controls.Add(Me.txtDescrTestalt)
        Me.GroupBox1.Controls.Add(Me.lblAltTestalt)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTestalt)
        Me.GroupBox1.Controls.Add(Me.txtAltTestalt)
        Me.GroupBox1.Controls.Add(Me.btLocalizaAlturaEstrutura)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTestalt)
        Me.GroupBox1.Controls.Add(Me.lblDescrTestesf)
        Me.GroupBox1.Controls.Add(Me.txtDescrTestesf)
        Me.GroupBox1.Controls.Add(Me.lblEsfTestesf)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTestesf)
        Me.GroupBox1.Controls.Add(Me.txtEsfTestesf)
        Me.GroupBox1.Controls.Add(Me.btLocalizaEsforcoEstrutura)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTestesf)
        Me.GroupBox1.Controls.Add(Me.lblDescrTestmat)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTestmat)
        Me.GroupBox1.Controls.Add(Me.txtDescrTestmat)
        Me.GroupBox1.Controls.Add(Me.btLocalizaMaterialEstrutura)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTestmat)
        Me.GroupBox1.Controls.Add(Me.lblDescrTestr)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTestr)
        Me.GroupBox1.Controls.Add(Me.txtDescrTestr)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTipoEstrutura)
        Me.GroupBox1.Controls.Add(Me.txCodIdTestr)
        Me.GroupBox1.Controls.Add(Me.lblDescrTpos)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpos)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPosse)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.lblDescrTponnot)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTponnot)
        Me.GroupBox1.Controls.Add(Me.txtDescrTponnot)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTipoPontoNotavel)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTponnot)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(829, 485)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados de Ponto Notável"
        '
        'txtIdConj
        '
        Me.txtIdConj.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtIdConj.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdConj.Enabled = False
        Me.txtIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdConj.Location = New System.Drawing.Point(857, 261)
        Me.txtIdConj.Name = "txtIdConj"
        Me.txtIdConj.Size = New System.Drawing.Size(40, 23)
        Me.txtIdConj.TabIndex = 116
        Me.txtIdConj.Visible = False
        '
        'txtIdTsitcont
        '
        Me.txtIdTsitcont.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtIdTsitcont.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTsitcont.Enabled = False
        Me.txtIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTsitcont.Location = New System.Drawing.Point(857, 418)
        Me.txtIdTsitcont.Name = "txtIdTsitcont"
        Me.txtIdTsitcont.Size = New System.Drawing.Size(40, 23)
        Me.txtIdTsitcont.TabIndex = 115
        Me.txtIdTsitcont.Visible = False
        '
        'txtIdTare
        '
        Me.txtIdTare.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtIdTare.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTare.Enabled = False
        Me.txtIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTare.Location = New System.Drawing.Point(857, 232)
        Me.txtIdTare.Name = "txtIdTare"
        Me.txtIdTare.Size = New System.Drawing.Size(40, 23)
        Me.txtIdTare.TabIndex = 114
        Me.txtIdTare.Visible = False
        '
        'txtIdTestalt
        '
        Me.txtIdTestalt.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtIdTestalt.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTestalt.Enabled = False
        Me.txtIdTestalt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTestalt.Location = New System.Drawing.Point(857, 203)
        Me.txtIdTestalt.Name = "txtIdTestalt"
        Me.txtIdTestalt.Size = New System.Drawing.Size(40, 23)
        Me.txtIdTestalt.TabIndex = 113
        Me.txtIdTestalt.Visible = False
        '
        'txtIdTestesf
        '
        Me.txtIdTestesf.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtIdTestesf.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTestesf.Enabled = False
        Me.txtIdTestesf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTestesf.Location = New System.Drawing.Point(857, 174)
        Me.txtIdTestesf.Name = "txtIdTestesf"
        Me.txtIdTestesf.Size = New System.Drawing.Size(40, 23)
        Me.txtIdTestesf.TabIndex = 112
        Me.txtIdTestesf.Visible = False
        '
        'txtIdTestmat
        '
        Me.txtIdTestmat.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtIdTestmat.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTestmat.Enabled = False
        Me.txtIdTestmat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTestmat.Location = New System.Drawing.Point(857, 145)
        Me.txtIdTestmat.Name = "txtIdTestmat"
        Me.txtIdTestmat.Size = New System.Drawing.Size(40, 23)
        Me.txtIdTestmat.TabIndex = 111
        Me.txtIdTestmat.Visible = False
        '
        'txtIdTestr
        '
        Me.txtIdTestr.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtIdTestr.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTestr.Enabled = False
        Me.txtIdTestr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTestr.Location = New System.Drawing.Point(857, 116)
        Me.txtIdTestr.Name = "txtIdTestr"
        Me.txtIdTestr.Size = New System.Drawing.Size(40, 23)
        Me.txtIdTestr.TabIndex = 110
        Me.txtIdTestr.Visible = False
        '
        'txtIdTpos
        '
        Me.txtIdTpos.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtIdTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTpos.Enabled = False
        Me.txtIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTpos.Location = New System.Drawing.Point(857, 87)
        Me.txtIdTpos.Name = "txtIdTpos"
        Me.txtIdTpos.Size = New System.Drawing.Size(40, 23)
        Me.txtIdTpos.TabIndex = 109
        Me.txtIdTpos.Visible = False
        '
        'txtIdTponnot
        '
        Me.txtIdTponnot.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtIdTponnot.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTponnot.Enabled = False
        Me.txtIdTponnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTponnot.Location = New System.Drawing.Point(857, 58)
        Me.txtIdTponnot.Name = "txtIdTponnot"
        Me.txtIdTponnot.Size = New System.Drawing.Size(40, 23)
        Me.txtIdTponnot.TabIndex = 108
        Me.txtIdTponnot.Visible = False
        '
        'btLimparSituacaoContabil
        '
        Me.btLimparSituacaoContabil.Image = CType(resources.GetObject("btLimparSituacaoContabil.Image"), System.Drawing.Image)
        Me.btLimparSituacaoContabil.Location = New System.Drawing.Point(246, 417)
        Me.btLimparSituacaoContabil.Name = "btLimparSituacaoContabil"
        Me.btLimparSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoContabil.TabIndex = 40
        Me.btLimparSituacaoContabil.UseVisualStyleBackColor = True
        '
        'btLimparConjunto
        '
        Me.btLimparConjunto.Image = CType(resources.GetObject("btLimparConjunto.Image"), System.Drawing.Image)
        Me.btLimparConjunto.Location = New System.Drawing.Point(246, 261)
        Me.btLimparConjunto.Name = "btLimparConjunto"
        Me.btLimparConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLimparConjunto.TabIndex = 26
        Me.btLimparConjunto.UseVisualStyleBackColor = True
        '
        'btLimparAreaLocalizacao
        '
        Me.btLimparAreaLocalizacao.Image = CType(resources.GetObject("btLimparAreaLocalizacao.Image"), System.Drawing.Image)
        Me.btLimparAreaLocalizacao.Location = New System.Drawing.Point(246, 232)
        Me.btLimparAreaLocalizacao.Name = "btLimparAreaLocalizacao"
        Me.btLimparAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparAreaLocalizacao.TabIndex = 23
        Me.btLimparAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'btLimparAlturaEstrutura
        '
        Me.btLimparAlturaEstrutura.Image = CType(resources.GetObject("btLimparAlturaEstrutura.Image"), System.Drawing.Image)
        Me.btLimparAlturaEstrutura.Location = New System.Drawing.Point(246, 203)
        Me.btLimparAlturaEstrutura.Name = "btLimparAlturaEstrutura"
        Me.btLimparAlturaEstrutura.Size = New System.Drawing.Size(23, 23)
        Me.btLimparAlturaEstrutura.TabIndex = 20
        Me.btLimparAlturaEstrutura.UseVisualStyleBackColor = True
        '
        'btLimparEsforcoEstrutura
        '
        Me.btLimparEsforcoEstrutura.Image = CType(resources.GetObject("btLimparEsforcoEstrutura.Image"), System.Drawing.Image)
        Me.btLimparEsforcoEstrutura.Location = New System.Drawing.Point(246, 174)
        Me.btLimparEsforcoEstrutura.Name = "btLimparEsforcoEstrutura"
        Me.btLimparEsforcoEstrutura.Size = New System.Drawing.Size(23, 23)
        Me.btLimparEsforcoEstrutura.TabIndex = 17
        Me.btLimparEsforcoEstrutura.UseVisualStyleBackColor = True
        '
        'btLimparMaterialEstrutura
        '
        Me.btLimparMaterialEstrutura.Image = CType(resources.GetObject("btLimparMaterialEstrutura.Image"), System.Drawing.Image)
        Me.btLimparMaterialEstrutura.Location = New System.Drawing.Point(246, 145)
        Me.btLimparMaterialEstrutura.Name = "btLimparMaterialEstrutura"
        Me.btLimparMaterialEstrutura.Size = New System.Drawing.Size(23, 23)
        Me.btLimparMaterialEstrutura.TabIndex = 14
        Me.btLimparMaterialEstrutura.UseVisualStyleBackColor = True
        '
        'btLimparTipoEstrutura
        '
        Me.btLimparTipoEstrutura.Image = CType(resources.GetObject("btLimparTipoEstrutura.Image"), System.Drawing.Image)
        Me.btLimparTipoEstrutura.Location = New System.Drawing.Point(246, 116)
        Me.btLimparTipoEstrutura.Name = "btLimparTipoEstrutura"
        Me.btLimparTipoEstrutura.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTipoEstrutura.TabIndex = 11
        Me.btLimparTipoEstrutura.UseVisualStyleBackColor = True
        '
        'btLimparPosse
        '
        Me.btLimparPosse.Image = CType(resources.GetObject("btLimparPosse.Image"), System.Drawing.Image)
        Me.btLimparPosse.Location = New System.Drawing.Point(246, 87)
        Me.btLimparPosse.Name = "btLimparPosse"
        Me.btLimparPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPosse.TabIndex = 8
        Me.btLimparPosse.UseVisualStyleBackColor = True
        '
        'btLimparTipoPontoNotavel
        '
        Me.btLimparTipoPontoNotavel.Image = CType(resources.GetObject("btLimparTipoPontoNotavel.Image"), System.Drawing.Image)
        Me.btLimparTipoPontoNotavel.Location = New System.Drawing.Point(246, 58)
        Me.btLimparTipoPontoNotavel.Name = "btLimparTipoPontoNotavel"
        Me.btLimparTipoPontoNotavel.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTipoPontoNotavel.TabIndex = 5
        Me.btLimparTipoPontoNotavel.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(17, 298)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(795, 1)
        Me.Panel2.TabIndex = 98
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(13, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(796, 1)
        Me.Panel1.TabIndex = 97
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(180, 445)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(632, 22)
        Me.txtDescr.TabIndex = 41
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(85, 449)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 96
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'lblDescrTsitcont
        '
        Me.lblDescrTsitcont.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitcont.AutoSize = True
        Me.lblDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitcont.Location = New System.Drawing.Point(286, 421)
        Me.lblDescrTsitcont.Name = "lblDescrTsitcont"
        Me.lblDescrTsitcont.Size = New System.Drawing.Size(157, 15)
        Me.lblDescrTsitcont.TabIndex = 95
        Me.lblDescrTsitcont.Text = "Descrição Situação Contábil:"
        Me.lblDescrTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitcont
        '
        Me.txtDescrTsitcont.AccessibleDescription = "Descrição Situação Contábil"
        Me.txtDescrTsitcont.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitcont.Enabled = False
        Me.txtDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitcont.Location = New System.Drawing.Point(449, 417)
        Me.txtDescrTsitcont.MaxLength = 255
        Me.txtDescrTsitcont.Name = "txtDescrTsitcont"
        Me.txtDescrTsitcont.Size = New System.Drawing.Size(363, 23)
        Me.txtDescrTsitcont.TabIndex = 91
        '
        'btLocalizaSituacaoContabil
        '
        Me.btLocalizaSituacaoContabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoContabil.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoContabil.Location = New System.Drawing.Point(222, 417)
        Me.btLocalizaSituacaoContabil.Name = "btLocalizaSituacaoContabil"
        Me.btLocalizaSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoContabil.TabIndex = 39
        Me.btLocalizaSituacaoContabil.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitcont
        '
        Me.txtCodIdTsitcont.AccessibleDescription = "Código Ref. Situação Contábil"
        Me.txtCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitcont.Location = New System.Drawing.Point(180, 417)
        Me.txtCodIdTsitcont.MaxLength = 3
        Me.txtCodIdTsitcont.Name = "txtCodIdTsitcont"
        Me.txtCodIdTsitcont.Size = New System.Drawing.Size(40, 23)
        Me.txtCodIdTsitcont.TabIndex = 38
        '
        'lblCodIdTsitcont
        '
        Me.lblCodIdTsitcont.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitcont.AutoSize = True
        Me.lblCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitcont.Location = New System.Drawing.Point(8, 421)
        Me.lblCodIdTsitcont.Name = "lblCodIdTsitcont"
        Me.lblCodIdTsitcont.Size = New System.Drawing.Size(168, 15)
        Me.lblCodIdTsitcont.TabIndex = 93
        Me.lblCodIdTsitcont.Text = "Código Ref. Situação Contábil:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblA6
        '
        Me.lblA6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA6.AutoSize = True
        Me.lblA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA6.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA6.Location = New System.Drawing.Point(502, 393)
        Me.lblA6.Name = "lblA6"
        Me.lblA6.Size = New System.Drawing.Size(113, 15)
        Me.lblA6.TabIndex = 89
        Me.lblA6.Text = "Código Atributo A6:"
        Me.lblA6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA6
        '
        Me.txtA6.AccessibleDescription = "Código Atributo A6"
        Me.txtA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA6.Location = New System.Drawing.Point(617, 389)
        Me.txtA6.MaxLength = 2
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(40, 23)
        Me.txtA6.TabIndex = 37
        '
        'lblA5
        '
        Me.lblA5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA5.AutoSize = True
        Me.lblA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA5.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA5.Location = New System.Drawing.Point(277, 393)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(113, 15)
        Me.lblA5.TabIndex = 88
        Me.lblA5.Text = "Código Atributo A5:"
        Me.lblA5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA5
        '
        Me.txtA5.AccessibleDescription = "Código Atributo A5"
        Me.txtA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA5.Location = New System.Drawing.Point(396, 389)
        Me.txtA5.MaxLength = 2
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(40, 23)
        Me.txtA5.TabIndex = 36
        '
        'lblA4
        '
        Me.lblA4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA4.AutoSize = True
        Me.lblA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA4.Location = New System.Drawing.Point(63, 393)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(113, 15)
        Me.lblA4.TabIndex = 87
        Me.lblA4.Text = "Código Atributo A4:"
        Me.lblA4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA4
        '
        Me.txtA4.AccessibleDescription = "Código Atributo A4"
        Me.txtA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA4.Location = New System.Drawing.Point(180, 389)
        Me.txtA4.MaxLength = 2
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(40, 23)
        Me.txtA4.TabIndex = 35
        '
        'lblA3
        '
        Me.lblA3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA3.AutoSize = True
        Me.lblA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA3.Location = New System.Drawing.Point(502, 365)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(113, 15)
        Me.lblA3.TabIndex = 86
        Me.lblA3.Text = "Código Atributo A3:"
        Me.lblA3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA3
        '
        Me.txtA3.AccessibleDescription = "Código Atributo A3"
        Me.txtA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA3.Location = New System.Drawing.Point(617, 361)
        Me.txtA3.MaxLength = 2
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(40, 23)
        Me.txtA3.TabIndex = 34
        '
        'lblA2
        '
        Me.lblA2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA2.AutoSize = True
        Me.lblA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA2.Location = New System.Drawing.Point(277, 365)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(113, 15)
        Me.lblA2.TabIndex = 85
        Me.lblA2.Text = "Código Atributo A2:"
        Me.lblA2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA2
        '
        Me.txtA2.AccessibleDescription = "Código Atributo A2"
        Me.txtA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(396, 361)
        Me.txtA2.MaxLength = 2
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(40, 23)
        Me.txtA2.TabIndex = 33
        '
        'lblA1
        '
        Me.lblA1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA1.AutoSize = True
        Me.lblA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA1.Location = New System.Drawing.Point(8, 365)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(165, 15)
        Me.lblA1.TabIndex = 84
        Me.lblA1.Text = "Código Atributo Tipo de Bem:"
        Me.lblA1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA1
        '
        Me.txtA1.AccessibleDescription = "Código Atributo Tipo de Bem"
        Me.txtA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(180, 361)
        Me.txtA1.MaxLength = 2
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(40, 23)
        Me.txtA1.TabIndex = 32
        Me.txtA1.Tag = ""
        '
        'lblTuc
        '
        Me.lblTuc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTuc.AutoSize = True
        Me.lblTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuc.Location = New System.Drawing.Point(469, 337)
        Me.lblTuc.Name = "lblTuc"
        Me.lblTuc.Size = New System.Drawing.Size(146, 15)
        Me.lblTuc.TabIndex = 77
        Me.lblTuc.Text = "Código Unidade Cadastro:"
        Me.lblTuc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTuc
        '
        Me.txtTuc.AccessibleDescription = "Código Unidade Cadastro"
        Me.txtTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTuc.Location = New System.Drawing.Point(617, 333)
        Me.txtTuc.MaxLength = 3
        Me.txtTuc.Name = "txtTuc"
        Me.txtTuc.Size = New System.Drawing.Size(40, 23)
        Me.txtTuc.TabIndex = 31
        '
        'LblCm
        '
        Me.LblCm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCm.AutoSize = True
        Me.LblCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCm.Location = New System.Drawing.Point(254, 337)
        Me.LblCm.Name = "LblCm"
        Me.LblCm.Size = New System.Drawing.Size(136, 15)
        Me.LblCm.TabIndex = 76
        Me.LblCm.Text = "Código Centro Modular:"
        Me.LblCm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCm
        '
        Me.txtCm.AccessibleDescription = "Código Centro Modular"
        Me.txtCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCm.Location = New System.Drawing.Point(396, 333)
        Me.txtCm.MaxLength = 3
        Me.txtCm.Name = "txtCm"
        Me.txtCm.Size = New System.Drawing.Size(40, 23)
        Me.txtCm.TabIndex = 30
        '
        'lblTi
        '
        Me.lblTi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTi.AutoSize = True
        Me.lblTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTi.Location = New System.Drawing.Point(27, 337)
        Me.lblTi.Name = "lblTi"
        Me.lblTi.Size = New System.Drawing.Size(147, 15)
        Me.lblTi.TabIndex = 75
        Me.lblTi.Text = "Código Tipo de Instalação:"
        Me.lblTi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTi
        '
        Me.txtTi.AccessibleDescription = "Código Tipo de Instalação"
        Me.txtTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTi.Location = New System.Drawing.Point(180, 333)
        Me.txtTi.MaxLength = 2
        Me.txtTi.Name = "txtTi"
        Me.txtTi.Size = New System.Drawing.Size(40, 23)
        Me.txtTi.TabIndex = 29
        '
        'lblOdi
        '
        Me.lblOdi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOdi.AutoSize = True
        Me.lblOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdi.Location = New System.Drawing.Point(284, 308)
        Me.lblOdi.Name = "lblOdi"
        Me.lblOdi.Size = New System.Drawing.Size(159, 15)
        Me.lblOdi.TabIndex = 71
        Me.lblOdi.Text = "Código Ordem Imobilização:"
        Me.lblOdi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOdi
        '
        Me.txtOdi.AccessibleDescription = "Código Ordem Imobilização"
        Me.txtOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdi.Location = New System.Drawing.Point(449, 304)
        Me.txtOdi.MaxLength = 99
        Me.txtOdi.Name = "txtOdi"
        Me.txtOdi.Size = New System.Drawing.Size(363, 23)
        Me.txtOdi.TabIndex = 28
        '
        'lblMun
        '
        Me.lblMun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMun.AutoSize = True
        Me.lblMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMun.Location = New System.Drawing.Point(32, 308)
        Me.lblMun.Name = "lblMun"
        Me.lblMun.Size = New System.Drawing.Size(142, 15)
        Me.lblMun.TabIndex = 69
        Me.lblMun.Text = "Código Municipal Digital:"
        Me.lblMun.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMun
        '
        Me.txtMun.AccessibleDescription = "Código Municipal Digital"
        Me.txtMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMun.Location = New System.Drawing.Point(180, 304)
        Me.txtMun.MaxLength = 11
        Me.txtMun.Name = "txtMun"
        Me.txtMun.Size = New System.Drawing.Size(100, 23)
        Me.txtMun.TabIndex = 27
        Me.txtMun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkSistInteConj
        '
        Me.chkSistInteConj.AutoSize = True
        Me.chkSistInteConj.Enabled = False
        Me.chkSistInteConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistInteConj.Location = New System.Drawing.Point(625, 280)
        Me.chkSistInteConj.Name = "chkSistInteConj"
        Me.chkSistInteConj.Size = New System.Drawing.Size(192, 19)
        Me.chkSistInteConj.TabIndex = 66
        Me.chkSistInteConj.Text = "Pertence ao Sistema Interligado"
        '
        'chkSistSubtConj
        '
        Me.chkSistSubtConj.AutoSize = True
        Me.chkSistSubtConj.Enabled = False
        Me.chkSistSubtConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistSubtConj.Location = New System.Drawing.Point(625, 261)
        Me.chkSistSubtConj.Name = "chkSistSubtConj"
        Me.chkSistSubtConj.Size = New System.Drawing.Size(143, 19)
        Me.chkSistSubtConj.TabIndex = 67
        Me.chkSistSubtConj.Text = "Conjunto Subterrâneo"
        '
        'lblNomConj
        '
        Me.lblNomConj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomConj.AutoSize = True
        Me.lblNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomConj.Location = New System.Drawing.Point(306, 265)
        Me.lblNomConj.Name = "lblNomConj"
        Me.lblNomConj.Size = New System.Drawing.Size(113, 15)
        Me.lblNomConj.TabIndex = 65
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
        Me.lblCodIdConj.Location = New System.Drawing.Point(56, 265)
        Me.lblCodIdConj.Name = "lblCodIdConj"
        Me.lblCodIdConj.Size = New System.Drawing.Size(119, 15)
        Me.lblCodIdConj.TabIndex = 64
        Me.lblCodIdConj.Text = "Código do Conjunto:"
        Me.lblCodIdConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomConj
        '
        Me.txtNomConj.AccessibleDescription = "Nome do Conjunto"
        Me.txtNomConj.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomConj.Enabled = False
        Me.txtNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomConj.Location = New System.Drawing.Point(449, 261)
        Me.txtNomConj.Name = "txtNomConj"
        Me.txtNomConj.Size = New System.Drawing.Size(166, 23)
        Me.txtNomConj.TabIndex = 62
        '
        'btLocalizaConjunto
        '
        Me.btLocalizaConjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaConjunto.Image = My.Resources.Resources.search1
        Me.btLocalizaConjunto.Location = New System.Drawing.Point(222, 261)
        Me.btLocalizaConjunto.Name = "btLocalizaConjunto"
        Me.btLocalizaConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaConjunto.TabIndex = 25
        Me.btLocalizaConjunto.UseVisualStyleBackColor = True
        '
        'txtCodIdConj
        '
        Me.txtCodIdConj.AccessibleDescription = "Código do Conjunto"
        Me.txtCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdConj.Location = New System.Drawing.Point(180, 261)
        Me.txtCodIdConj.MaxLength = 2
        Me.txtCodIdConj.Name = "txtCodIdConj"
        Me.txtCodIdConj.Size = New System.Drawing.Size(40, 23)
        Me.txtCodIdConj.TabIndex = 24
        '
        'lblDescrTare
        '
        Me.lblDescrTare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTare.AutoSize = True
        Me.lblDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTare.Location = New System.Drawing.Point(277, 236)
        Me.lblDescrTare.Name = "lblDescrTare"
        Me.lblDescrTare.Size = New System.Drawing.Size(168, 15)
        Me.lblDescrTare.TabIndex = 60
        Me.lblDescrTare.Text = "Descrição Área de Localização:"
        Me.lblDescrTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTare
        '
        Me.lblCodIdTare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTare.AutoSize = True
        Me.lblCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTare.Location = New System.Drawing.Point(19, 236)
        Me.lblCodIdTare.Name = "lblCodIdTare"
        Me.lblCodIdTare.Size = New System.Drawing.Size(156, 15)
        Me.lblCodIdTare.TabIndex = 59
        Me.lblCodIdTare.Text = "Código Área de Localização:"
        Me.lblCodIdTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTare
        '
        Me.txtDescrTare.AccessibleDescription = "Descrição Área de Localização"
        Me.txtDescrTare.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTare.Enabled = False
        Me.txtDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTare.Location = New System.Drawing.Point(449, 232)
        Me.txtDescrTare.Name = "txtDescrTare"
        Me.txtDescrTare.Size = New System.Drawing.Size(363, 23)
        Me.txtDescrTare.TabIndex = 57
        '
        'btLocalizaAreaLocalizacao
        '
        Me.btLocalizaAreaLocalizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaAreaLocalizacao.Image = My.Resources.Resources.search1
        Me.btLocalizaAreaLocalizacao.Location = New System.Drawing.Point(222, 232)
        Me.btLocalizaAreaLocalizacao.Name = "btLocalizaAreaLocalizacao"
        Me.btLocalizaAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaAreaLocalizacao.TabIndex = 22
        Me.btLocalizaAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'txtCodIdTare
        '
        Me.txtCodIdTare.AccessibleDescription = "Código Área de Localização"
        Me.txtCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTare.Location = New System.Drawing.Point(180, 232)
        Me.txtCodIdTare.MaxLength = 2
        Me.txtCodIdTare.Name = "txtCodIdTare"
        Me.txtCodIdTare.Size = New System.Drawing.Size(40, 23)
        Me.txtCodIdTare.TabIndex = 21
        '
        'lblDescrTestalt
        '
        Me.lblDescrTestalt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTestalt.AutoSize = True
        Me.lblDescrTestalt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTestalt.Location = New System.Drawing.Point(555, 207)
        Me.lblDescrTestalt.Name = "lblDescrTestalt"
        Me.lblDescrTestalt.Size = New System.Drawing.Size(132, 15)
        Me.lblDescrTestalt.TabIndex = 55
        Me.lblDescrTestalt.Text = "Descrição Altura Estrut.:"
        Me.lblDescrTestalt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTestalt
        '
        Me.txtDescrTestalt.AccessibleDescription = "Descrição Altura Estrutura"
        Me.txtDescrTestalt.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTestalt.Enabled = False
        Me.txtDescrTestalt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTestalt.Location = New System.Drawing.Point(693, 203)
        Me.txtDescrTestalt.Name = "txtDescrTestalt"
        Me.txtDescrTestalt.Size = New System.Drawing.Size(120, 23)
        Me.txtDescrTestalt.TabIndex = 54
        '
        'lblAltTestalt
        '
        Me.lblAltTestalt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAltTestalt.AutoSize = True
        Me.lblAltTestalt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltTestalt.Location = New System.Drawing.Point(329, 207)
        Me.lblAltTestalt.Name = "lblAltTestalt"
        Me.lblAltTestalt.Size = New System.Drawing.Size(114, 15)
        Me.lblAltTestalt.TabIndex = 53
        Me.lblAltTestalt.Text = "Altura Estrutura (m):"
        Me.lblAltTestalt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTestalt
        '
        Me.lblCodIdTestalt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTestalt.AutoSize = True
        Me.lblCodIdTestalt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTestalt.Location = New System.Drawing.Point(24, 207)
        Me.lblCodIdTestalt.Name = "lblCodIdTestalt"
        Me.lblCodIdTestalt.Size = New System.Drawing.Size(150, 15)
        Me.lblCodIdTestalt.TabIndex = 52
        Me.lblCodIdTestalt.Text = "Código Altura da Estrutura:"
        Me.lblCodIdTestalt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAltTestalt
        '
        Me.txtAltTestalt.AccessibleDescription = "Altura Estrutura (m)"
        Me.txtAltTestalt.BackColor = System.Drawing.SystemColors.Control
        Me.txtAltTestalt.Enabled = False
        Me.txtAltTestalt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltTestalt.Location = New System.Drawing.Point(449, 203)
        Me.txtAltTestalt.Name = "txtAltTestalt"
        Me.txtAltTestalt.Size = New System.Drawing.Size(93, 23)
        Me.txtAltTestalt.TabIndex = 50
        '
        'btLocalizaAlturaEstrutura
        '
        Me.btLocalizaAlturaEstrutura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaAlturaEstrutura.Image = My.Resources.Resources.search1
        Me.btLocalizaAlturaEstrutura.Location = New System.Drawing.Point(222, 203)
        Me.btLocalizaAlturaEstrutura.Name = "btLocalizaAlturaEstrutura"
        Me.btLocalizaAlturaEstrutura.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaAlturaEstrutura.TabIndex = 19
        Me.btLocalizaAlturaEstrutura.UseVisualStyleBackColor = True
        '
        'txtCodIdTestalt
        '
        Me.txtCodIdTestalt.AccessibleDescription = "Código Altura da Estrutura"
        Me.txtCodIdTestalt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTestalt.Location = New System.Drawing.Point(180, 203)
        Me.txtCodIdTestalt.MaxLength = 2
        Me.txtCodIdTestalt.Name = "txtCodIdTestalt"
        Me.txtCodIdTestalt.Size = New System.Drawing.Size(40, 23)
        Me.txtCodIdTestalt.TabIndex = 18
        '
        'lblDescrTestesf
        '
        Me.lblDescrTestesf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTestesf.AutoSize = True
        Me.lblDescrTestesf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTestesf.Location = New System.Drawing.Point(548, 178)
        Me.lblDescrTestesf.Name = "lblDescrTestesf"
        Me.lblDescrTestesf.Size = New System.Drawing.Size(139, 15)
        Me.lblDescrTestesf.TabIndex = 48
        Me.lblDescrTestesf.Text = "Descrição Esforço Estrut.:"
        Me.lblDescrTestesf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTestesf
        '
        Me.txtDescrTestesf.AccessibleDescription = "Descrição Esforço Estrutura"
        Me.txtDescrTestesf.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTestesf.Enabled = False
        Me.txtDescrTestesf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTestesf.Location = New System.Drawing.Point(693, 174)
        Me.txtDescrTestesf.Name = "txtDescrTestesf"
        Me.txtDescrTestesf.Size = New System.Drawing.Size(120, 23)
        Me.txtDescrTestesf.TabIndex = 47
        '
        'lblEsfTestesf
        '
        Me.lblEsfTestesf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEsfTestesf.AutoSize = True
        Me.lblEsfTestesf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsfTestesf.Location = New System.Drawing.Point(325, 178)
        Me.lblEsfTestesf.Name = "lblEsfTestesf"
        Me.lblEsfTestesf.Size = New System.Drawing.Size(118, 15)
        Me.lblEsfTestesf.TabIndex = 46
        Me.lblEsfTestesf.Text = "Esforço Estrut. (daN):"
        Me.lblEsfTestesf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTestesf
        '
        Me.lblCodIdTestesf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTestesf.AutoSize = True
        Me.lblCodIdTestesf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTestesf.Location = New System.Drawing.Point(17, 178)
        Me.lblCodIdTestesf.Name = "lblCodIdTestesf"
        Me.lblCodIdTestesf.Size = New System.Drawing.Size(157, 15)
        Me.lblCodIdTestesf.TabIndex = 45
        Me.lblCodIdTestesf.Text = "Código Esforço da Estrutura:"
        Me.lblCodIdTestesf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEsfTestesf
        '
        Me.txtEsfTestesf.AccessibleDescription = "Esforço da Estrutura (daN)"
        Me.txtEsfTestesf.BackColor = System.Drawing.SystemColors.Control
        Me.txtEsfTestesf.Enabled = False
        Me.txtEsfTestesf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEsfTestesf.Location = New System.Drawing.Point(449, 174)
        Me.txtEsfTestesf.Name = "txtEsfTestesf"
        Me.txtEsfTestesf.Size = New System.Drawing.Size(93, 23)
        Me.txtEsfTestesf.TabIndex = 43
        '
        'btLocalizaEsforcoEstrutura
        '
        Me.btLocalizaEsforcoEstrutura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaEsforcoEstrutura.Image = My.Resources.Resources.search1
        Me.btLocalizaEsforcoEstrutura.Location = New System.Drawing.Point(222, 174)
        Me.btLocalizaEsforcoEstrutura.Name = "btLocalizaEsforcoEstrutura"
        Me.btLocalizaEsforcoEstrutura.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaEsforcoEstrutura.TabIndex = 16
        Me.btLocalizaEsforcoEstrutura.UseVisualStyleBackColor = True
        '
        'txtCodIdTestesf
        '
        Me.txtCodIdTestesf.AccessibleDescription = "Código Esforço da Estrutura"
        Me.txtCodIdTestesf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTestesf.Location = New System.Drawing.Point(180, 174)
        Me.txtCodIdTestesf.MaxLength = 2
        Me.txtCodIdTestesf.Name = "txtCodIdTestesf"
        Me.txtCodIdTestesf.Size = New System.Drawing.Size(40, 23)
        Me.txtCodIdTestesf.TabIndex = 15
        '
        'lblDescrTestmat
        '
        Me.lblDescrTestmat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTestmat.AutoSize = True
        Me.lblDescrTestmat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTestmat.Location = New System.Drawing.Point(286, 149)
        Me.lblDescrTestmat.Name = "lblDescrTestmat"
        Me.lblDescrTestmat.Size = New System.Drawing.Size(157, 15)
        Me.lblDescrTestmat.TabIndex = 41
        Me.lblDescrTestmat.Text = "Descrição Material Estrutura:"
        Me.lblDescrTestmat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTestmat
        '
        Me.lblCodIdTestmat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTestmat.AutoSize = True
        Me.lblCodIdTestmat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTestmat.Location = New System.Drawing.Point(13, 149)
        Me.lblCodIdTestmat.Name = "lblCodIdTestmat"
        Me.lblCodIdTestmat.Size = New System.Drawing.Size(161, 15)
        Me.lblCodIdTestmat.TabIndex = 40
        Me.lblCodIdTestmat.Text = "Código Material da Estrutura:"
        Me.lblCodIdTestmat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTestmat
        '
        Me.txtDescrTestmat.AccessibleDescription = "Descrição Material da Estrutura"
        Me.txtDescrTestmat.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTestmat.Enabled = False
        Me.txtDescrTestmat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTestmat.Location = New System.Drawing.Point(449, 145)
        Me.txtDescrTestmat.Name = "txtDescrTestmat"
        Me.txtDescrTestmat.Size = New System.Drawing.Size(363, 23)
        Me.txtDescrTestmat.TabIndex = 38
        '
        'btLocalizaMaterialEstrutura
        '
        Me.btLocalizaMaterialEstrutura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaMaterialEstrutura.Image = My.Resources.Resources.search1
        Me.btLocalizaMaterialEstrutura.Location = New System.Drawing.Point(222, 145)
        Me.btLocalizaMaterialEstrutura.Name = "btLocalizaMaterialEstrutura"
        Me.btLocalizaMaterialEstrutura.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaMaterialEstrutura.TabIndex = 13
        Me.btLocalizaMaterialEstrutura.UseVisualStyleBackColor = True
        '
        'txtCodIdTestmat
        '
        Me.txtCodIdTestmat.AccessibleDescription = "Código Material da Estrutura"
        Me.txtCodIdTestmat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTestmat.Location = New System.Drawing.Point(180, 145)
        Me.txtCodIdTestmat.MaxLength = 2
        Me.txtCodIdTestmat.Name = "txtCodIdTestmat"
        Me.txtCodIdTestmat.Size = New System.Drawing.Size(40, 23)
        Me.txtCodIdTestmat.TabIndex = 12
        '
        'lblDescrTestr
        '
        Me.lblDescrTestr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTestr.AutoSize = True
        Me.lblDescrTestr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTestr.Location = New System.Drawing.Point(304, 120)
        Me.lblDescrTestr.Name = "lblDescrTestr"
        Me.lblDescrTestr.Size = New System.Drawing.Size(137, 15)
        Me.lblDescrTestr.TabIndex = 36
        Me.lblDescrTestr.Text = "Descrição Tipo Estrutura:"
        Me.lblDescrTestr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTestr
        '
        Me.lblCodIdTestr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTestr.AutoSize = True
        Me.lblCodIdTestr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTestr.Location = New System.Drawing.Point(48, 120)
        Me.lblCodIdTestr.Name = "lblCodIdTestr"
        Me.lblCodIdTestr.Size = New System.Drawing.Size(125, 15)
        Me.lblCodIdTestr.TabIndex = 35
        Me.lblCodIdTestr.Text = "Código Tipo Estrutura:"
        Me.lblCodIdTestr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTestr
        '
        Me.txtDescrTestr.AccessibleDescription = "Nome da Subestação"
        Me.txtDescrTestr.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTestr.Enabled = False
        Me.txtDescrTestr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTestr.Location = New System.Drawing.Point(449, 116)
        Me.txtDescrTestr.Name = "txtDescrTestr"
        Me.txtDescrTestr.Size = New System.Drawing.Size(363, 23)
        Me.txtDescrTestr.TabIndex = 33
        '
        'btLocalizaTipoEstrutura
        '
        Me.btLocalizaTipoEstrutura.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTipoEstrutura.Image = My.Resources.Resources.search1
        Me.btLocalizaTipoEstrutura.Location = New System.Drawing.Point(222, 116)
        Me.btLocalizaTipoEstrutura.Name = "btLocalizaTipoEstrutura"
        Me.btLocalizaTipoEstrutura.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTipoEstrutura.TabIndex = 10
        Me.btLocalizaTipoEstrutura.UseVisualStyleBackColor = True
        '
        'txCodIdTestr
        '
        Me.txCodIdTestr.AccessibleDescription = "Código Tipo da Estrutura"
        Me.txCodIdTestr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCodIdTestr.Location = New System.Drawing.Point(180, 116)
        Me.txCodIdTestr.MaxLength = 2
        Me.txCodIdTestr.Name = "txCodIdTestr"
        Me.txCodIdTestr.Size = New System.Drawing.Size(40, 23)
        Me.txCodIdTestr.TabIndex = 9
        '
        'lblDescrTpos
        '
        Me.lblDescrTpos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpos.AutoSize = True
        Me.lblDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpos.Location = New System.Drawing.Point(335, 91)
        Me.lblDescrTpos.Name = "lblDescrTpos"
        Me.lblDescrTpos.Size = New System.Drawing.Size(110, 15)
        Me.lblDescrTpos.TabIndex = 31
        Me.lblDescrTpos.Text = "Descrição da Posse:"
        Me.lblDescrTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTpos
        '
        Me.txtDescrTpos.AccessibleDescription = "Descrição da Posse"
        Me.txtDescrTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpos.Enabled = False
        Me.txtDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpos.Location = New System.Drawing.Point(449, 87)
        Me.txtDescrTpos.Name = "txtDescrTpos"
        Me.txtDescrTpos.Size = New System.Drawing.Size(363, 23)
        Me.txtDescrTpos.TabIndex = 28
        '
        'btLocalizaPosse
        '
        Me.btLocalizaPosse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPosse.Image = My.Resources.Resources.search1
        Me.btLocalizaPosse.Location = New System.Drawing.Point(222, 87)
        Me.btLocalizaPosse.Name = "btLocalizaPosse"
        Me.btLocalizaPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPosse.TabIndex = 7
        Me.btLocalizaPosse.UseVisualStyleBackColor = True
        '
        'txtCodIdTpos
        '
        Me.txtCodIdTpos.AccessibleDescription = "Código Ref. Posse"
        Me.txtCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpos.Location = New System.Drawing.Point(180, 87)
        Me.txtCodIdTpos.MaxLength = 2
        Me.txtCodIdTpos.Name = "txtCodIdTpos"
        Me.txtCodIdTpos.Size = New System.Drawing.Size(40, 23)
        Me.txtCodIdTpos.TabIndex = 6
        '
        'lblCodIdTpos
        '
        Me.lblCodIdTpos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpos.AutoSize = True
        Me.lblCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpos.Location = New System.Drawing.Point(71, 91)
        Me.lblCodIdTpos.Name = "lblCodIdTpos"
        Me.lblCodIdTpos.Size = New System.Drawing.Size(105, 15)
        Me.lblCodIdTpos.TabIndex = 29
        Me.lblCodIdTpos.Text = "Código Ref. Posse:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDescrTponnot
        '
        Me.lblDescrTponnot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTponnot.AutoSize = True
        Me.lblDescrTponnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTponnot.Location = New System.Drawing.Point(279, 62)
        Me.lblDescrTponnot.Name = "lblDescrTponnot"
        Me.lblDescrTponnot.Size = New System.Drawing.Size(166, 15)
        Me.lblDescrTponnot.TabIndex = 20
        Me.lblDescrTponnot.Text = "Descrição Tipo Ponto Notável:"
        Me.lblDescrTponnot.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTponnot
        '
        Me.lblCodIdTponnot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTponnot.AutoSize = True
        Me.lblCodIdTponnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTponnot.Location = New System.Drawing.Point(23, 62)
        Me.lblCodIdTponnot.Name = "lblCodIdTponnot"
        Me.lblCodIdTponnot.Size = New System.Drawing.Size(154, 15)
        Me.lblCodIdTponnot.TabIndex = 19
        Me.lblCodIdTponnot.Text = "Código Tipo Ponto Notável:"
        Me.lblCodIdTponnot.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTponnot
        '
        Me.txtDescrTponnot.AccessibleDescription = "Descrição Tipo Ponto Notável"
        Me.txtDescrTponnot.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTponnot.Enabled = False
        Me.txtDescrTponnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTponnot.Location = New System.Drawing.Point(449, 58)
        Me.txtDescrTponnot.Name = "txtDescrTponnot"
        Me.txtDescrTponnot.Size = New System.Drawing.Size(363, 23)
        Me.txtDescrTponnot.TabIndex = 17
        '
        'btLocalizaTipoPontoNotavel
        '
        Me.btLocalizaTipoPontoNotavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTipoPontoNotavel.Image = My.Resources.Resources.search1
        Me.btLocalizaTipoPontoNotavel.Location = New System.Drawing.Point(222, 58)
        Me.btLocalizaTipoPontoNotavel.Name = "btLocalizaTipoPontoNotavel"
        Me.btLocalizaTipoPontoNotavel.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTipoPontoNotavel.TabIndex = 4
        Me.btLocalizaTipoPontoNotavel.UseVisualStyleBackColor = True
        '
        'txtCodIdTponnot
        '
        Me.txtCodIdTponnot.AccessibleDescription = "Código Tipo Ponto Notável"
        Me.txtCodIdTponnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTponnot.Location = New System.Drawing.Point(180, 58)
        Me.txtCodIdTponnot.MaxLength = 3
        Me.txtCodIdTponnot.Name = "txtCodIdTponnot"
        Me.txtCodIdTponnot.Size = New System.Drawing.Size(40, 23)
        Me.txtCodIdTponnot.TabIndex = 3
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(449, 21)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(363, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(312, 25)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 15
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
        Me.lblCod_id.Location = New System.Drawing.Point(18, 25)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(161, 15)
        Me.lblCod_id.TabIndex = 12
        Me.lblCod_id.Text = "Código Ident. Ponto Notável:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código ident. Ponto Notável"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(181, 21)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(116, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(774, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 6
        Me.txtId.TabStop = False
        '
        'frmCadastroPontoNotavel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(846, 552)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroPontoNotavel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Ponto Notável"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
