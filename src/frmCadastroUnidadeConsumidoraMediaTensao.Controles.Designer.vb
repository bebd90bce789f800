Partial Class frmCadastroUnidadeConsumidoraMediaTensao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmCadastroUnidadeConsumidoraMediaTensao))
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
		Me.TabControl1 = New System.Windows.Forms.TabControl()
		Me.TabPage1 = New System.Windows.Forms.TabPage()
		Me.txtDem_01 = New System.Windows.Forms.TextBox()
		Me.txtDem_10 = New System.Windows.Forms.TextBox()
		Me.lblDem_p_09 = New System.Windows.Forms.Label()
		Me.txtDem_04 = New System.Windows.Forms.TextBox()
		Me.lblDem_p_08 = New System.Windows.Forms.Label()
		Me.txtDem_09 = New System.Windows.Forms.TextBox()
		Me.lblDem_p_04 = New System.Windows.Forms.Label()
		Me.lblDem_p_10 = New System.Windows.Forms.Label()
		Me.lblDem_p_05 = New System.Windows.Forms.Label()
		Me.txtDem_03 = New System.Windows.Forms.TextBox()
		Me.txtDem_08 = New System.Windows.Forms.TextBox()
		Me.lblDem_p_11 = New System.Windows.Forms.Label()
		Me.lblDem_p_03 = New System.Windows.Forms.Label()
		Me.lblDem_p_01 = New System.Windows.Forms.Label()
		Me.txtDem_11 = New System.Windows.Forms.TextBox()
		Me.txtDem_02 = New System.Windows.Forms.TextBox()
		Me.txtDem_05 = New System.Windows.Forms.TextBox()
		Me.lblDem_p_12 = New System.Windows.Forms.Label()
		Me.txtDem_07 = New System.Windows.Forms.TextBox()
		Me.lblDem_p_06 = New System.Windows.Forms.Label()
		Me.txtDem_12 = New System.Windows.Forms.TextBox()
		Me.lblDem_p_02 = New System.Windows.Forms.Label()
		Me.txtDem_06 = New System.Windows.Forms.TextBox()
		Me.lblDem_p_07 = New System.Windows.Forms.Label()
		Me.TabPage3 = New System.Windows.Forms.TabPage()
		Me.txtEne_01 = New System.Windows.Forms.TextBox()
		Me.txtEne_10 = New System.Windows.Forms.TextBox()
		Me.lblEne_p_09 = New System.Windows.Forms.Label()
		Me.txtEne_04 = New System.Windows.Forms.TextBox()
		Me.lblEne_p_08 = New System.Windows.Forms.Label()
		Me.txtEne_09 = New System.Windows.Forms.TextBox()
		Me.lblEne_p_04 = New System.Windows.Forms.Label()
		Me.lblEne_p_10 = New System.Windows.Forms.Label()
		Me.lblEne_p_05 = New System.Windows.Forms.Label()
		Me.txtEne_03 = New System.Windows.Forms.TextBox()
		Me.txtEne_08 = New System.Windows.Forms.TextBox()
		Me.lblEne_p_11 = New System.Windows.Forms.Label()
		Me.lblEne_p_03 = New System.Windows.Forms.Label()
		Me.lblEne_p_01 = New System.Windows.Forms.Label()
		Me.txtEne_11 = New System.Windows.Forms.TextBox()
		Me.txtEne_02 = New System.Windows.Forms.TextBox()
		Me.txtEne_05 = New System.Windows.Forms.TextBox()
		Me.lblEne_p_12 = New System.Windows.Forms.Label()
		Me.txtEne_07 = New System.Windows.Forms.TextBox()
		Me.lblEne_p_06 = New System.Windows.Forms.Label()
		Me.txtEne_12 = New System.Windows.Forms.TextBox()
		Me.lblEne_p_02 = New System.Windows.Forms.Label()
		Me.txtEne_06 = New System.Windows.Forms.TextBox()
		Me.lblEne_p_07 = New System.Windows.Forms.Label()
		Me.lblFic = New System.Windows.Forms.Label()
		Me.txtFic = New System.Windows.Forms.TextBox()
		Me.lblDic = New System.Windows.Forms.Label()
		Me.txtDic = New System.Windows.Forms.TextBox()
		Me.lblCar_inst = New System.Windows.Forms.Label()
		Me.txtCar_inst = New System.Windows.Forms.TextBox()
		Me.lblDat_con = New System.Windows.Forms.Label()
		Me.dtpDat_con = New System.Windows.Forms.DateTimePicker()
		Me.txtIdTare = New System.Windows.Forms.TextBox()
		Me.txtIdTsitati = New System.Windows.Forms.TextBox()
		Me.Panel4 = New System.Windows.Forms.Panel()
		Me.chkSemred = New System.Windows.Forms.CheckBox()
		Me.chkLiv = New System.Windows.Forms.CheckBox()
		Me.btLimparAreaLocalizacao = New System.Windows.Forms.Button()
		Me.lblDescrTare = New System.Windows.Forms.Label()
		Me.lblCodIdTare = New System.Windows.Forms.Label()
		Me.txtDescrTare = New System.Windows.Forms.TextBox()
		Me.btLocalizaAreaLocalizacao = New System.Windows.Forms.Button()
		Me.txtCodIdTare = New System.Windows.Forms.TextBox()
		Me.btLimparSituacaoAtivacao = New System.Windows.Forms.Button()
		Me.lblDescrTsitati = New System.Windows.Forms.Label()
		Me.lblCodIdTsitati = New System.Windows.Forms.Label()
		Me.txtDescrTsitati = New System.Windows.Forms.TextBox()
		Me.btLocalizaSituacaoAtivacao = New System.Windows.Forms.Button()
		Me.txtCodIdTsitati = New System.Windows.Forms.TextBox()
		Me.txtIdTgrutar = New System.Windows.Forms.TextBox()
		Me.txtIdTten = New System.Windows.Forms.TextBox()
		Me.btLimparGrupoTarifario = New System.Windows.Forms.Button()
		Me.lblDescrTgrutar = New System.Windows.Forms.Label()
		Me.lblCodIdTgrutar = New System.Windows.Forms.Label()
		Me.txtDescrTgrutar = New System.Windows.Forms.TextBox()
		Me.btLocalizaGrupoTarifario = New System.Windows.Forms.Button()
		Me.txtCodIdTgrutar = New System.Windows.Forms.TextBox()
		Me.btLimparTensao = New System.Windows.Forms.Button()
		Me.lblDescrTten = New System.Windows.Forms.Label()
		Me.txtDescrTten = New System.Windows.Forms.TextBox()
		Me.lblTenTten = New System.Windows.Forms.Label()
		Me.txtTenTten = New System.Windows.Forms.TextBox()
		Me.btLocalizaTensao = New System.Windows.Forms.Button()
		Me.txtCodIdTten = New System.Windows.Forms.TextBox()
		Me.lblCodIdTten = New System.Windows.Forms.Label()
		Me.txtIdTgruten = New System.Windows.Forms.TextBox()
		Me.txtIdTfascon = New System.Windows.Forms.TextBox()
		Me.btLimparGrupoTensao = New System.Windows.Forms.Button()
		Me.lblDescrTgruten = New System.Windows.Forms.Label()
		Me.lblCodIdTgruten = New System.Windows.Forms.Label()
		Me.txtDescrTgruten = New System.Windows.Forms.TextBox()
		Me.btLocalizaGrupoTensao = New System.Windows.Forms.Button()
		Me.txtCodIdTgruten = New System.Windows.Forms.TextBox()
		Me.btLimparFasesConexao = New System.Windows.Forms.Button()
		Me.lblFasesTfascon = New System.Windows.Forms.Label()
		Me.txtFasesTfascon = New System.Windows.Forms.TextBox()
		Me.lblQuantFiosTfascon = New System.Windows.Forms.Label()
		Me.lblCodIdTfascon = New System.Windows.Forms.Label()
		Me.txtQuantFiosTfascon = New System.Windows.Forms.TextBox()
		Me.btLocalizaFasesConexao = New System.Windows.Forms.Button()
		Me.txtCodIdTfascon = New System.Windows.Forms.TextBox()
		Me.txtIdCnae = New System.Windows.Forms.TextBox()
		Me.txtIdTclasubcla = New System.Windows.Forms.TextBox()
		Me.Panel3 = New System.Windows.Forms.Panel()
		Me.txtTip_cc = New System.Windows.Forms.TextBox()
		Me.lblTip_cc = New System.Windows.Forms.Label()
		Me.btLimparAtividadeEconomica = New System.Windows.Forms.Button()
		Me.lblDescricaoCnae = New System.Windows.Forms.Label()
		Me.lblCodigoCnae = New System.Windows.Forms.Label()
		Me.txtDescricaoCnae = New System.Windows.Forms.TextBox()
		Me.btLocalizaAtividadeEconomica = New System.Windows.Forms.Button()
		Me.txtCodigoCnae = New System.Windows.Forms.TextBox()
		Me.btLimparClasse_Subclasse = New System.Windows.Forms.Button()
		Me.lblDescrTclasubcla = New System.Windows.Forms.Label()
		Me.lblCodIdTclasubcla = New System.Windows.Forms.Label()
		Me.txtDescrTclasubcla = New System.Windows.Forms.TextBox()
		Me.btLocalizaClasse_Subclasse = New System.Windows.Forms.Button()
		Me.txtCodIdTclasubcla = New System.Windows.Forms.TextBox()
		Me.txtIdConj = New System.Windows.Forms.TextBox()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.txtCep = New System.Windows.Forms.TextBox()
		Me.lblCep = New System.Windows.Forms.Label()
		Me.txtBrr = New System.Windows.Forms.TextBox()
		Me.lblBrr = New System.Windows.Forms.Label()
		Me.txtLgrd = New System.Windows.Forms.TextBox()
		Me.txtMun = New System.Windows.Forms.TextBox()
		Me.lblMun = New System.Windows.Forms.Label()
		Me.lblLgrd = New System.Windows.Forms.Label()
		Me.btLimparConjunto = New System.Windows.Forms.Button()
		Me.chkSistInteConj = New System.Windows.Forms.CheckBox()
		Me.chkSistSsubtConj = New System.Windows.Forms.CheckBox()
		Me.lblNomConj = New System.Windows.Forms.Label()
		Me.lblCodIdConj = New System.Windows.Forms.Label()
		Me.txtNomConj = New System.Windows.Forms.TextBox()
		Me.btLocalizaConjunto = New System.Windows.Forms.Button()
		Me.txtCodIdConj = New System.Windows.Forms.TextBox()
		Me.txtIdUntrs = New System.Windows.Forms.TextBox()
		Me.txtIdSub = New System.Windows.Forms.TextBox()
		Me.txtIdPonnot = New System.Windows.Forms.TextBox()
		Me.txtidCtmt = New System.Windows.Forms.TextBox()
		Me.btLimparSubestacao = New System.Windows.Forms.Button()
		Me.lblNomSub = New System.Windows.Forms.Label()
		Me.lblCodIdSub = New System.Windows.Forms.Label()
		Me.txtNomSub = New System.Windows.Forms.TextBox()
		Me.btLocalizaSubestacao = New System.Windows.Forms.Button()
		Me.txtCodIdSub = New System.Windows.Forms.TextBox()
		Me.btLimparMediaTensao = New System.Windows.Forms.Button()
		Me.lblNomCtmt = New System.Windows.Forms.Label()
		Me.lblCodIdCtmt = New System.Windows.Forms.Label()
		Me.txtNomCtmt = New System.Windows.Forms.TextBox()
		Me.btLocalizaMediaTensao = New System.Windows.Forms.Button()
		Me.txtCodIdCtmt = New System.Windows.Forms.TextBox()
		Me.btLimparTransformadoraSubestacao = New System.Windows.Forms.Button()
		Me.lblCodIdUntrs = New System.Windows.Forms.Label()
		Me.btLocalizaTransformadoraSubestacao = New System.Windows.Forms.Button()
		Me.txtCodIdUntrs = New System.Windows.Forms.TextBox()
		Me.btLimparPontoNotavel = New System.Windows.Forms.Button()
		Me.lblCodidPonnot = New System.Windows.Forms.Label()
		Me.btLocalizaPontoNotavel = New System.Windows.Forms.Button()
		Me.txtCodidPonnot = New System.Windows.Forms.TextBox()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.txtCeg = New System.Windows.Forms.TextBox()
		Me.lblCeg = New System.Windows.Forms.Label()
		Me.txtPac = New System.Windows.Forms.TextBox()
		Me.lblPac = New System.Windows.Forms.Label()
		Me.txtDist = New System.Windows.Forms.TextBox()
		Me.lblDist = New System.Windows.Forms.Label()
		Me.lblCod_id = New System.Windows.Forms.Label()
		Me.txtCod_id = New System.Windows.Forms.TextBox()
		Me.txtId = New System.Windows.Forms.TextBox()
		Me.ToolStrip1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.SuspendLayout()
		'
		'ToolStrip1
		'
		Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
		Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
		Me.ToolStrip1.Name = "ToolStrip1"
		Me.ToolStrip1.Size = New System.Drawing.Size(1001, 54)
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
		Me.GroupBox1.Controls.Add(Me.txtDescr)
		Me.GroupBox1.Controls.Add(Me.lblDescr)
		Me.GroupBox1.Controls.Add(Me.TabControl1)
		Me.GroupBox1.Controls.Add(Me.lblFic)
		Me.GroupBox1.Controls.Add(Me.txtFic)
		Me.GroupBox1.Controls.Add(Me.lblDic)
		Me.GroupBox1.Controls.Add(Me.txtDic)
		Me.GroupBox1.Controls.Add(Me.lblCar_inst)
		Me.GroupBox1.Controls.Add(Me.txtCar_inst)
		Me.GroupBox1.Controls.Add(Me.lblDat_con)
		Me.GroupBox1.Controls.Add(Me.dtpDat_con)
		Me.GroupBox1.Controls.Add(Me.txtIdTare)
		Me.GroupBox1.Controls.Add(Me.txtIdTsitati)
		Me.GroupBox1.Controls.Add(Me.Panel4)
		Me.GroupBox1.Controls.Add(Me.chkSemred)
		Me.GroupBox1.Controls.Add(Me.chkLiv)
		Me.GroupBox1.Controls.Add(Me.btLimparAreaLocalizacao)
		Me.GroupBox1.Controls.Add(Me.lblDescrTare)
		Me.GroupBox1.Controls.Add(Me.lblCodIdTare)
		Me.GroupBox1.Controls.Add(Me.txtDescrTare)
		Me.GroupBox1.Controls.Add(Me.btLocalizaAreaLocalizacao)
		Me.GroupBox1.Controls.Add(Me.txtCodIdTare)
		Me.GroupBox1.Controls.Add(Me.btLimparSituacaoAtivacao)
		Me.GroupBox1.Controls.Add(Me.lblDescrTsitati)
		Me.GroupBox1.Controls.Add(Me.lblCodIdTsitati)
		Me.GroupBox1.Controls.Add(Me.txtDescrTsitati)
		Me.GroupBox1.Controls.Add(Me.btLocalizaSituacaoAtivacao)
		Me.GroupBox1.Controls.Add(Me.txtCodIdTsitati)
		Me.GroupBox1.Controls.Add(Me.txtIdTgrutar)
		Me.GroupBox1.Controls.Add(Me.txtIdTten)
		Me.GroupBox1.Controls.Add(Me.btLimparGrupoTarifario)
		Me.GroupBox1.Controls.Add(Me.lblDescrTgrutar)
		Me.GroupBox1.Controls.Add(Me.lblCodIdTgrutar)
		Me.GroupBox1.Controls.Add(Me.txtDescrTgrutar)
		Me.GroupBox1.Controls.Add(Me.btLocalizaGrupoTarifario)
		Me.GroupBox1.Controls.Add(Me.txtCodIdTgrutar)
		Me.GroupBox1.Controls.Add(Me.btLimparTensao)
		Me.GroupBox1.Controls.Add(Me.lblDescrTten)
		Me.GroupBox1.Controls.Add(Me.txtDescrTten)
		Me.GroupBox1.Controls.Add(Me.lblTenTten)
		Me.GroupBox1.Controls.Add(Me.txtTenTten)
		Me.GroupBox1.Controls.Add(Me.btLocalizaTensao)
		Me.GroupBox1.Controls.Add(Me.txtCodIdTten)
		Me.GroupBox1.Controls.Add(Me.lblCodIdTten)
		Me.GroupBox1.Controls.Add(Me.txtIdTgruten)
		Me.GroupBox1.Controls.Add(Me.txtIdTfascon)
		Me.GroupBox1.Controls.Add(Me.btLimparGrupoTensao)
		Me.GroupBox1.Controls.Add(Me.lblDescrTgruten)
		Me.GroupBox1.Controls.Add(Me.lblCodIdTgruten)
		Me.GroupBox1.Controls.Add(Me.txtDescrTgruten)
		Me.GroupBox1.Controls.Add(Me.btLocalizaGrupoTensao)
		Me.GroupBox1.Controls.Add(Me.txtCodIdTgruten)
		Me.GroupBox1.Controls.Add(Me.btLimparFasesConexao)
		Me.GroupBox1.Controls.Add(Me.lblFasesTfascon)
		Me.GroupBox1.Controls.Add(Me.txtFasesTfascon)
		Me.GroupBox1.Controls.Add(Me.lblQuantFiosTfascon)
		Me.GroupBox1.Controls.Add(Me.lblCodIdTfascon)
		Me.GroupBox1.Controls.Add(Me.txtQuantFiosTfascon)
		Me.GroupBox1.Controls.Add(Me.btLocalizaFasesConexao)
		Me.GroupBox1.Controls.Add(Me.txtCodIdTfascon)
		Me.GroupBox1.Controls.Add(Me.txtIdCnae)
		Me.GroupBox1.Controls.Add(Me.txtIdTclasubcla)
		Me.GroupBox1.Controls.Add(Me.Panel3)
		Me.GroupBox1.Controls.Add(Me.txtTip_cc)
		Me.GroupBox1.Controls.Add(Me.lblTip_cc)
		Me.GroupBox1.Controls.Add(Me.btLimparAtividadeEconomica)
		Me.GroupBox1.Controls.Add(Me.lblDescricaoCnae)
		Me.GroupBox1.Controls.Add(Me.lblCodigoCnae)
		Me.GroupBox1.Controls.Add(Me.txtDescricaoCnae)
		Me.GroupBox1.Controls.Add(Me.btLocalizaAtividadeEconomica)
		Me.GroupBox1.Controls.Add(Me.txtCodigoCnae)
		Me.GroupBox1.Controls.Add(Me.btLimparClasse_Subclasse)
		Me.GroupBox1.Controls.Add(Me.lblDescrTclasubcla)
		Me.GroupBox1.Controls.Add(Me.lblCodIdTclasubcla)
		Me.GroupBox1.Controls.Add(Me.txtDescrTclasubcla)
		Me.GroupBox1.Controls.Add(Me.btLocalizaClasse_Subclasse)
		Me.GroupBox1.Controls.Add(Me.txtCodIdTclasubcla)
		Me.GroupBox1.Controls.Add(Me.txtIdConj)
		Me.GroupBox1.Controls.Add(Me.Panel2)
		Me.GroupBox1.Controls.Add(Me.txtCep)
		Me.GroupBox1.Controls.Add(Me.lblCep)
		Me.GroupBox1.Controls.Add(Me.txtBrr)
		Me.GroupBox1.Controls.Add(Me.lblBrr)
		Me.GroupBox1.Controls.Add(Me.txtLgrd)
		Me.GroupBox1.Controls.Add(Me.txtMun)
		Me.GroupBox1.Controls.Add(Me.lblMun)
		Me.GroupBox1.Controls.Add(Me.lblLgrd)
		Me.GroupBox1.Controls.Add(Me.btLimparConjunto)
		Me.GroupBox1.Controls.Add(Me.chkSistInteConj)
		Me.GroupBox1.Controls.Add(Me.chkSistSsubtConj)
		Me.GroupBox1.Controls.Add(Me.lblNomConj)
		Me.GroupBox1.Controls.Add(Me.lblCodIdConj)
		Me.GroupBox1.Controls.Add(Me.txtNomConj)
		Me.GroupBox1.Controls.Add(Me.btLocalizaConjunto)
		Me.GroupBox1.Controls.Add(Me.txtCodIdConj)
		Me.GroupBox1.Controls.Add(Me.txtIdUntrs)
		Me.GroupBox1.Controls.Add(Me.txtIdSub)
		Me.GroupBox1.Controls.Add(Me.txtIdPonnot)
		Me.GroupBox1.Controls.Add(Me.txtidCtmt)
		Me.GroupBox1.Controls.Add(Me.btLimparSubestacao)
		Me.GroupBox1.Controls.Add(Me.lblNomSub)
		Me.GroupBox1.Controls.Add(Me.lblCodIdSub)
		Me.GroupBox1.Controls.Add(Me.txtNomSub)
		Me.GroupBox1.Controls.Add(Me.btLocalizaSubestacao)
		Me.GroupBox1.Controls.Add(Me.txtCodIdSub)
		Me.GroupBox1.Controls.Add(Me.btLimparMediaTensao)
		Me.GroupBox1.Controls.Add(Me.lblNomCtmt)
		Me.GroupBox1.Controls.Add(Me.lblCodIdCtmt)
		Me.GroupBox1.Controls.Add(Me.txtNomCtmt)
		Me.GroupBox1.Controls.Add(Me.btLocalizaMediaTensao)
		Me.GroupBox1.Controls.Add(Me.txtCodIdCtmt)
		Me.GroupBox1.Controls.Add(Me.btLimparTransformadoraSubestacao)
		Me.GroupBox1.Controls.Add(Me.lblCodIdUntrs)
		Me.GroupBox1.Controls.Add(Me.btLocalizaTransformadoraSubestacao)
		Me.GroupBox1.Controls.Add(Me.txtCodIdUntrs)
		Me.GroupBox1.Controls.Add(Me.btLimparPontoNotavel)
		Me.GroupBox1.Controls.Add(Me.lblCodidPonnot)
		Me.GroupBox1.Controls.Add(Me.btLocalizaPontoNotavel)
		Me.GroupBox1.Controls.Add(Me.txtCodidPonnot)
		Me.GroupBox1.Controls.Add(Me.Panel1)
		Me.GroupBox1.Controls.Add(Me.txtCeg)
		Me.GroupBox1.Controls.Add(Me.lblCeg)
		Me.GroupBox1.Controls.Add(Me.txtPac)
		Me.GroupBox1.Controls.Add(Me.lblPac)
		Me.GroupBox1.Controls.Add(Me.txtDist)
		Me.GroupBox1.Controls.Add(Me.lblDist)
		Me.GroupBox1.Controls.Add(Me.lblCod_id)
		Me.GroupBox1.Controls.Add(Me.txtCod_id)
		Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
		Me.GroupBox1.Size = New System.Drawing.Size(977, 646)
		Me.GroupBox1.TabIndex = 0
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Dados - Unidade Consumidora de Média Tensão"
		'
		'txtDescr
		'
		Me.txtDescr.AccessibleDescription = "Descrição Livre"
		Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescr.Location = New System.Drawing.Point(175, 612)
		Me.txtDescr.MaxLength = 255
		Me.txtDescr.Multiline = True
		Me.txtDescr.Name = "txtDescr"
		Me.txtDescr.Size = New System.Drawing.Size(787, 22)
		Me.txtDescr.TabIndex = 56
		'
		'lblDescr
		'
		Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescr.Location = New System.Drawing.Point(83, 615)
		Me.lblDescr.Name = "lblDescr"
		Me.lblDescr.Size = New System.Drawing.Size(89, 15)
		Me.lblDescr.TabIndex = 454
		Me.lblDescr.Text = "Descrição Livre:"
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage3)
		Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabControl1.Location = New System.Drawing.Point(16, 485)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(946, 121)
		Me.TabControl1.TabIndex = 55
		'
		'TabPage1
		'
		Me.TabPage1.BackColor = System.Drawing.Color.Transparent
		Me.TabPage1.Controls.Add(Me.txtDem_01)
		Me.TabPage1.Controls.Add(Me.txtDem_10)
		Me.TabPage1.Controls.Add(Me.lblDem_p_09)
		Me.TabPage1.Controls.Add(Me.txtDem_04)
		Me.TabPage1.Controls.Add(Me.lblDem_p_08)
		Me.TabPage1.Controls.Add(Me.txtDem_09)
		Me.TabPage1.Controls.Add(Me.lblDem_p_04)
		Me.TabPage1.Controls.Add(Me.lblDem_p_10)
		Me.TabPage1.Controls.Add(Me.lblDem_p_05)
		Me.TabPage1.Controls.Add(Me.txtDem_03)
		Me.TabPage1.Controls.Add(Me.txtDem_08)
		Me.TabPage1.Controls.Add(Me.lblDem_p_11)
		Me.TabPage1.Controls.Add(Me.lblDem_p_03)
		Me.TabPage1.Controls.Add(Me.lblDem_p_01)
		Me.TabPage1.Controls.Add(Me.txtDem_11)
		Me.TabPage1.Controls.Add(Me.txtDem_02)
		Me.TabPage1.Controls.Add(Me.txtDem_05)
		Me.TabPage1.Controls.Add(Me.lblDem_p_12)
		Me.TabPage1.Controls.Add(Me.txtDem_07)
		Me.TabPage1.Controls.Add(Me.lblDem_p_06)
		Me.TabPage1.Controls.Add(Me.txtDem_12)
		Me.TabPage1.Controls.Add(Me.lblDem_p_02)
		Me.TabPage1.Controls.Add(Me.txtDem_06)
		Me.TabPage1.Controls.Add(Me.lblDem_p_07)
		Me.TabPage1.Location = New System.Drawing.Point(4, 24)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(938, 93)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "Demanda Ativa Máxima Medida (kW)"
		'
		'txtDem_01
		'
		Me.txtDem_01.AccessibleDescription = "Demanda Ativa - kW 1º Período"
		Me.txtDem_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_01.Location = New System.Drawing.Point(180, 6)
		Me.txtDem_01.MaxLength = 14
		Me.txtDem_01.Name = "txtDem_01"
		Me.txtDem_01.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_01.TabIndex = 1
		Me.txtDem_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtDem_10
		'
		Me.txtDem_10.AccessibleDescription = "Demanda Ativa - kW 10º Período"
		Me.txtDem_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_10.Location = New System.Drawing.Point(712, 6)
		Me.txtDem_10.MaxLength = 14
		Me.txtDem_10.Name = "txtDem_10"
		Me.txtDem_10.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_10.TabIndex = 10
		Me.txtDem_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDem_p_09
		'
		Me.lblDem_p_09.AutoSize = True
		Me.lblDem_p_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_09.Location = New System.Drawing.Point(443, 68)
		Me.lblDem_p_09.Name = "lblDem_p_09"
		Me.lblDem_p_09.Size = New System.Drawing.Size(85, 15)
		Me.lblDem_p_09.TabIndex = 16
		Me.lblDem_p_09.Text = "kW 9º Período:"
		'
		'txtDem_04
		'
		Me.txtDem_04.AccessibleDescription = "Demanda Ativa - kW 4º Período"
		Me.txtDem_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_04.Location = New System.Drawing.Point(357, 6)
		Me.txtDem_04.MaxLength = 14
		Me.txtDem_04.Name = "txtDem_04"
		Me.txtDem_04.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_04.TabIndex = 4
		Me.txtDem_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDem_p_08
		'
		Me.lblDem_p_08.AutoSize = True
		Me.lblDem_p_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_08.Location = New System.Drawing.Point(443, 39)
		Me.lblDem_p_08.Name = "lblDem_p_08"
		Me.lblDem_p_08.Size = New System.Drawing.Size(85, 15)
		Me.lblDem_p_08.TabIndex = 14
		Me.lblDem_p_08.Text = "kW 8º Período:"
		'
		'txtDem_09
		'
		Me.txtDem_09.AccessibleDescription = "Demanda Ativa - kW 9º Período"
		Me.txtDem_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_09.Location = New System.Drawing.Point(534, 64)
		Me.txtDem_09.MaxLength = 14
		Me.txtDem_09.Name = "txtDem_09"
		Me.txtDem_09.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_09.TabIndex = 9
		Me.txtDem_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDem_p_04
		'
		Me.lblDem_p_04.AutoSize = True
		Me.lblDem_p_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_04.Location = New System.Drawing.Point(266, 10)
		Me.lblDem_p_04.Name = "lblDem_p_04"
		Me.lblDem_p_04.Size = New System.Drawing.Size(85, 15)
		Me.lblDem_p_04.TabIndex = 6
		Me.lblDem_p_04.Text = "kW 4º Período:"
		'
		'lblDem_p_10
		'
		Me.lblDem_p_10.AutoSize = True
		Me.lblDem_p_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_10.Location = New System.Drawing.Point(615, 10)
		Me.lblDem_p_10.Name = "lblDem_p_10"
		Me.lblDem_p_10.Size = New System.Drawing.Size(91, 15)
		Me.lblDem_p_10.TabIndex = 18
		Me.lblDem_p_10.Text = "kW 10º Período:"
		'
		'lblDem_p_05
		'
		Me.lblDem_p_05.AutoSize = True
		Me.lblDem_p_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_05.Location = New System.Drawing.Point(266, 39)
		Me.lblDem_p_05.Name = "lblDem_p_05"
		Me.lblDem_p_05.Size = New System.Drawing.Size(85, 15)
		Me.lblDem_p_05.TabIndex = 8
		Me.lblDem_p_05.Text = "kW 5º Período:"
		'
		'txtDem_03
		'
		Me.txtDem_03.AccessibleDescription = "Demanda Ativa - kW 3º Período"
		Me.txtDem_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_03.Location = New System.Drawing.Point(180, 64)
		Me.txtDem_03.MaxLength = 14
		Me.txtDem_03.Name = "txtDem_03"
		Me.txtDem_03.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_03.TabIndex = 3
		Me.txtDem_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtDem_08
		'
		Me.txtDem_08.AccessibleDescription = "Demanda Ativa - kW 8º Período"
		Me.txtDem_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_08.Location = New System.Drawing.Point(534, 35)
		Me.txtDem_08.MaxLength = 14
		Me.txtDem_08.Name = "txtDem_08"
		Me.txtDem_08.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_08.TabIndex = 8
		Me.txtDem_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDem_p_11
		'
		Me.lblDem_p_11.AutoSize = True
		Me.lblDem_p_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_11.Location = New System.Drawing.Point(615, 39)
		Me.lblDem_p_11.Name = "lblDem_p_11"
		Me.lblDem_p_11.Size = New System.Drawing.Size(91, 15)
		Me.lblDem_p_11.TabIndex = 20
		Me.lblDem_p_11.Text = "kW 11º Período:"
		'
		'lblDem_p_03
		'
		Me.lblDem_p_03.AutoSize = True
		Me.lblDem_p_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_03.Location = New System.Drawing.Point(89, 68)
		Me.lblDem_p_03.Name = "lblDem_p_03"
		Me.lblDem_p_03.Size = New System.Drawing.Size(85, 15)
		Me.lblDem_p_03.TabIndex = 4
		Me.lblDem_p_03.Text = "kW 3º Período:"
		'
		'lblDem_p_01
		'
		Me.lblDem_p_01.AutoSize = True
		Me.lblDem_p_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_01.Location = New System.Drawing.Point(89, 10)
		Me.lblDem_p_01.Name = "lblDem_p_01"
		Me.lblDem_p_01.Size = New System.Drawing.Size(85, 15)
		Me.lblDem_p_01.TabIndex = 0
		Me.lblDem_p_01.Text = "kW 1º Período:"
		'
		'txtDem_11
		'
		Me.txtDem_11.AccessibleDescription = "Demanda Ativa - kW 11º Período"
		Me.txtDem_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_11.Location = New System.Drawing.Point(712, 35)
		Me.txtDem_11.MaxLength = 14
		Me.txtDem_11.Name = "txtDem_11"
		Me.txtDem_11.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_11.TabIndex = 11
		Me.txtDem_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtDem_02
		'
		Me.txtDem_02.AccessibleDescription = "Demanda Ativa - kW 2º Período"
		Me.txtDem_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_02.Location = New System.Drawing.Point(180, 35)
		Me.txtDem_02.MaxLength = 14
		Me.txtDem_02.Name = "txtDem_02"
		Me.txtDem_02.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_02.TabIndex = 2
		Me.txtDem_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtDem_05
		'
		Me.txtDem_05.AccessibleDescription = "Demanda Ativa - kW 5º Período"
		Me.txtDem_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_05.Location = New System.Drawing.Point(357, 35)
		Me.txtDem_05.MaxLength = 14
		Me.txtDem_05.Name = "txtDem_05"
		Me.txtDem_05.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_05.TabIndex = 5
		Me.txtDem_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDem_p_12
		'
		Me.lblDem_p_12.AutoSize = True
		Me.lblDem_p_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_12.Location = New System.Drawing.Point(615, 68)
		Me.lblDem_p_12.Name = "lblDem_p_12"
		Me.lblDem_p_12.Size = New System.Drawing.Size(91, 15)
		Me.lblDem_p_12.TabIndex = 22
		Me.lblDem_p_12.Text = "kW 12º Período:"
		'
		'txtDem_07
		'
		Me.txtDem_07.AccessibleDescription = "Demanda Ativa - kW 7º Período"
		Me.txtDem_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_07.Location = New System.Drawing.Point(534, 6)
		Me.txtDem_07.MaxLength = 14
		Me.txtDem_07.Name = "txtDem_07"
		Me.txtDem_07.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_07.TabIndex = 7
		Me.txtDem_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDem_p_06
		'
		Me.lblDem_p_06.AutoSize = True
		Me.lblDem_p_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_06.Location = New System.Drawing.Point(266, 68)
		Me.lblDem_p_06.Name = "lblDem_p_06"
		Me.lblDem_p_06.Size = New System.Drawing.Size(85, 15)
		Me.lblDem_p_06.TabIndex = 10
		Me.lblDem_p_06.Text = "kW 6º Período:"
		'
		'txtDem_12
		'
		Me.txtDem_12.AccessibleDescription = "Demanda Ativa - kW 12º Período"
		Me.txtDem_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_12.Location = New System.Drawing.Point(712, 64)
		Me.txtDem_12.MaxLength = 14
		Me.txtDem_12.Name = "txtDem_12"
		Me.txtDem_12.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_12.TabIndex = 12
		Me.txtDem_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDem_p_02
		'
		Me.lblDem_p_02.AutoSize = True
		Me.lblDem_p_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_02.Location = New System.Drawing.Point(89, 39)
		Me.lblDem_p_02.Name = "lblDem_p_02"
		Me.lblDem_p_02.Size = New System.Drawing.Size(85, 15)
		Me.lblDem_p_02.TabIndex = 2
		Me.lblDem_p_02.Text = "kW 2º Período:"
		'
		'txtDem_06
		'
		Me.txtDem_06.AccessibleDescription = "Demanda Ativa - KW 6º Período"
		Me.txtDem_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDem_06.Location = New System.Drawing.Point(357, 64)
		Me.txtDem_06.MaxLength = 14
		Me.txtDem_06.Name = "txtDem_06"
		Me.txtDem_06.Size = New System.Drawing.Size(50, 23)
		Me.txtDem_06.TabIndex = 6
		Me.txtDem_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDem_p_07
		'
		Me.lblDem_p_07.AutoSize = True
		Me.lblDem_p_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDem_p_07.Location = New System.Drawing.Point(443, 10)
		Me.lblDem_p_07.Name = "lblDem_p_07"
		Me.lblDem_p_07.Size = New System.Drawing.Size(85, 15)
		Me.lblDem_p_07.TabIndex = 12
		Me.lblDem_p_07.Text = "kW 7º Período:"
		'
		'TabPage3
		'
		Me.TabPage3.BackColor = System.Drawing.Color.Transparent
		Me.TabPage3.Controls.Add(Me.txtEne_01)
		Me.TabPage3.Controls.Add(Me.txtEne_10)
		Me.TabPage3.Controls.Add(Me.lblEne_p_09)
		Me.TabPage3.Controls.Add(Me.txtEne_04)
		Me.TabPage3.Controls.Add(Me.lblEne_p_08)
		Me.TabPage3.Controls.Add(Me.txtEne_09)
		Me.TabPage3.Controls.Add(Me.lblEne_p_04)
		Me.TabPage3.Controls.Add(Me.lblEne_p_10)
		Me.TabPage3.Controls.Add(Me.lblEne_p_05)
		Me.TabPage3.Controls.Add(Me.txtEne_03)
		Me.TabPage3.Controls.Add(Me.txtEne_08)
		Me.TabPage3.Controls.Add(Me.lblEne_p_11)
		Me.TabPage3.Controls.Add(Me.lblEne_p_03)
		Me.TabPage3.Controls.Add(Me.lblEne_p_01)
		Me.TabPage3.Controls.Add(Me.txtEne_11)
		Me.TabPage3.Controls.Add(Me.txtEne_02)
		Me.TabPage3.Controls.Add(Me.txtEne_05)
		Me.TabPage3.Controls.Add(Me.lblEne_p_12)
		Me.TabPage3.Controls.Add(Me.txtEne_07)
		Me.TabPage3.Controls.Add(Me.lblEne_p_06)
		Me.TabPage3.Controls.Add(Me.txtEne_12)
		Me.TabPage3.Controls.Add(Me.lblEne_p_02)
		Me.TabPage3.Controls.Add(Me.txtEne_06)
		Me.TabPage3.Controls.Add(Me.lblEne_p_07)
		Me.TabPage3.Location = New System.Drawing.Point(4, 24)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(938, 93)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "Energia Ativa Medida (kWh)"
		'
		'txtEne_01
		'
		Me.txtEne_01.AccessibleDescription = "Energia Ativa - kWh 1º Período"
		Me.txtEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_01.Location = New System.Drawing.Point(187, 6)
		Me.txtEne_01.MaxLength = 14
		Me.txtEne_01.Name = "txtEne_01"
		Me.txtEne_01.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_01.TabIndex = 1
		Me.txtEne_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtEne_10
		'
		Me.txtEne_10.AccessibleDescription = "Energia Ativa - kWh 10º Período"
		Me.txtEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_10.Location = New System.Drawing.Point(744, 6)
		Me.txtEne_10.MaxLength = 14
		Me.txtEne_10.Name = "txtEne_10"
		Me.txtEne_10.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_10.TabIndex = 10
		Me.txtEne_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEne_p_09
		'
		Me.lblEne_p_09.AutoSize = True
		Me.lblEne_p_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_09.Location = New System.Drawing.Point(449, 68)
		Me.lblEne_p_09.Name = "lblEne_p_09"
		Me.lblEne_p_09.Size = New System.Drawing.Size(92, 15)
		Me.lblEne_p_09.TabIndex = 40
		Me.lblEne_p_09.Text = "kWh 9º Período:"
		'
		'txtEne_04
		'
		Me.txtEne_04.AccessibleDescription = "Energia Ativa - kWh 4º Período"
		Me.txtEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_04.Location = New System.Drawing.Point(364, 6)
		Me.txtEne_04.MaxLength = 14
		Me.txtEne_04.Name = "txtEne_04"
		Me.txtEne_04.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_04.TabIndex = 4
		Me.txtEne_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEne_p_08
		'
		Me.lblEne_p_08.AutoSize = True
		Me.lblEne_p_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_08.Location = New System.Drawing.Point(449, 39)
		Me.lblEne_p_08.Name = "lblEne_p_08"
		Me.lblEne_p_08.Size = New System.Drawing.Size(92, 15)
		Me.lblEne_p_08.TabIndex = 38
		Me.lblEne_p_08.Text = "kWh 8º Período:"
		'
		'txtEne_09
		'
		Me.txtEne_09.AccessibleDescription = "Energia Ativa - kWh 9º Período"
		Me.txtEne_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_09.Location = New System.Drawing.Point(548, 64)
		Me.txtEne_09.MaxLength = 14
		Me.txtEne_09.Name = "txtEne_09"
		Me.txtEne_09.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_09.TabIndex = 9
		Me.txtEne_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEne_p_04
		'
		Me.lblEne_p_04.AutoSize = True
		Me.lblEne_p_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_04.Location = New System.Drawing.Point(266, 10)
		Me.lblEne_p_04.Name = "lblEne_p_04"
		Me.lblEne_p_04.Size = New System.Drawing.Size(92, 15)
		Me.lblEne_p_04.TabIndex = 30
		Me.lblEne_p_04.Text = "kWh 4º Período:"
		'
		'lblEne_p_10
		'
		Me.lblEne_p_10.AutoSize = True
		Me.lblEne_p_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_10.Location = New System.Drawing.Point(640, 10)
		Me.lblEne_p_10.Name = "lblEne_p_10"
		Me.lblEne_p_10.Size = New System.Drawing.Size(98, 15)
		Me.lblEne_p_10.TabIndex = 42
		Me.lblEne_p_10.Text = "kWh 10º Período:"
		'
		'lblEne_p_05
		'
		Me.lblEne_p_05.AutoSize = True
		Me.lblEne_p_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_05.Location = New System.Drawing.Point(266, 39)
		Me.lblEne_p_05.Name = "lblEne_p_05"
		Me.lblEne_p_05.Size = New System.Drawing.Size(92, 15)
		Me.lblEne_p_05.TabIndex = 32
		Me.lblEne_p_05.Text = "kWh 5º Período:"
		'
		'txtEne_03
		'
		Me.txtEne_03.AccessibleDescription = "Energia Ativa - kWh 3º Período"
		Me.txtEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_03.Location = New System.Drawing.Point(187, 64)
		Me.txtEne_03.MaxLength = 14
		Me.txtEne_03.Name = "txtEne_03"
		Me.txtEne_03.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_03.TabIndex = 3
		Me.txtEne_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtEne_08
		'
		Me.txtEne_08.AccessibleDescription = "Energia Ativa - kWh 8º Período"
		Me.txtEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_08.Location = New System.Drawing.Point(547, 35)
		Me.txtEne_08.MaxLength = 14
		Me.txtEne_08.Name = "txtEne_08"
		Me.txtEne_08.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_08.TabIndex = 8
		Me.txtEne_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEne_p_11
		'
		Me.lblEne_p_11.AutoSize = True
		Me.lblEne_p_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_11.Location = New System.Drawing.Point(640, 39)
		Me.lblEne_p_11.Name = "lblEne_p_11"
		Me.lblEne_p_11.Size = New System.Drawing.Size(98, 15)
		Me.lblEne_p_11.TabIndex = 44
		Me.lblEne_p_11.Text = "kWh 11º Período:"
		'
		'lblEne_p_03
		'
		Me.lblEne_p_03.AutoSize = True
		Me.lblEne_p_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_03.Location = New System.Drawing.Point(89, 68)
		Me.lblEne_p_03.Name = "lblEne_p_03"
		Me.lblEne_p_03.Size = New System.Drawing.Size(92, 15)
		Me.lblEne_p_03.TabIndex = 28
		Me.lblEne_p_03.Text = "kWh 3º Período:"
		'
		'lblEne_p_01
		'
		Me.lblEne_p_01.AutoSize = True
		Me.lblEne_p_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_01.Location = New System.Drawing.Point(89, 10)
		Me.lblEne_p_01.Name = "lblEne_p_01"
		Me.lblEne_p_01.Size = New System.Drawing.Size(92, 15)
		Me.lblEne_p_01.TabIndex = 24
		Me.lblEne_p_01.Text = "kWh 1º Período:"
		'
		'txtEne_11
		'
		Me.txtEne_11.AccessibleDescription = "Energia Ativa - kWh 11º Período"
		Me.txtEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_11.Location = New System.Drawing.Point(744, 35)
		Me.txtEne_11.MaxLength = 14
		Me.txtEne_11.Name = "txtEne_11"
		Me.txtEne_11.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_11.TabIndex = 11
		Me.txtEne_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtEne_02
		'
		Me.txtEne_02.AccessibleDescription = "Energia Ativa - kWh 2º Período"
		Me.txtEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_02.Location = New System.Drawing.Point(187, 35)
		Me.txtEne_02.MaxLength = 14
		Me.txtEne_02.Name = "txtEne_02"
		Me.txtEne_02.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_02.TabIndex = 2
		Me.txtEne_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtEne_05
		'
		Me.txtEne_05.AccessibleDescription = "Energia Ativa - kWh 5º Período"
		Me.txtEne_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_05.Location = New System.Drawing.Point(364, 35)
		Me.txtEne_05.MaxLength = 14
		Me.txtEne_05.Name = "txtEne_05"
		Me.txtEne_05.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_05.TabIndex = 5
		Me.txtEne_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEne_p_12
		'
		Me.lblEne_p_12.AutoSize = True
		Me.lblEne_p_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_12.Location = New System.Drawing.Point(640, 68)
		Me.lblEne_p_12.Name = "lblEne_p_12"
		Me.lblEne_p_12.Size = New System.Drawing.Size(98, 15)
		Me.lblEne_p_12.TabIndex = 46
		Me.lblEne_p_12.Text = "kWh 12º Período:"
		'
		'txtEne_07
		'
		Me.txtEne_07.AccessibleDescription = "Energia Ativa - kWh 7º Período"
		Me.txtEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_07.Location = New System.Drawing.Point(547, 6)
		Me.txtEne_07.MaxLength = 14
		Me.txtEne_07.Name = "txtEne_07"
		Me.txtEne_07.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_07.TabIndex = 7
		Me.txtEne_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEne_p_06
		'
		Me.lblEne_p_06.AutoSize = True
		Me.lblEne_p_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_06.Location = New System.Drawing.Point(266, 68)
		Me.lblEne_p_06.Name = "lblEne_p_06"
		Me.lblEne_p_06.Size = New System.Drawing.Size(92, 15)
		Me.lblEne_p_06.TabIndex = 34
		Me.lblEne_p_06.Text = "kWh 6º Período:"
		'
		'txtEne_12
		'
		Me.txtEne_12.AccessibleDescription = "Energia Ativa - kWh 12º Período"
		Me.txtEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_12.Location = New System.Drawing.Point(744, 64)
		Me.txtEne_12.MaxLength = 14
		Me.txtEne_12.Name = "txtEne_12"
		Me.txtEne_12.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_12.TabIndex = 12
		Me.txtEne_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEne_p_02
		'
		Me.lblEne_p_02.AutoSize = True
		Me.lblEne_p_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_02.Location = New System.Drawing.Point(89, 39)
		Me.lblEne_p_02.Name = "lblEne_p_02"
		Me.lblEne_p_02.Size = New System.Drawing.Size(92, 15)
		Me.lblEne_p_02.TabIndex = 26
		Me.lblEne_p_02.Text = "kWh 2º Período:"
		'
		'txtEne_06
		'
		Me.txtEne_06.AccessibleDescription = "Energia Ativa - kWh 6º Período"
		Me.txtEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEne_06.Location = New System.Drawing.Point(364, 64)
		Me.txtEne_06.MaxLength = 14
		Me.txtEne_06.Name = "txtEne_06"
		Me.txtEne_06.Size = New System.Drawing.Size(50, 23)
		Me.txtEne_06.TabIndex = 6
		Me.txtEne_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEne_p_07
		'
		Me.lblEne_p_07.AutoSize = True
		Me.lblEne_p_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEne_p_07.Location = New System.Drawing.Point(449, 10)
		Me.lblEne_p_07.Name = "lblEne_p_07"
		Me.lblEne_p_07.Size = New System.Drawing.Size(92, 15)
		Me.lblEne_p_07.TabIndex = 36
		Me.lblEne_p_07.Text = "kWh 7º Período:"
		'
		'lblFic
		'
		Me.lblFic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblFic.AutoSize = True
		Me.lblFic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFic.Location = New System.Drawing.Point(765, 460)
		Me.lblFic.Name = "lblFic"
		Me.lblFic.Size = New System.Drawing.Size(120, 15)
		Me.lblFic.TabIndex = 451
		Me.lblFic.Text = "FIC Apurado Período:"
		Me.lblFic.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtFic
		'
		Me.txtFic.AccessibleDescription = "FIC Apurado  Período"
		Me.txtFic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFic.Location = New System.Drawing.Point(891, 456)
		Me.txtFic.MaxLength = 14
		Me.txtFic.Name = "txtFic"
		Me.txtFic.Size = New System.Drawing.Size(70, 23)
		Me.txtFic.TabIndex = 54
		Me.txtFic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDic
		'
		Me.lblDic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDic.AutoSize = True
		Me.lblDic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDic.Location = New System.Drawing.Point(521, 460)
		Me.lblDic.Name = "lblDic"
		Me.lblDic.Size = New System.Drawing.Size(145, 15)
		Me.lblDic.TabIndex = 450
		Me.lblDic.Text = "DIC Apur. Período (horas):"
		Me.lblDic.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtDic
		'
		Me.txtDic.AccessibleDescription = "DIC Apur. Período (horas)"
		Me.txtDic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDic.Location = New System.Drawing.Point(672, 456)
		Me.txtDic.MaxLength = 14
		Me.txtDic.Name = "txtDic"
		Me.txtDic.Size = New System.Drawing.Size(70, 23)
		Me.txtDic.TabIndex = 53
		Me.txtDic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblCar_inst
		'
		Me.lblCar_inst.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCar_inst.AutoSize = True
		Me.lblCar_inst.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCar_inst.Location = New System.Drawing.Point(298, 460)
		Me.lblCar_inst.Name = "lblCar_inst"
		Me.lblCar_inst.Size = New System.Drawing.Size(119, 15)
		Me.lblCar_inst.TabIndex = 449
		Me.lblCar_inst.Text = "Carga Instalada (kW):"
		Me.lblCar_inst.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtCar_inst
		'
		Me.txtCar_inst.AccessibleDescription = "Carga Instalada (kW)"
		Me.txtCar_inst.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCar_inst.Location = New System.Drawing.Point(423, 456)
		Me.txtCar_inst.MaxLength = 14
		Me.txtCar_inst.Name = "txtCar_inst"
		Me.txtCar_inst.Size = New System.Drawing.Size(70, 23)
		Me.txtCar_inst.TabIndex = 52
		Me.txtCar_inst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblDat_con
		'
		Me.lblDat_con.AutoSize = True
		Me.lblDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDat_con.Location = New System.Drawing.Point(89, 459)
		Me.lblDat_con.Name = "lblDat_con"
		Me.lblDat_con.Size = New System.Drawing.Size(83, 15)
		Me.lblDat_con.TabIndex = 448
		Me.lblDat_con.Text = "Data Conexão:"
		'
		'dtpDat_con
		'
		Me.dtpDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dtpDat_con.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.dtpDat_con.Location = New System.Drawing.Point(176, 456)
		Me.dtpDat_con.Name = "dtpDat_con"
		Me.dtpDat_con.Size = New System.Drawing.Size(96, 23)
		Me.dtpDat_con.TabIndex = 51
		'
		'txtIdTare
		'
		Me.txtIdTare.Enabled = False
		Me.txtIdTare.Location = New System.Drawing.Point(1006, 420)
		Me.txtIdTare.Name = "txtIdTare"
		Me.txtIdTare.ReadOnly = True
		Me.txtIdTare.Size = New System.Drawing.Size(50, 23)
		Me.txtIdTare.TabIndex = 443
		Me.txtIdTare.TabStop = False
		Me.txtIdTare.Visible = False
		'
		'txtIdTsitati
		'
		Me.txtIdTsitati.Enabled = False
		Me.txtIdTsitati.Location = New System.Drawing.Point(1006, 391)
		Me.txtIdTsitati.Name = "txtIdTsitati"
		Me.txtIdTsitati.ReadOnly = True
		Me.txtIdTsitati.Size = New System.Drawing.Size(50, 23)
		Me.txtIdTsitati.TabIndex = 442
		Me.txtIdTsitati.TabStop = False
		Me.txtIdTsitati.Visible = False
		'
		'Panel4
		'
		Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel4.BackColor = System.Drawing.Color.Silver
		Me.Panel4.Location = New System.Drawing.Point(16, 449)
		Me.Panel4.Name = "Panel4"
		Me.Panel4.Size = New System.Drawing.Size(945, 1)
		Me.Panel4.TabIndex = 441
		'
		'chkSemred
		'
		Me.chkSemred.AutoSize = True
		Me.chkSemred.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSemred.Location = New System.Drawing.Point(692, 422)
		Me.chkSemred.Name = "chkSemred"
		Me.chkSemred.Size = New System.Drawing.Size(269, 19)
		Me.chkSemred.TabIndex = 50
		Me.chkSemred.Text = "Cons. não Possui Rede Assoc. de Baixa Tensão"
		'
		'chkLiv
		'
		Me.chkLiv.AutoSize = True
		Me.chkLiv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLiv.Location = New System.Drawing.Point(692, 393)
		Me.chkLiv.Name = "chkLiv"
		Me.chkLiv.Size = New System.Drawing.Size(237, 19)
		Me.chkLiv.TabIndex = 46
		Me.chkLiv.Text = "Consumidor Livre ou Parcialmente Livre"
		'
		'btLimparAreaLocalizacao
		'
		Me.btLimparAreaLocalizacao.Image = CType(resources.GetObject("btLimparAreaLocalizacao.Image"), System.Drawing.Image)
		Me.btLimparAreaLocalizacao.Location = New System.Drawing.Point(272, 420)
		Me.btLimparAreaLocalizacao.Name = "btLimparAreaLocalizacao"
		Me.btLimparAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
		Me.btLimparAreaLocalizacao.TabIndex = 49
		Me.btLimparAreaLocalizacao.UseVisualStyleBackColor = True
		'
		'lblDescrTare
		'
		Me.lblDescrTare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDescrTare.AutoSize = True
		Me.lblDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescrTare.Location = New System.Drawing.Point(333, 424)
		Me.lblDescrTare.Name = "lblDescrTare"
		Me.lblDescrTare.Size = New System.Drawing.Size(98, 15)
		Me.lblDescrTare.TabIndex = 440
		Me.lblDescrTare.Text = "Área Localização:"
		Me.lblDescrTare.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCodIdTare
		'
		Me.lblCodIdTare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodIdTare.AutoSize = True
		Me.lblCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodIdTare.Location = New System.Drawing.Point(16, 424)
		Me.lblCodIdTare.Name = "lblCodIdTare"
		Me.lblCodIdTare.Size = New System.Drawing.Size(156, 15)
		Me.lblCodIdTare.TabIndex = 439
		Me.lblCodIdTare.Text = "Código Área de Localização:"
		Me.lblCodIdTare.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtDescrTare
		'
		Me.txtDescrTare.AccessibleDescription = "Área Localização"
		Me.txtDescrTare.BackColor = System.Drawing.SystemColors.Control
		Me.txtDescrTare.Enabled = False
		Me.txtDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescrTare.Location = New System.Drawing.Point(437, 420)
		Me.txtDescrTare.MaxLength = 255
		Me.txtDescrTare.Name = "txtDescrTare"
		Me.txtDescrTare.Size = New System.Drawing.Size(224, 23)
		Me.txtDescrTare.TabIndex = 438
		'
		'btLocalizaAreaLocalizacao
		'
		Me.btLocalizaAreaLocalizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaAreaLocalizacao.Image = My.Resources.Resources.search1
		Me.btLocalizaAreaLocalizacao.Location = New System.Drawing.Point(248, 420)
		Me.btLocalizaAreaLocalizacao.Name = "btLocalizaAreaLocalizacao"
		Me.btLocalizaAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaAreaLocalizacao.TabIndex = 48
		Me.btLocalizaAreaLocalizacao.UseVisualStyleBackColor = True
		'
		'txtCodIdTare
		'
		Me.txtCodIdTare.AccessibleDescription = "Código Área de Localização"
		Me.txtCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdTare.Location = New System.Drawing.Point(176, 420)
		Me.txtCodIdTare.MaxLength = 2
		Me.txtCodIdTare.Name = "txtCodIdTare"
		Me.txtCodIdTare.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdTare.TabIndex = 47
		'
		'btLimparSituacaoAtivacao
		'
		Me.btLimparSituacaoAtivacao.Image = CType(resources.GetObject("btLimparSituacaoAtivacao.Image"), System.Drawing.Image)
		Me.btLimparSituacaoAtivacao.Location = New System.Drawing.Point(272, 391)
		Me.btLimparSituacaoAtivacao.Name = "btLimparSituacaoAtivacao"
		Me.btLimparSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
		Me.btLimparSituacaoAtivacao.TabIndex = 45
		Me.btLimparSituacaoAtivacao.UseVisualStyleBackColor = True
		'
		'lblDescrTsitati
		'
		Me.lblDescrTsitati.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDescrTsitati.AutoSize = True
		Me.lblDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescrTsitati.Location = New System.Drawing.Point(327, 395)
		Me.lblDescrTsitati.Name = "lblDescrTsitati"
		Me.lblDescrTsitati.Size = New System.Drawing.Size(104, 15)
		Me.lblDescrTsitati.TabIndex = 437
		Me.lblDescrTsitati.Text = "Situação Ativação:"
		Me.lblDescrTsitati.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCodIdTsitati
		'
		Me.lblCodIdTsitati.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodIdTsitati.AutoSize = True
		Me.lblCodIdTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodIdTsitati.Location = New System.Drawing.Point(26, 395)
		Me.lblCodIdTsitati.Name = "lblCodIdTsitati"
		Me.lblCodIdTsitati.Size = New System.Drawing.Size(146, 15)
		Me.lblCodIdTsitati.TabIndex = 436
		Me.lblCodIdTsitati.Text = "Código Situação Ativação:"
		Me.lblCodIdTsitati.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtDescrTsitati
		'
		Me.txtDescrTsitati.AccessibleDescription = "Situação Ativação"
		Me.txtDescrTsitati.BackColor = System.Drawing.SystemColors.Control
		Me.txtDescrTsitati.Enabled = False
		Me.txtDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescrTsitati.Location = New System.Drawing.Point(437, 391)
		Me.txtDescrTsitati.MaxLength = 255
		Me.txtDescrTsitati.Name = "txtDescrTsitati"
		Me.txtDescrTsitati.Size = New System.Drawing.Size(224, 23)
		Me.txtDescrTsitati.TabIndex = 435
		'
		'btLocalizaSituacaoAtivacao
		'
		Me.btLocalizaSituacaoAtivacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaSituacaoAtivacao.Image = My.Resources.Resources.search1
		Me.btLocalizaSituacaoAtivacao.Location = New System.Drawing.Point(248, 391)
		Me.btLocalizaSituacaoAtivacao.Name = "btLocalizaSituacaoAtivacao"
		Me.btLocalizaSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaSituacaoAtivacao.TabIndex = 44
		Me.btLocalizaSituacaoAtivacao.UseVisualStyleBackColor = True
		'
		'txtCodIdTsitati
		'
		Me.txtCodIdTsitati.AccessibleDescription = "Código Situação Ativação"
		Me.txtCodIdTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdTsitati.Location = New System.Drawing.Point(176, 391)
		Me.txtCodIdTsitati.MaxLength = 2
		Me.txtCodIdTsitati.Name = "txtCodIdTsitati"
		Me.txtCodIdTsitati.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdTsitati.TabIndex = 43
		'
		'txtIdTgrutar
		'
		Me.txtIdTgrutar.Enabled = False
		Me.txtIdTgrutar.Location = New System.Drawing.Point(1006, 362)
		Me.txtIdTgrutar.Name = "txtIdTgrutar"
		Me.txtIdTgrutar.ReadOnly = True
		Me.txtIdTgrutar.Size = New System.Drawing.Size(50, 23)
		Me.txtIdTgrutar.TabIndex = 426
		Me.txtIdTgrutar.TabStop = False
		Me.txtIdTgrutar.Visible = False
		'
		'txtIdTten
		'
		Me.txtIdTten.Enabled = False
		Me.txtIdTten.Location = New System.Drawing.Point(1006, 333)
		Me.txtIdTten.Name = "txtIdTten"
		Me.txtIdTten.ReadOnly = True
		Me.txtIdTten.Size = New System.Drawing.Size(50, 23)
		Me.txtIdTten.TabIndex = 425
		Me.txtIdTten.TabStop = False
		Me.txtIdTten.Visible = False
		'
		'btLimparGrupoTarifario
		'
		Me.btLimparGrupoTarifario.Image = CType(resources.GetObject("btLimparGrupoTarifario.Image"), System.Drawing.Image)
		Me.btLimparGrupoTarifario.Location = New System.Drawing.Point(272, 361)
		Me.btLimparGrupoTarifario.Name = "btLimparGrupoTarifario"
		Me.btLimparGrupoTarifario.Size = New System.Drawing.Size(23, 23)
		Me.btLimparGrupoTarifario.TabIndex = 42
		Me.btLimparGrupoTarifario.UseVisualStyleBackColor = True
		'
		'lblDescrTgrutar
		'
		Me.lblDescrTgrutar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDescrTgrutar.AutoSize = True
		Me.lblDescrTgrutar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescrTgrutar.Location = New System.Drawing.Point(341, 365)
		Me.lblDescrTgrutar.Name = "lblDescrTgrutar"
		Me.lblDescrTgrutar.Size = New System.Drawing.Size(90, 15)
		Me.lblDescrTgrutar.TabIndex = 424
		Me.lblDescrTgrutar.Text = "Grupo Tarifário:"
		Me.lblDescrTgrutar.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCodIdTgrutar
		'
		Me.lblCodIdTgrutar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodIdTgrutar.AutoSize = True
		Me.lblCodIdTgrutar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodIdTgrutar.Location = New System.Drawing.Point(40, 365)
		Me.lblCodIdTgrutar.Name = "lblCodIdTgrutar"
		Me.lblCodIdTgrutar.Size = New System.Drawing.Size(132, 15)
		Me.lblCodIdTgrutar.TabIndex = 423
		Me.lblCodIdTgrutar.Text = "Código Grupo Tarifário:"
		Me.lblCodIdTgrutar.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtDescrTgrutar
		'
		Me.txtDescrTgrutar.AccessibleDescription = "Grupo Tarifário"
		Me.txtDescrTgrutar.BackColor = System.Drawing.SystemColors.Control
		Me.txtDescrTgrutar.Enabled = False
		Me.txtDescrTgrutar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescrTgrutar.Location = New System.Drawing.Point(437, 362)
		Me.txtDescrTgrutar.MaxLength = 50
		Me.txtDescrTgrutar.Name = "txtDescrTgrutar"
		Me.txtDescrTgrutar.Size = New System.Drawing.Size(524, 23)
		Me.txtDescrTgrutar.TabIndex = 422
		'
		'btLocalizaGrupoTarifario
		'
		Me.btLocalizaGrupoTarifario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaGrupoTarifario.Image = My.Resources.Resources.search1
		Me.btLocalizaGrupoTarifario.Location = New System.Drawing.Point(248, 361)
		Me.btLocalizaGrupoTarifario.Name = "btLocalizaGrupoTarifario"
		Me.btLocalizaGrupoTarifario.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaGrupoTarifario.TabIndex = 41
		Me.btLocalizaGrupoTarifario.UseVisualStyleBackColor = True
		'
		'txtCodIdTgrutar
		'
		Me.txtCodIdTgrutar.AccessibleDescription = "Código Grupo Tarifário"
		Me.txtCodIdTgrutar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdTgrutar.Location = New System.Drawing.Point(176, 362)
		Me.txtCodIdTgrutar.MaxLength = 4
		Me.txtCodIdTgrutar.Name = "txtCodIdTgrutar"
		Me.txtCodIdTgrutar.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdTgrutar.TabIndex = 40
		'
		'btLimparTensao
		'
		Me.btLimparTensao.Image = CType(resources.GetObject("btLimparTensao.Image"), System.Drawing.Image)
		Me.btLimparTensao.Location = New System.Drawing.Point(272, 333)
		Me.btLimparTensao.Name = "btLimparTensao"
		Me.btLimparTensao.Size = New System.Drawing.Size(23, 23)
		Me.btLimparTensao.TabIndex = 39
		Me.btLimparTensao.UseVisualStyleBackColor = True
		'
		'lblDescrTten
		'
		Me.lblDescrTten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDescrTten.AutoSize = True
		Me.lblDescrTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescrTten.Location = New System.Drawing.Point(576, 336)
		Me.lblDescrTten.Name = "lblDescrTten"
		Me.lblDescrTten.Size = New System.Drawing.Size(118, 15)
		Me.lblDescrTten.TabIndex = 421
		Me.lblDescrTten.Text = "Descrição da Tensão:"
		Me.lblDescrTten.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtDescrTten
		'
		Me.txtDescrTten.AccessibleDescription = "Descrição da Tensão"
		Me.txtDescrTten.BackColor = System.Drawing.SystemColors.Control
		Me.txtDescrTten.Enabled = False
		Me.txtDescrTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescrTten.Location = New System.Drawing.Point(700, 333)
		Me.txtDescrTten.MaxLength = 255
		Me.txtDescrTten.Name = "txtDescrTten"
		Me.txtDescrTten.Size = New System.Drawing.Size(262, 23)
		Me.txtDescrTten.TabIndex = 418
		'
		'lblTenTten
		'
		Me.lblTenTten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblTenTten.AutoSize = True
		Me.lblTenTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTenTten.Location = New System.Drawing.Point(365, 337)
		Me.lblTenTten.Name = "lblTenTten"
		Me.lblTenTten.Size = New System.Drawing.Size(66, 15)
		Me.lblTenTten.TabIndex = 420
		Me.lblTenTten.Text = "Tensão (V):"
		Me.lblTenTten.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtTenTten
		'
		Me.txtTenTten.AccessibleDescription = "Tensão (V)"
		Me.txtTenTten.BackColor = System.Drawing.SystemColors.Control
		Me.txtTenTten.Enabled = False
		Me.txtTenTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTenTten.Location = New System.Drawing.Point(437, 333)
		Me.txtTenTten.MaxLength = 11
		Me.txtTenTten.Name = "txtTenTten"
		Me.txtTenTten.Size = New System.Drawing.Size(133, 23)
		Me.txtTenTten.TabIndex = 417
		'
		'btLocalizaTensao
		'
		Me.btLocalizaTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaTensao.Image = My.Resources.Resources.search1
		Me.btLocalizaTensao.Location = New System.Drawing.Point(248, 333)
		Me.btLocalizaTensao.Name = "btLocalizaTensao"
		Me.btLocalizaTensao.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaTensao.TabIndex = 38
		Me.btLocalizaTensao.UseVisualStyleBackColor = True
		'
		'txtCodIdTten
		'
		Me.txtCodIdTten.AccessibleDescription = "Código Tensão de Fornec."
		Me.txtCodIdTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdTten.Location = New System.Drawing.Point(176, 333)
		Me.txtCodIdTten.MaxLength = 3
		Me.txtCodIdTten.Name = "txtCodIdTten"
		Me.txtCodIdTten.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdTten.TabIndex = 37
		'
		'lblCodIdTten
		'
		Me.lblCodIdTten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodIdTten.AutoSize = True
		Me.lblCodIdTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodIdTten.Location = New System.Drawing.Point(24, 336)
		Me.lblCodIdTten.Name = "lblCodIdTten"
		Me.lblCodIdTten.Size = New System.Drawing.Size(148, 15)
		Me.lblCodIdTten.TabIndex = 419
		Me.lblCodIdTten.Text = "Código Tensão de Fornec.:"
		Me.lblCodIdTten.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtIdTgruten
		'
		Me.txtIdTgruten.Enabled = False
		Me.txtIdTgruten.Location = New System.Drawing.Point(1006, 304)
		Me.txtIdTgruten.Name = "txtIdTgruten"
		Me.txtIdTgruten.ReadOnly = True
		Me.txtIdTgruten.Size = New System.Drawing.Size(50, 23)
		Me.txtIdTgruten.TabIndex = 410
		Me.txtIdTgruten.TabStop = False
		Me.txtIdTgruten.Visible = False
		'
		'txtIdTfascon
		'
		Me.txtIdTfascon.Enabled = False
		Me.txtIdTfascon.Location = New System.Drawing.Point(1006, 275)
		Me.txtIdTfascon.Name = "txtIdTfascon"
		Me.txtIdTfascon.ReadOnly = True
		Me.txtIdTfascon.Size = New System.Drawing.Size(50, 23)
		Me.txtIdTfascon.TabIndex = 409
		Me.txtIdTfascon.TabStop = False
		Me.txtIdTfascon.Visible = False
		'
		'btLimparGrupoTensao
		'
		Me.btLimparGrupoTensao.Image = CType(resources.GetObject("btLimparGrupoTensao.Image"), System.Drawing.Image)
		Me.btLimparGrupoTensao.Location = New System.Drawing.Point(272, 304)
		Me.btLimparGrupoTensao.Name = "btLimparGrupoTensao"
		Me.btLimparGrupoTensao.Size = New System.Drawing.Size(23, 23)
		Me.btLimparGrupoTensao.TabIndex = 36
		Me.btLimparGrupoTensao.UseVisualStyleBackColor = True
		'
		'lblDescrTgruten
		'
		Me.lblDescrTgruten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDescrTgruten.AutoSize = True
		Me.lblDescrTgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescrTgruten.Location = New System.Drawing.Point(331, 308)
		Me.lblDescrTgruten.Name = "lblDescrTgruten"
		Me.lblDescrTgruten.Size = New System.Drawing.Size(100, 15)
		Me.lblDescrTgruten.TabIndex = 408
		Me.lblDescrTgruten.Text = "Grupo de Tensão:"
		Me.lblDescrTgruten.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCodIdTgruten
		'
		Me.lblCodIdTgruten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodIdTgruten.AutoSize = True
		Me.lblCodIdTgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodIdTgruten.Location = New System.Drawing.Point(30, 308)
		Me.lblCodIdTgruten.Name = "lblCodIdTgruten"
		Me.lblCodIdTgruten.Size = New System.Drawing.Size(142, 15)
		Me.lblCodIdTgruten.TabIndex = 407
		Me.lblCodIdTgruten.Text = "Código Grupo de Tensão:"
		Me.lblCodIdTgruten.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtDescrTgruten
		'
		Me.txtDescrTgruten.AccessibleDescription = "Grupo de Tensão"
		Me.txtDescrTgruten.BackColor = System.Drawing.SystemColors.Control
		Me.txtDescrTgruten.Enabled = False
		Me.txtDescrTgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescrTgruten.Location = New System.Drawing.Point(437, 304)
		Me.txtDescrTgruten.MaxLength = 255
		Me.txtDescrTgruten.Name = "txtDescrTgruten"
		Me.txtDescrTgruten.Size = New System.Drawing.Size(524, 23)
		Me.txtDescrTgruten.TabIndex = 406
		'
		'btLocalizaGrupoTensao
		'
		Me.btLocalizaGrupoTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaGrupoTensao.Image = My.Resources.Resources.search1
		Me.btLocalizaGrupoTensao.Location = New System.Drawing.Point(248, 304)
		Me.btLocalizaGrupoTensao.Name = "btLocalizaGrupoTensao"
		Me.btLocalizaGrupoTensao.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaGrupoTensao.TabIndex = 35
		Me.btLocalizaGrupoTensao.UseVisualStyleBackColor = True
		'
		'txtCodIdTgruten
		'
		Me.txtCodIdTgruten.AccessibleDescription = "Código Grupo de Tensão"
		Me.txtCodIdTgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdTgruten.Location = New System.Drawing.Point(176, 304)
		Me.txtCodIdTgruten.MaxLength = 2
		Me.txtCodIdTgruten.Name = "txtCodIdTgruten"
		Me.txtCodIdTgruten.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdTgruten.TabIndex = 34
		'
		'btLimparFasesConexao
		'
		Me.btLimparFasesConexao.Image = CType(resources.GetObject("btLimparFasesConexao.Image"), System.Drawing.Image)
		Me.btLimparFasesConexao.Location = New System.Drawing.Point(272, 275)
		Me.btLimparFasesConexao.Name = "btLimparFasesConexao"
		Me.btLimparFasesConexao.Size = New System.Drawing.Size(23, 23)
		Me.btLimparFasesConexao.TabIndex = 33
		Me.btLimparFasesConexao.UseVisualStyleBackColor = True
		'
		'lblFasesTfascon
		'
		Me.lblFasesTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblFasesTfascon.AutoSize = True
		Me.lblFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFasesTfascon.Location = New System.Drawing.Point(669, 279)
		Me.lblFasesTfascon.Name = "lblFasesTfascon"
		Me.lblFasesTfascon.Size = New System.Drawing.Size(103, 15)
		Me.lblFasesTfascon.TabIndex = 405
		Me.lblFasesTfascon.Text = "Quantidade Fases:"
		Me.lblFasesTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtFasesTfascon
		'
		Me.txtFasesTfascon.AccessibleDescription = "Quantidade Fases"
		Me.txtFasesTfascon.BackColor = System.Drawing.SystemColors.Control
		Me.txtFasesTfascon.Enabled = False
		Me.txtFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFasesTfascon.Location = New System.Drawing.Point(779, 275)
		Me.txtFasesTfascon.MaxLength = 11
		Me.txtFasesTfascon.Name = "txtFasesTfascon"
		Me.txtFasesTfascon.Size = New System.Drawing.Size(183, 23)
		Me.txtFasesTfascon.TabIndex = 404
		'
		'lblQuantFiosTfascon
		'
		Me.lblQuantFiosTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblQuantFiosTfascon.AutoSize = True
		Me.lblQuantFiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblQuantFiosTfascon.Location = New System.Drawing.Point(335, 279)
		Me.lblQuantFiosTfascon.Name = "lblQuantFiosTfascon"
		Me.lblQuantFiosTfascon.Size = New System.Drawing.Size(96, 15)
		Me.lblQuantFiosTfascon.TabIndex = 403
		Me.lblQuantFiosTfascon.Text = "Quantidade Fios:"
		Me.lblQuantFiosTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCodIdTfascon
		'
		Me.lblCodIdTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodIdTfascon.AutoSize = True
		Me.lblCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodIdTfascon.Location = New System.Drawing.Point(27, 279)
		Me.lblCodIdTfascon.Name = "lblCodIdTfascon"
		Me.lblCodIdTfascon.Size = New System.Drawing.Size(145, 15)
		Me.lblCodIdTfascon.TabIndex = 402
		Me.lblCodIdTfascon.Text = "Código Fases de Conexão:"
		Me.lblCodIdTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtQuantFiosTfascon
		'
		Me.txtQuantFiosTfascon.AccessibleDescription = "Quantidade Fios"
		Me.txtQuantFiosTfascon.BackColor = System.Drawing.SystemColors.Control
		Me.txtQuantFiosTfascon.Enabled = False
		Me.txtQuantFiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtQuantFiosTfascon.Location = New System.Drawing.Point(437, 275)
		Me.txtQuantFiosTfascon.MaxLength = 11
		Me.txtQuantFiosTfascon.Name = "txtQuantFiosTfascon"
		Me.txtQuantFiosTfascon.Size = New System.Drawing.Size(212, 23)
		Me.txtQuantFiosTfascon.TabIndex = 401
		'
		'btLocalizaFasesConexao
		'
		Me.btLocalizaFasesConexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaFasesConexao.Image = My.Resources.Resources.search1
		Me.btLocalizaFasesConexao.Location = New System.Drawing.Point(248, 275)
		Me.btLocalizaFasesConexao.Name = "btLocalizaFasesConexao"
		Me.btLocalizaFasesConexao.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaFasesConexao.TabIndex = 32
		Me.btLocalizaFasesConexao.UseVisualStyleBackColor = True
		'
		'txtCodIdTfascon
		'
		Me.txtCodIdTfascon.AccessibleDescription = "Código Fases de Conexão"
		Me.txtCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdTfascon.Location = New System.Drawing.Point(176, 275)
		Me.txtCodIdTfascon.MaxLength = 4
		Me.txtCodIdTfascon.Name = "txtCodIdTfascon"
		Me.txtCodIdTfascon.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdTfascon.TabIndex = 31
		'
		'txtIdCnae
		'
		Me.txtIdCnae.Enabled = False
		Me.txtIdCnae.Location = New System.Drawing.Point(1006, 246)
		Me.txtIdCnae.Name = "txtIdCnae"
		Me.txtIdCnae.ReadOnly = True
		Me.txtIdCnae.Size = New System.Drawing.Size(50, 23)
		Me.txtIdCnae.TabIndex = 394
		Me.txtIdCnae.TabStop = False
		Me.txtIdCnae.Visible = False
		'
		'txtIdTclasubcla
		'
		Me.txtIdTclasubcla.Enabled = False
		Me.txtIdTclasubcla.Location = New System.Drawing.Point(1006, 217)
		Me.txtIdTclasubcla.Name = "txtIdTclasubcla"
		Me.txtIdTclasubcla.ReadOnly = True
		Me.txtIdTclasubcla.Size = New System.Drawing.Size(50, 23)
		Me.txtIdTclasubcla.TabIndex = 393
		Me.txtIdTclasubcla.TabStop = False
		Me.txtIdTclasubcla.Visible = False
		'
		'Panel3
		'
		Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel3.BackColor = System.Drawing.Color.Silver
		Me.Panel3.Location = New System.Drawing.Point(16, 210)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(945, 1)
		Me.Panel3.TabIndex = 392
		'
		'txtTip_cc
		'
		Me.txtTip_cc.AccessibleDescription = "Código Tipologia Carga Assoc."
		Me.txtTip_cc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTip_cc.Location = New System.Drawing.Point(891, 246)
		Me.txtTip_cc.MaxLength = 20
		Me.txtTip_cc.Name = "txtTip_cc"
		Me.txtTip_cc.Size = New System.Drawing.Size(70, 23)
		Me.txtTip_cc.TabIndex = 30
		'
		'lblTip_cc
		'
		Me.lblTip_cc.AutoSize = True
		Me.lblTip_cc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTip_cc.Location = New System.Drawing.Point(712, 250)
		Me.lblTip_cc.Name = "lblTip_cc"
		Me.lblTip_cc.Size = New System.Drawing.Size(173, 15)
		Me.lblTip_cc.TabIndex = 391
		Me.lblTip_cc.Text = "Código Tipologia Carga Assoc.:"
		'
		'btLimparAtividadeEconomica
		'
		Me.btLimparAtividadeEconomica.Image = CType(resources.GetObject("btLimparAtividadeEconomica.Image"), System.Drawing.Image)
		Me.btLimparAtividadeEconomica.Location = New System.Drawing.Point(272, 246)
		Me.btLimparAtividadeEconomica.Name = "btLimparAtividadeEconomica"
		Me.btLimparAtividadeEconomica.Size = New System.Drawing.Size(23, 23)
		Me.btLimparAtividadeEconomica.TabIndex = 29
		Me.btLimparAtividadeEconomica.UseVisualStyleBackColor = True
		'
		'lblDescricaoCnae
		'
		Me.lblDescricaoCnae.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDescricaoCnae.AutoSize = True
		Me.lblDescricaoCnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescricaoCnae.Location = New System.Drawing.Point(309, 250)
		Me.lblDescricaoCnae.Name = "lblDescricaoCnae"
		Me.lblDescricaoCnae.Size = New System.Drawing.Size(122, 15)
		Me.lblDescricaoCnae.TabIndex = 390
		Me.lblDescricaoCnae.Text = "Atividade Econômica:"
		Me.lblDescricaoCnae.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCodigoCnae
		'
		Me.lblCodigoCnae.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodigoCnae.AutoSize = True
		Me.lblCodigoCnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodigoCnae.Location = New System.Drawing.Point(34, 250)
		Me.lblCodigoCnae.Name = "lblCodigoCnae"
		Me.lblCodigoCnae.Size = New System.Drawing.Size(138, 15)
		Me.lblCodigoCnae.TabIndex = 389
		Me.lblCodigoCnae.Text = "Código Ativ. Econômica:"
		Me.lblCodigoCnae.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtDescricaoCnae
		'
		Me.txtDescricaoCnae.AccessibleDescription = "Descrição Classe e Subclasse"
		Me.txtDescricaoCnae.BackColor = System.Drawing.SystemColors.Control
		Me.txtDescricaoCnae.Enabled = False
		Me.txtDescricaoCnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescricaoCnae.Location = New System.Drawing.Point(437, 246)
		Me.txtDescricaoCnae.MaxLength = 255
		Me.txtDescricaoCnae.Name = "txtDescricaoCnae"
		Me.txtDescricaoCnae.Size = New System.Drawing.Size(265, 23)
		Me.txtDescricaoCnae.TabIndex = 388
		'
		'btLocalizaAtividadeEconomica
		'
		Me.btLocalizaAtividadeEconomica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaAtividadeEconomica.Image = My.Resources.Resources.search1
		Me.btLocalizaAtividadeEconomica.Location = New System.Drawing.Point(248, 246)
		Me.btLocalizaAtividadeEconomica.Name = "btLocalizaAtividadeEconomica"
		Me.btLocalizaAtividadeEconomica.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaAtividadeEconomica.TabIndex = 28
		Me.btLocalizaAtividadeEconomica.UseVisualStyleBackColor = True
		'
		'txtCodigoCnae
		'
		Me.txtCodigoCnae.AccessibleDescription = "Código Ativ. Econômica"
		Me.txtCodigoCnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodigoCnae.Location = New System.Drawing.Point(176, 246)
		Me.txtCodigoCnae.MaxLength = 8
		Me.txtCodigoCnae.Name = "txtCodigoCnae"
		Me.txtCodigoCnae.Size = New System.Drawing.Size(70, 23)
		Me.txtCodigoCnae.TabIndex = 27
		'
		'btLimparClasse_Subclasse
		'
		Me.btLimparClasse_Subclasse.Image = CType(resources.GetObject("btLimparClasse_Subclasse.Image"), System.Drawing.Image)
		Me.btLimparClasse_Subclasse.Location = New System.Drawing.Point(272, 217)
		Me.btLimparClasse_Subclasse.Name = "btLimparClasse_Subclasse"
		Me.btLimparClasse_Subclasse.Size = New System.Drawing.Size(23, 23)
		Me.btLimparClasse_Subclasse.TabIndex = 26
		Me.btLimparClasse_Subclasse.UseVisualStyleBackColor = True
		'
		'lblDescrTclasubcla
		'
		Me.lblDescrTclasubcla.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDescrTclasubcla.AutoSize = True
		Me.lblDescrTclasubcla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDescrTclasubcla.Location = New System.Drawing.Point(307, 221)
		Me.lblDescrTclasubcla.Name = "lblDescrTclasubcla"
		Me.lblDescrTclasubcla.Size = New System.Drawing.Size(124, 15)
		Me.lblDescrTclasubcla.TabIndex = 387
		Me.lblDescrTclasubcla.Text = "Descrição Clas. e Sub.:"
		Me.lblDescrTclasubcla.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCodIdTclasubcla
		'
		Me.lblCodIdTclasubcla.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodIdTclasubcla.AutoSize = True
		Me.lblCodIdTclasubcla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodIdTclasubcla.Location = New System.Drawing.Point(24, 221)
		Me.lblCodIdTclasubcla.Name = "lblCodIdTclasubcla"
		Me.lblCodIdTclasubcla.Size = New System.Drawing.Size(148, 15)
		Me.lblCodIdTclasubcla.TabIndex = 386
		Me.lblCodIdTclasubcla.Text = "Código Classe e Subclasse:"
		Me.lblCodIdTclasubcla.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtDescrTclasubcla
		'
		Me.txtDescrTclasubcla.AccessibleDescription = "Descrição Classe e Subclasse"
		Me.txtDescrTclasubcla.BackColor = System.Drawing.SystemColors.Control
		Me.txtDescrTclasubcla.Enabled = False
		Me.txtDescrTclasubcla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDescrTclasubcla.Location = New System.Drawing.Point(437, 217)
		Me.txtDescrTclasubcla.MaxLength = 255
		Me.txtDescrTclasubcla.Name = "txtDescrTclasubcla"
		Me.txtDescrTclasubcla.Size = New System.Drawing.Size(525, 23)
		Me.txtDescrTclasubcla.TabIndex = 385
		'
		'btLocalizaClasse_Subclasse
		'
		Me.btLocalizaClasse_Subclasse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaClasse_Subclasse.Image = My.Resources.Resources.search1
		Me.btLocalizaClasse_Subclasse.Location = New System.Drawing.Point(248, 217)
		Me.btLocalizaClasse_Subclasse.Name = "btLocalizaClasse_Subclasse"
		Me.btLocalizaClasse_Subclasse.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaClasse_Subclasse.TabIndex = 25
		Me.btLocalizaClasse_Subclasse.UseVisualStyleBackColor = True
		'
		'txtCodIdTclasubcla
		'
		Me.txtCodIdTclasubcla.AccessibleDescription = "Código Classe e Subclasse"
		Me.txtCodIdTclasubcla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdTclasubcla.Location = New System.Drawing.Point(176, 217)
		Me.txtCodIdTclasubcla.MaxLength = 4
		Me.txtCodIdTclasubcla.Name = "txtCodIdTclasubcla"
		Me.txtCodIdTclasubcla.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdTclasubcla.TabIndex = 24
		'
		'txtIdConj
		'
		Me.txtIdConj.Enabled = False
		Me.txtIdConj.Location = New System.Drawing.Point(1006, 117)
		Me.txtIdConj.Name = "txtIdConj"
		Me.txtIdConj.ReadOnly = True
		Me.txtIdConj.Size = New System.Drawing.Size(50, 23)
		Me.txtIdConj.TabIndex = 362
		Me.txtIdConj.TabStop = False
		Me.txtIdConj.Visible = False
		'
		'Panel2
		'
		Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel2.BackColor = System.Drawing.Color.Silver
		Me.Panel2.Location = New System.Drawing.Point(16, 145)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(945, 1)
		Me.Panel2.TabIndex = 357
		'
		'txtCep
		'
		Me.txtCep.AccessibleDescription = "CEP"
		Me.txtCep.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCep.Location = New System.Drawing.Point(892, 181)
		Me.txtCep.MaxLength = 8
		Me.txtCep.Name = "txtCep"
		Me.txtCep.Size = New System.Drawing.Size(70, 23)
		Me.txtCep.TabIndex = 23
		'
		'lblCep
		'
		Me.lblCep.AutoSize = True
		Me.lblCep.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCep.Location = New System.Drawing.Point(855, 185)
		Me.lblCep.Name = "lblCep"
		Me.lblCep.Size = New System.Drawing.Size(31, 15)
		Me.lblCep.TabIndex = 359
		Me.lblCep.Text = "CEP:"
		'
		'txtBrr
		'
		Me.txtBrr.AccessibleDescription = "Bairro Unid. Consum."
		Me.txtBrr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBrr.Location = New System.Drawing.Point(176, 181)
		Me.txtBrr.MaxLength = 255
		Me.txtBrr.Name = "txtBrr"
		Me.txtBrr.Size = New System.Drawing.Size(487, 23)
		Me.txtBrr.TabIndex = 21
		'
		'lblBrr
		'
		Me.lblBrr.AutoSize = True
		Me.lblBrr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBrr.Location = New System.Drawing.Point(49, 185)
		Me.lblBrr.Name = "lblBrr"
		Me.lblBrr.Size = New System.Drawing.Size(123, 15)
		Me.lblBrr.TabIndex = 360
		Me.lblBrr.Text = "Bairro Unid. Consum.:"
		'
		'txtLgrd
		'
		Me.txtLgrd.AccessibleDescription = "Logradouro Unid. Consum."
		Me.txtLgrd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLgrd.Location = New System.Drawing.Point(176, 152)
		Me.txtLgrd.MaxLength = 255
		Me.txtLgrd.Name = "txtLgrd"
		Me.txtLgrd.Size = New System.Drawing.Size(786, 23)
		Me.txtLgrd.TabIndex = 20
		'
		'txtMun
		'
		Me.txtMun.AccessibleDescription = "Municipal Digital"
		Me.txtMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMun.Location = New System.Drawing.Point(775, 181)
		Me.txtMun.MaxLength = 11
		Me.txtMun.Name = "txtMun"
		Me.txtMun.Size = New System.Drawing.Size(70, 23)
		Me.txtMun.TabIndex = 22
		Me.txtMun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblMun
		'
		Me.lblMun.AutoSize = True
		Me.lblMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMun.Location = New System.Drawing.Point(669, 185)
		Me.lblMun.Name = "lblMun"
		Me.lblMun.Size = New System.Drawing.Size(100, 15)
		Me.lblMun.TabIndex = 361
		Me.lblMun.Text = "Municipal Digital:"
		'
		'lblLgrd
		'
		Me.lblLgrd.AutoSize = True
		Me.lblLgrd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLgrd.Location = New System.Drawing.Point(18, 156)
		Me.lblLgrd.Name = "lblLgrd"
		Me.lblLgrd.Size = New System.Drawing.Size(154, 15)
		Me.lblLgrd.TabIndex = 358
		Me.lblLgrd.Text = "Logradouro Unid. Consum.:"
		'
		'btLimparConjunto
		'
		Me.btLimparConjunto.Image = CType(resources.GetObject("btLimparConjunto.Image"), System.Drawing.Image)
		Me.btLimparConjunto.Location = New System.Drawing.Point(272, 116)
		Me.btLimparConjunto.Name = "btLimparConjunto"
		Me.btLimparConjunto.Size = New System.Drawing.Size(23, 23)
		Me.btLimparConjunto.TabIndex = 19
		Me.btLimparConjunto.UseVisualStyleBackColor = True
		'
		'chkSistInteConj
		'
		Me.chkSistInteConj.AutoSize = True
		Me.chkSistInteConj.Enabled = False
		Me.chkSistInteConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSistInteConj.Location = New System.Drawing.Point(618, 118)
		Me.chkSistInteConj.Name = "chkSistInteConj"
		Me.chkSistInteConj.Size = New System.Drawing.Size(192, 19)
		Me.chkSistInteConj.TabIndex = 355
		Me.chkSistInteConj.Text = "Pertence ao Sistema Interligado"
		'
		'chkSistSsubtConj
		'
		Me.chkSistSsubtConj.AutoSize = True
		Me.chkSistSsubtConj.Enabled = False
		Me.chkSistSsubtConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSistSsubtConj.Location = New System.Drawing.Point(814, 118)
		Me.chkSistSsubtConj.Name = "chkSistSsubtConj"
		Me.chkSistSsubtConj.Size = New System.Drawing.Size(143, 19)
		Me.chkSistSsubtConj.TabIndex = 356
		Me.chkSistSsubtConj.Text = "Conjunto Subterrâneo"
		'
		'lblNomConj
		'
		Me.lblNomConj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblNomConj.AutoSize = True
		Me.lblNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNomConj.Location = New System.Drawing.Point(318, 120)
		Me.lblNomConj.Name = "lblNomConj"
		Me.lblNomConj.Size = New System.Drawing.Size(113, 15)
		Me.lblNomConj.TabIndex = 354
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
		Me.lblCodIdConj.Location = New System.Drawing.Point(53, 120)
		Me.lblCodIdConj.Name = "lblCodIdConj"
		Me.lblCodIdConj.Size = New System.Drawing.Size(119, 15)
		Me.lblCodIdConj.TabIndex = 353
		Me.lblCodIdConj.Text = "Código do Conjunto:"
		Me.lblCodIdConj.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtNomConj
		'
		Me.txtNomConj.AccessibleDescription = "Nome do Conjunto"
		Me.txtNomConj.BackColor = System.Drawing.SystemColors.Control
		Me.txtNomConj.Enabled = False
		Me.txtNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNomConj.Location = New System.Drawing.Point(437, 116)
		Me.txtNomConj.MaxLength = 255
		Me.txtNomConj.Name = "txtNomConj"
		Me.txtNomConj.Size = New System.Drawing.Size(175, 23)
		Me.txtNomConj.TabIndex = 352
		'
		'btLocalizaConjunto
		'
		Me.btLocalizaConjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaConjunto.Image = My.Resources.Resources.search1
		Me.btLocalizaConjunto.Location = New System.Drawing.Point(248, 116)
		Me.btLocalizaConjunto.Name = "btLocalizaConjunto"
		Me.btLocalizaConjunto.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaConjunto.TabIndex = 18
		Me.btLocalizaConjunto.UseVisualStyleBackColor = True
		'
		'txtCodIdConj
		'
		Me.txtCodIdConj.AccessibleDescription = "Código do Conjunto"
		Me.txtCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdConj.Location = New System.Drawing.Point(176, 116)
		Me.txtCodIdConj.MaxLength = 2
		Me.txtCodIdConj.Name = "txtCodIdConj"
		Me.txtCodIdConj.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdConj.TabIndex = 17
		'
		'txtIdUntrs
		'
		Me.txtIdUntrs.Enabled = False
		Me.txtIdUntrs.Location = New System.Drawing.Point(1006, 88)
		Me.txtIdUntrs.Name = "txtIdUntrs"
		Me.txtIdUntrs.ReadOnly = True
		Me.txtIdUntrs.Size = New System.Drawing.Size(50, 23)
		Me.txtIdUntrs.TabIndex = 342
		Me.txtIdUntrs.TabStop = False
		Me.txtIdUntrs.Visible = False
		'
		'txtIdSub
		'
		Me.txtIdSub.Enabled = False
		Me.txtIdSub.Location = New System.Drawing.Point(1062, 87)
		Me.txtIdSub.Name = "txtIdSub"
		Me.txtIdSub.ReadOnly = True
		Me.txtIdSub.Size = New System.Drawing.Size(50, 23)
		Me.txtIdSub.TabIndex = 341
		Me.txtIdSub.TabStop = False
		Me.txtIdSub.Visible = False
		'
		'txtIdPonnot
		'
		Me.txtIdPonnot.Enabled = False
		Me.txtIdPonnot.Location = New System.Drawing.Point(1006, 59)
		Me.txtIdPonnot.Name = "txtIdPonnot"
		Me.txtIdPonnot.ReadOnly = True
		Me.txtIdPonnot.Size = New System.Drawing.Size(50, 23)
		Me.txtIdPonnot.TabIndex = 340
		Me.txtIdPonnot.TabStop = False
		Me.txtIdPonnot.Visible = False
		'
		'txtidCtmt
		'
		Me.txtidCtmt.Enabled = False
		Me.txtidCtmt.Location = New System.Drawing.Point(1062, 58)
		Me.txtidCtmt.Name = "txtidCtmt"
		Me.txtidCtmt.ReadOnly = True
		Me.txtidCtmt.Size = New System.Drawing.Size(50, 23)
		Me.txtidCtmt.TabIndex = 329
		Me.txtidCtmt.TabStop = False
		Me.txtidCtmt.Visible = False
		'
		'btLimparSubestacao
		'
		Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
		Me.btLimparSubestacao.Location = New System.Drawing.Point(534, 87)
		Me.btLimparSubestacao.Name = "btLimparSubestacao"
		Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
		Me.btLimparSubestacao.TabIndex = 16
		Me.btLimparSubestacao.UseVisualStyleBackColor = True
		'
		'lblNomSub
		'
		Me.lblNomSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblNomSub.AutoSize = True
		Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNomSub.Location = New System.Drawing.Point(569, 91)
		Me.lblNomSub.Name = "lblNomSub"
		Me.lblNomSub.Size = New System.Drawing.Size(122, 15)
		Me.lblNomSub.TabIndex = 339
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
		Me.lblCodIdSub.Location = New System.Drawing.Point(319, 91)
		Me.lblCodIdSub.Name = "lblCodIdSub"
		Me.lblCodIdSub.Size = New System.Drawing.Size(112, 15)
		Me.lblCodIdSub.TabIndex = 338
		Me.lblCodIdSub.Text = "Código Subestação:"
		Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtNomSub
		'
		Me.txtNomSub.AccessibleDescription = "Nome Subestação"
		Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
		Me.txtNomSub.Enabled = False
		Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNomSub.Location = New System.Drawing.Point(697, 87)
		Me.txtNomSub.MaxLength = 255
		Me.txtNomSub.Name = "txtNomSub"
		Me.txtNomSub.Size = New System.Drawing.Size(265, 23)
		Me.txtNomSub.TabIndex = 337
		'
		'btLocalizaSubestacao
		'
		Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
		Me.btLocalizaSubestacao.Location = New System.Drawing.Point(510, 87)
		Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
		Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaSubestacao.TabIndex = 15
		Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
		'
		'txtCodIdSub
		'
		Me.txtCodIdSub.AccessibleDescription = "Código Subestação"
		Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdSub.Location = New System.Drawing.Point(437, 87)
		Me.txtCodIdSub.MaxLength = 20
		Me.txtCodIdSub.Name = "txtCodIdSub"
		Me.txtCodIdSub.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdSub.TabIndex = 14
		'
		'btLimparMediaTensao
		'
		Me.btLimparMediaTensao.Image = CType(resources.GetObject("btLimparMediaTensao.Image"), System.Drawing.Image)
		Me.btLimparMediaTensao.Location = New System.Drawing.Point(534, 58)
		Me.btLimparMediaTensao.Name = "btLimparMediaTensao"
		Me.btLimparMediaTensao.Size = New System.Drawing.Size(23, 23)
		Me.btLimparMediaTensao.TabIndex = 10
		Me.btLimparMediaTensao.UseVisualStyleBackColor = True
		'
		'lblNomCtmt
		'
		Me.lblNomCtmt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblNomCtmt.AutoSize = True
		Me.lblNomCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNomCtmt.Location = New System.Drawing.Point(571, 62)
		Me.lblNomCtmt.Name = "lblNomCtmt"
		Me.lblNomCtmt.Size = New System.Drawing.Size(120, 15)
		Me.lblNomCtmt.TabIndex = 336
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
		Me.lblCodIdCtmt.Location = New System.Drawing.Point(302, 62)
		Me.lblCodIdCtmt.Name = "lblCodIdCtmt"
		Me.lblCodIdCtmt.Size = New System.Drawing.Size(129, 15)
		Me.lblCodIdCtmt.TabIndex = 335
		Me.lblCodIdCtmt.Text = "Circuito Média Tensão:"
		Me.lblCodIdCtmt.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtNomCtmt
		'
		Me.txtNomCtmt.AccessibleDescription = "Nome Média Tensão"
		Me.txtNomCtmt.BackColor = System.Drawing.SystemColors.Control
		Me.txtNomCtmt.Enabled = False
		Me.txtNomCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNomCtmt.Location = New System.Drawing.Point(697, 58)
		Me.txtNomCtmt.MaxLength = 255
		Me.txtNomCtmt.Name = "txtNomCtmt"
		Me.txtNomCtmt.Size = New System.Drawing.Size(265, 23)
		Me.txtNomCtmt.TabIndex = 334
		'
		'btLocalizaMediaTensao
		'
		Me.btLocalizaMediaTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaMediaTensao.Image = My.Resources.Resources.search1
		Me.btLocalizaMediaTensao.Location = New System.Drawing.Point(510, 58)
		Me.btLocalizaMediaTensao.Name = "btLocalizaMediaTensao"
		Me.btLocalizaMediaTensao.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaMediaTensao.TabIndex = 9
		Me.btLocalizaMediaTensao.UseVisualStyleBackColor = True
		'
		'txtCodIdCtmt
		'
		Me.txtCodIdCtmt.AccessibleDescription = "Código Circ. Média Tensão"
		Me.txtCodIdCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdCtmt.Location = New System.Drawing.Point(437, 58)
		Me.txtCodIdCtmt.MaxLength = 20
		Me.txtCodIdCtmt.Name = "txtCodIdCtmt"
		Me.txtCodIdCtmt.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdCtmt.TabIndex = 8
		'
		'btLimparTransformadoraSubestacao
		'
		Me.btLimparTransformadoraSubestacao.Image = CType(resources.GetObject("btLimparTransformadoraSubestacao.Image"), System.Drawing.Image)
		Me.btLimparTransformadoraSubestacao.Location = New System.Drawing.Point(272, 87)
		Me.btLimparTransformadoraSubestacao.Name = "btLimparTransformadoraSubestacao"
		Me.btLimparTransformadoraSubestacao.Size = New System.Drawing.Size(23, 23)
		Me.btLimparTransformadoraSubestacao.TabIndex = 13
		Me.btLimparTransformadoraSubestacao.UseVisualStyleBackColor = True
		'
		'lblCodIdUntrs
		'
		Me.lblCodIdUntrs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodIdUntrs.AutoSize = True
		Me.lblCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodIdUntrs.Location = New System.Drawing.Point(21, 91)
		Me.lblCodIdUntrs.Name = "lblCodIdUntrs"
		Me.lblCodIdUntrs.Size = New System.Drawing.Size(151, 15)
		Me.lblCodIdUntrs.TabIndex = 327
		Me.lblCodIdUntrs.Text = "Código Transf. Subestação:"
		Me.lblCodIdUntrs.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'btLocalizaTransformadoraSubestacao
		'
		Me.btLocalizaTransformadoraSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaTransformadoraSubestacao.Image = My.Resources.Resources.search1
		Me.btLocalizaTransformadoraSubestacao.Location = New System.Drawing.Point(248, 87)
		Me.btLocalizaTransformadoraSubestacao.Name = "btLocalizaTransformadoraSubestacao"
		Me.btLocalizaTransformadoraSubestacao.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaTransformadoraSubestacao.TabIndex = 12
		Me.btLocalizaTransformadoraSubestacao.UseVisualStyleBackColor = True
		'
		'txtCodIdUntrs
		'
		Me.txtCodIdUntrs.AccessibleDescription = "Transfor. Subestação"
		Me.txtCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodIdUntrs.Location = New System.Drawing.Point(175, 87)
		Me.txtCodIdUntrs.MaxLength = 20
		Me.txtCodIdUntrs.Name = "txtCodIdUntrs"
		Me.txtCodIdUntrs.Size = New System.Drawing.Size(70, 23)
		Me.txtCodIdUntrs.TabIndex = 11
		'
		'btLimparPontoNotavel
		'
		Me.btLimparPontoNotavel.Image = CType(resources.GetObject("btLimparPontoNotavel.Image"), System.Drawing.Image)
		Me.btLimparPontoNotavel.Location = New System.Drawing.Point(272, 58)
		Me.btLimparPontoNotavel.Name = "btLimparPontoNotavel"
		Me.btLimparPontoNotavel.Size = New System.Drawing.Size(23, 23)
		Me.btLimparPontoNotavel.TabIndex = 7
		Me.btLimparPontoNotavel.UseVisualStyleBackColor = True
		'
		'lblCodidPonnot
		'
		Me.lblCodidPonnot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCodidPonnot.AutoSize = True
		Me.lblCodidPonnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCodidPonnot.Location = New System.Drawing.Point(44, 62)
		Me.lblCodidPonnot.Name = "lblCodidPonnot"
		Me.lblCodidPonnot.Size = New System.Drawing.Size(128, 15)
		Me.lblCodidPonnot.TabIndex = 326
		Me.lblCodidPonnot.Text = "Código Ponto Notável:"
		Me.lblCodidPonnot.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'btLocalizaPontoNotavel
		'
		Me.btLocalizaPontoNotavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btLocalizaPontoNotavel.Image = My.Resources.Resources.search1
		Me.btLocalizaPontoNotavel.Location = New System.Drawing.Point(248, 58)
		Me.btLocalizaPontoNotavel.Name = "btLocalizaPontoNotavel"
		Me.btLocalizaPontoNotavel.Size = New System.Drawing.Size(23, 23)
		Me.btLocalizaPontoNotavel.TabIndex = 6
		Me.btLocalizaPontoNotavel.UseVisualStyleBackColor = True
		'
		'txtCodidPonnot
		'
		Me.txtCodidPonnot.AccessibleDescription = "Código Ponto Notável"
		Me.txtCodidPonnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodidPonnot.Location = New System.Drawing.Point(176, 58)
		Me.txtCodidPonnot.MaxLength = 20
		Me.txtCodidPonnot.Name = "txtCodidPonnot"
		Me.txtCodidPonnot.Size = New System.Drawing.Size(70, 23)
		Me.txtCodidPonnot.TabIndex = 5
		'
		'Panel1
		'
		Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel1.BackColor = System.Drawing.Color.Silver
		Me.Panel1.Location = New System.Drawing.Point(16, 51)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(945, 1)
		Me.Panel1.TabIndex = 325
		'
		'txtCeg
		'
		Me.txtCeg.AccessibleDescription = "Código Empr. Geração (CEG)"
		Me.txtCeg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCeg.Location = New System.Drawing.Point(892, 22)
		Me.txtCeg.MaxLength = 20
		Me.txtCeg.Name = "txtCeg"
		Me.txtCeg.Size = New System.Drawing.Size(70, 23)
		Me.txtCeg.TabIndex = 4
		'
		'lblCeg
		'
		Me.lblCeg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCeg.AutoSize = True
		Me.lblCeg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCeg.Location = New System.Drawing.Point(724, 26)
		Me.lblCeg.Name = "lblCeg"
		Me.lblCeg.Size = New System.Drawing.Size(162, 15)
		Me.lblCeg.TabIndex = 324
		Me.lblCeg.Text = "Código Empr. Geração (CEG):"
		Me.lblCeg.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtPac
		'
		Me.txtPac.AccessibleDescription = "Ponto Acopl. Comum Elétrico"
		Me.txtPac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPac.Location = New System.Drawing.Point(645, 22)
		Me.txtPac.MaxLength = 20
		Me.txtPac.Name = "txtPac"
		Me.txtPac.Size = New System.Drawing.Size(70, 23)
		Me.txtPac.TabIndex = 3
		'
		'lblPac
		'
		Me.lblPac.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblPac.AutoSize = True
		Me.lblPac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPac.Location = New System.Drawing.Point(471, 26)
		Me.lblPac.Name = "lblPac"
		Me.lblPac.Size = New System.Drawing.Size(168, 15)
		Me.lblPac.TabIndex = 323
		Me.lblPac.Text = "Ponto Acopl. Comum Elétrico:"
		Me.lblPac.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtDist
		'
		Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
		Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDist.Location = New System.Drawing.Point(393, 22)
		Me.txtDist.MaxLength = 255
		Me.txtDist.Name = "txtDist"
		Me.txtDist.Size = New System.Drawing.Size(70, 23)
		Me.txtDist.TabIndex = 2
		'
		'lblDist
		'
		Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblDist.AutoSize = True
		Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDist.Location = New System.Drawing.Point(254, 26)
		Me.lblDist.Name = "lblDist"
		Me.lblDist.Size = New System.Drawing.Size(133, 15)
		Me.lblDist.TabIndex = 322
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
		Me.lblCod_id.Location = New System.Drawing.Point(53, 26)
		Me.lblCod_id.Name = "lblCod_id"
		Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
		Me.lblCod_id.TabIndex = 321
		Me.lblCod_id.Text = "Código Identificador:"
		Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtCod_id
		'
		Me.txtCod_id.AccessibleDescription = "Código Identificador"
		Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCod_id.Location = New System.Drawing.Point(176, 22)
		Me.txtCod_id.MaxLength = 20
		Me.txtCod_id.Name = "txtCod_id"
		Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
		Me.txtCod_id.TabIndex = 1
		'
		'txtId
		'
		Me.txtId.Location = New System.Drawing.Point(924, 31)
		Me.txtId.Name = "txtId"
		Me.txtId.ReadOnly = True
		Me.txtId.Size = New System.Drawing.Size(50, 23)
		Me.txtId.TabIndex = 328
		Me.txtId.TabStop = False
		'
		'frmCadastroUnidadeConsumidoraMediaTensao
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(1001, 715)
		Me.Controls.Add(Me.txtId)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.ToolStrip1)
		Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.KeyPreview = True
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmCadastroUnidadeConsumidoraMediaTensao"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Cadastro - Unidade Consumidora de Média Tensão"
		Me.ToolStrip1.ResumeLayout(False)
		Me.ToolStrip1.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		Me.TabPage3.ResumeLayout(False)
		Me.TabPage3.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
