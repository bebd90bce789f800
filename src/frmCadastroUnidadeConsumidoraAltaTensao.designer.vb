Partial Class frmCadastroUnidadeConsumidoraAltaTensao
    Inherits System.Windows.Forms.Form

    'NOTA: A procedure a seguir é exigida pelo Windows Form Designer
    'Pode ser modificada usando o Windows Form Designer.  
    'Não a modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroUnidadeConsumidoraAltaTensao))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.chkSemred = New System.Windows.Forms.CheckBox()
        Me.lblFic = New System.Windows.Forms.Label()
        Me.txtFic = New System.Windows.Forms.TextBox()
        Me.lblDic = New System.Windows.Forms.Label()
        Me.txtDic = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtDem_p_01 = New System.Windows.Forms.TextBox()
        Me.txtDem_p_10 = New System.Windows.Forms.TextBox()
        Me.lblDem_p_09 = New System.Windows.Forms.Label()
        Me.txtDem_p_04 = New System.Windows.Forms.TextBox()
        Me.lblDem_p_08 = New System.Windows.Forms.Label()
        Me.txtDem_p_09 = New System.Windows.Forms.TextBox()
        Me.lblDem_p_04 = New System.Windows.Forms.Label()
        Me.lblDem_p_10 = New System.Windows.Forms.Label()
        Me.lblDem_p_05 = New System.Windows.Forms.Label()
        Me.txtDem_p_03 = New System.Windows.Forms.TextBox()
        Me.txtDem_p_08 = New System.Windows.Forms.TextBox()
        Me.lblDem_p_11 = New System.Windows.Forms.Label()
        Me.lblDem_p_03 = New System.Windows.Forms.Label()
        Me.lblDem_p_01 = New System.Windows.Forms.Label()
        Me.txtDem_p_11 = New System.Windows.Forms.TextBox()
        Me.txtDem_p_02 = New System.Windows.Forms.TextBox()
        Me.txtDem_p_05 = New System.Windows.Forms.TextBox()
        Me.lblDem_p_12 = New System.Windows.Forms.Label()
        Me.txtDem_p_07 = New System.Windows.Forms.TextBox()
        Me.lblDem_p_06 = New System.Windows.Forms.Label()
        Me.txtDem_p_12 = New System.Windows.Forms.TextBox()
        Me.lblDem_p_02 = New System.Windows.Forms.Label()
        Me.txtDem_p_06 = New System.Windows.Forms.TextBox()
        Me.lblDem_p_07 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtDem_f_01 = New System.Windows.Forms.TextBox()
        Me.txtDem_f_10 = New System.Windows.Forms.TextBox()
        Me.lblDem_f_09 = New System.Windows.Forms.Label()
        Me.txtDem_f_04 = New System.Windows.Forms.TextBox()
        Me.lblDem_f_08 = New System.Windows.Forms.Label()
        Me.txtDem_f_09 = New System.Windows.Forms.TextBox()
        Me.lblDem_f_04 = New System.Windows.Forms.Label()
        Me.lblDem_f_10 = New System.Windows.Forms.Label()
        Me.lblDem_f_05 = New System.Windows.Forms.Label()
        Me.txtDem_f_03 = New System.Windows.Forms.TextBox()
        Me.txtDem_f_08 = New System.Windows.Forms.TextBox()
        Me.lblDem_f_11 = New System.Windows.Forms.Label()
        Me.lblDem_f_03 = New System.Windows.Forms.Label()
        Me.lblDem_f_01 = New System.Windows.Forms.Label()
        Me.txtDem_f_11 = New System.Windows.Forms.TextBox()
        Me.txtDem_f_02 = New System.Windows.Forms.TextBox()
        Me.txtDem_f_05 = New System.Windows.Forms.TextBox()
        Me.lblDem_f_12 = New System.Windows.Forms.Label()
        Me.txtDem_f_07 = New System.Windows.Forms.TextBox()
        Me.lblDem_f_06 = New System.Windows.Forms.Label()
        Me.txtDem_f_12 = New System.Windows.Forms.TextBox()
        Me.lblDem_f_02 = New System.Windows.Forms.Label()
        Me.txtDem_f_06 = New System.Windows.Forms.TextBox()
        Me.lblDem_f_07 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtEne_p_01 = New System.Windows.Forms.TextBox()
        Me.txtEne_p_10 = New System.Windows.Forms.TextBox()
        Me.lblEne_p_09 = New System.Windows.Forms.Label()
        Me.txtEne_p_04 = New System.Windows.Forms.TextBox()
        Me.lblEne_p_08 = New System.Windows.Forms.Label()
        Me.txtEne_p_09 = New System.Windows.Forms.TextBox()
        Me.lblEne_p_04 = New System.Windows.Forms.Label()
        Me.lblEne_p_10 = New System.Windows.Forms.Label()
        Me.lblEne_p_05 = New System.Windows.Forms.Label()
        Me.txtEne_p_03 = New System.Windows.Forms.TextBox()
        Me.txtEne_p_08 = New System.Windows.Forms.TextBox()
        Me.lblEne_p_11 = New System.Windows.Forms.Label()
        Me.lblEne_p_03 = New System.Windows.Forms.Label()
        Me.lblEne_p_01 = New System.Windows.Forms.Label()
        Me.txtEne_p_11 = New System.Windows.Forms.TextBox()
        Me.txtEne_p_02 = New System.Windows.Forms.TextBox()
        Me.txtEne_p_05 = New System.Windows.Forms.TextBox()
        Me.lblEne_p_12 = New System.Windows.Forms.Label()
        Me.txtEne_p_07 = New System.Windows.Forms.TextBox()
        Me.lblEne_p_06 = New System.Windows.Forms.Label()
        Me.txtEne_p_12 = New System.Windows.Forms.TextBox()
        Me.lblEne_p_02 = New System.Windows.Forms.Label()
        Me.txtEne_p_06 = New System.Windows.Forms.TextBox()
        Me.lblEne_p_07 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtEne_f_01 = New System.Windows.Forms.TextBox()
        Me.txtEne_f_10 = New System.Windows.Forms.TextBox()
        Me.lblEne_f_09 = New System.Windows.Forms.Label()
        Me.txtEne_f_04 = New System.Windows.Forms.TextBox()
        Me.lblEne_f_08 = New System.Windows.Forms.Label()
        Me.txtEne_f_09 = New System.Windows.Forms.TextBox()
        Me.lblEne_f_04 = New System.Windows.Forms.Label()
        Me.lblEne_f_10 = New System.Windows.Forms.Label()
        Me.lblEne_f_05 = New System.Windows.Forms.Label()
        Me.txtEne_f_03 = New System.Windows.Forms.TextBox()
        Me.txtEne_f_08 = New System.Windows.Forms.TextBox()
        Me.lblEne_f_11 = New System.Windows.Forms.Label()
        Me.lblEne_f_03 = New System.Windows.Forms.Label()
        Me.lblEne_f_01 = New System.Windows.Forms.Label()
        Me.txtEne_f_11 = New System.Windows.Forms.TextBox()
        Me.txtEne_f_02 = New System.Windows.Forms.TextBox()
        Me.txtEne_f_05 = New System.Windows.Forms.TextBox()
        Me.lblEne_f_12 = New System.Windows.Forms.Label()
        Me.txtEne_f_07 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtEne_f_12 = New System.Windows.Forms.TextBox()
        Me.lblEne_f_02 = New System.Windows.Forms.Label()
        Me.txtEne_f_06 = New System.Windows.Forms.TextBox()
        Me.lblEne_f_07 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.chkLiv = New System.Windows.Forms.CheckBox()
        Me.lblCar_inst = New System.Windows.Forms.Label()
        Me.txtCar_inst = New System.Windows.Forms.TextBox()
        Me.lblDat_con = New System.Windows.Forms.Label()
        Me.dtpDat_con = New System.Windows.Forms.DateTimePicker()
        Me.txtIdTare = New System.Windows.Forms.TextBox()
        Me.lblDescrTare = New System.Windows.Forms.Label()
        Me.lblCodIdTare = New System.Windows.Forms.Label()
        Me.txtDescrTare = New System.Windows.Forms.TextBox()
        Me.txtCodIdTare = New System.Windows.Forms.TextBox()
        Me.txtIdTsitati = New System.Windows.Forms.TextBox()
        Me.lblDescrTsitati = New System.Windows.Forms.Label()
        Me.lblCodIdTsitati = New System.Windows.Forms.Label()
        Me.txtDescrTsitati = New System.Windows.Forms.TextBox()
        Me.txtCodIdTsitati = New System.Windows.Forms.TextBox()
        Me.txtIdTgrutar = New System.Windows.Forms.TextBox()
        Me.lblDescrTgrutar = New System.Windows.Forms.Label()
        Me.lblCodIdTgrutar = New System.Windows.Forms.Label()
        Me.txtDescrTgrutar = New System.Windows.Forms.TextBox()
        Me.txtCodIdTgrutar = New System.Windows.Forms.TextBox()
        Me.txtIdTten = New System.Windows.Forms.TextBox()
        Me.lblDescrTten = New System.Windows.Forms.Label()
        Me.txtDescrTten = New System.Windows.Forms.TextBox()
        Me.lblTenTten = New System.Windows.Forms.Label()
        Me.txtTenTten = New System.Windows.Forms.TextBox()
        Me.txtCodIdTten = New System.Windows.Forms.TextBox()
        Me.lblCodIdTten = New System.Windows.Forms.Label()
        Me.txtIdTgruten = New System.Windows.Forms.TextBox()
        Me.lblDescrTgruten = New System.Windows.Forms.Label()
        Me.lblCodIdTgruten = New System.Windows.Forms.Label()
        Me.txtDescrTgruten = New System.Windows.Forms.TextBox()
        Me.txtCodIdTgruten = New System.Windows.Forms.TextBox()
        Me.txtIdTfascon = New System.Windows.Forms.TextBox()
        Me.lblFasesTfascon = New System.Windows.Forms.Label()
        Me.txtFasesTfascon = New System.Windows.Forms.TextBox()
        Me.lblQuantFiosTfascon = New System.Windows.Forms.Label()
        Me.lblCodIdTfascon = New System.Windows.Forms.Label()
        Me.txtQuantFiosTfascon = New System.Windows.Forms.TextBox()
        Me.txtCodIdTfascon = New System.Windows.Forms.TextBox()
        Me.txtTip_cc = New System.Windows.Forms.TextBox()
        Me.lblTip_cc = New System.Windows.Forms.Label()
        Me.txtIdCnae = New System.Windows.Forms.TextBox()
        Me.lblDescricaoCnae = New System.Windows.Forms.Label()
        Me.lblCodigoCnae = New System.Windows.Forms.Label()
        Me.txtDescricaoCnae = New System.Windows.Forms.TextBox()
        Me.txtCodigoCnae = New System.Windows.Forms.TextBox()
        Me.txtIdTclasubcla = New System.Windows.Forms.TextBox()
        Me.lblDescrTclasubcla = New System.Windows.Forms.Label()
        Me.lblCodIdTclasubcla = New System.Windows.Forms.Label()
        Me.txtDescrTclasubcla = New System.Windows.Forms.TextBox()
        Me.txtCodIdTclasubcla = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtCep = New System.Windows.Forms.TextBox()
        Me.lblCep = New System.Windows.Forms.Label()
        Me.txtBrr = New System.Windows.Forms.TextBox()
        Me.lblBrr = New System.Windows.Forms.Label()
        Me.txtLgrd = New System.Windows.Forms.TextBox()
        Me.txtMun = New System.Windows.Forms.TextBox()
        Me.lblMun = New System.Windows.Forms.Label()
        Me.lblLgrd = New System.Windows.Forms.Label()
        Me.txtIdConj = New System.Windows.Forms.TextBox()
        Me.chkSistInteConj = New System.Windows.Forms.CheckBox()
        Me.chkSistSsubtConj = New System.Windows.Forms.CheckBox()
        Me.lblNomConj = New System.Windows.Forms.Label()
        Me.lblCodIdConj = New System.Windows.Forms.Label()
        Me.txtNomConj = New System.Windows.Forms.TextBox()
        Me.txtCodIdConj = New System.Windows.Forms.TextBox()
        Me.txtIdSub = New System.Windows.Forms.TextBox()
        Me.lblNomSub = New System.Windows.Forms.Label()
        Me.lblCodIdSub = New System.Windows.Forms.Label()
        Me.txtNomSub = New System.Windows.Forms.TextBox()
        Me.txtCodIdSub = New System.Windows.Forms.TextBox()
        Me.txtIdCtat = New System.Windows.Forms.TextBox()
        Me.lblNomCtat = New System.Windows.Forms.Label()
        Me.lblCodIdCtat = New System.Windows.Forms.Label()
        Me.txtNomCtat = New System.Windows.Forms.TextBox()
        Me.txtCodIdCtat = New System.Windows.Forms.TextBox()
        Me.txtIdPonnot = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtCeg = New System.Windows.Forms.TextBox()
        Me.lblCeg = New System.Windows.Forms.Label()
        Me.txtPac = New System.Windows.Forms.TextBox()
        Me.lblPac = New System.Windows.Forms.Label()
        Me.lblCodidPonnot = New System.Windows.Forms.Label()
        Me.txtCodidPonnot = New System.Windows.Forms.TextBox()
        Me.txtDist = New System.Windows.Forms.TextBox()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.lblCod_id = New System.Windows.Forms.Label()
        Me.txtCod_id = New System.Windows.Forms.TextBox()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.btLimparAreaLocalizacao = New System.Windows.Forms.Button()
        Me.btLocalizaAreaLocalizacao = New System.Windows.Forms.Button()
        Me.btLimparSituacaoAtivacao = New System.Windows.Forms.Button()
        Me.btLocalizaSituacaoAtivacao = New System.Windows.Forms.Button()
        Me.btLimparGrupoTarifario = New System.Windows.Forms.Button()
        Me.btLocalizaGrupoTarifario = New System.Windows.Forms.Button()
        Me.btLimparTensao = New System.Windows.Forms.Button()
        Me.btLocalizaTensao = New System.Windows.Forms.Button()
        Me.btLimparGrupoTensao = New System.Windows.Forms.Button()
        Me.btLocalizaGrupoTensao = New System.Windows.Forms.Button()
        Me.btLimparFasesConexao = New System.Windows.Forms.Button()
        Me.btLocalizaFasesConexao = New System.Windows.Forms.Button()
        Me.btLimparAtividadeEconomica = New System.Windows.Forms.Button()
        Me.btLocalizaAtividadeEconomica = New System.Windows.Forms.Button()
        Me.btLimparClasse_Subclasse = New System.Windows.Forms.Button()
        Me.btLocalizaClasse_Subclasse = New System.Windows.Forms.Button()
        Me.btLimparConjunto = New System.Windows.Forms.Button()
        Me.btLocalizaConjunto = New System.Windows.Forms.Button()
        Me.btLimparSubestacao = New System.Windows.Forms.Button()
        Me.btLocalizaSubestacao = New System.Windows.Forms.Button()
        Me.btLimparCircuitoAltaTensa = New System.Windows.Forms.Button()
        Me.btLocalizaCircuitoAltaTensao = New System.Windows.Forms.Button()
        Me.btLimparPontoNotavel = New System.Windows.Forms.Button()
        Me.btLocalizaPontoNotavel = New System.Windows.Forms.Button()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(996, 54)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 54)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 54)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.chkSemred)
        Me.GroupBox1.Controls.Add(Me.lblFic)
        Me.GroupBox1.Controls.Add(Me.txtFic)
        Me.GroupBox1.Controls.Add(Me.lblDic)
        Me.GroupBox1.Controls.Add(Me.txtDic)
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.chkLiv)
        Me.GroupBox1.Controls.Add(Me.lblCar_inst)
        Me.GroupBox1.Controls.Add(Me.txtCar_inst)
        Me.GroupBox1.Controls.Add(Me.lblDat_con)
        Me.GroupBox1.Controls.Add(Me.dtpDat_con)
        Me.GroupBox1.Controls.Add(Me.txtIdTare)
        Me.GroupBox1.Controls.Add(Me.btLimparAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTare)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTare)
        Me.GroupBox1.Controls.Add(Me.txtDescrTare)
        Me.GroupBox1.Controls.Add(Me.btLocalizaAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTare)
        Me.GroupBox1.Controls.Add(Me.txtIdTsitati)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoAtivacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTsitati)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTsitati)
        Me.GroupBox1.Controls.Add(Me.txtDescrTsitati)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSituacaoAtivacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTsitati)
        Me.GroupBox1.Controls.Add(Me.txtIdTgrutar)
        Me.GroupBox1.Controls.Add(Me.btLimparGrupoTarifario)
        Me.GroupBox1.Controls.Add(Me.lblDescrTgrutar)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTgrutar)
        Me.GroupBox1.Controls.Add(Me.txtDescrTgrutar)
        Me.GroupBox1.Controls.Add(Me.btLocalizaGrupoTarifario)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTgrutar)
        Me.GroupBox1.Controls.Add(Me.txtIdTten)
        Me.GroupBox1.Controls.Add(Me.btLimparTensao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTten)
        Me.GroupBox1.Controls.Add(Me.txtDescrTten)
        Me.GroupBox1.Controls.Add(Me.lblTenTten)
        Me.GroupBox1.Controls.Add(Me.txtTenTten)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTensao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTten)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTten)
        Me.GroupBox1.Controls.Add(Me.txtIdTgruten)
        Me.GroupBox1.Controls.Add(Me.btLimparGrupoTensao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTgruten)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTgruten)
        Me.GroupBox1.Controls.Add(Me.txtDescrTgruten)
        Me.GroupBox1.Controls.Add(Me.btLocalizaGrupoTensao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTgruten)
        Me.GroupBox1.Controls.Add(Me.txtIdTfascon)
        Me.GroupBox1.Controls.Add(Me.btLimparFasesConexao)
        Me.GroupBox1.Controls.Add(Me.lblFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.txtFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.lblQuantFiosTfascon)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.txtQuantFiosTfascon)
        Me.GroupBox1.Controls.Add(Me.btLocalizaFasesConexao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.txtTip_cc)
        Me.GroupBox1.Controls.Add(Me.lblTip_cc)
        Me.GroupBox1.Controls.Add(Me.txtIdCnae)
        Me.GroupBox1.Controls.Add(Me.btLimparAtividadeEconomica)
        Me.GroupBox1.Controls.Add(Me.lblDescricaoCnae)
        Me.GroupBox1.Controls.Add(Me.lblCodigoCnae)
        Me.GroupBox1.Controls.Add(Me.txtDescricaoCnae)
        Me.GroupBox1.Controls.Add(Me.btLocalizaAtividadeEconomica)
        Me.GroupBox1.Controls.Add(Me.txtCodigoCnae)
        Me.GroupBox1.Controls.Add(Me.txtIdTclasubcla)
        Me.GroupBox1.Controls.Add(Me.btLimparClasse_Subclasse)
        Me.GroupBox1.Controls.Add(Me.lblDescrTclasubcla)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTclasubcla)
        Me.GroupBox1.Controls.Add(Me.txtDescrTclasubcla)
        Me.GroupBox1.Controls.Add(Me.btLocalizaClasse_Subclasse)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTclasubcla)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.txtCep)
        Me.GroupBox1.Controls.Add(Me.lblCep)
        Me.GroupBox1.Controls.Add(Me.txtBrr)
        Me.GroupBox1.Controls.Add(Me.lblBrr)
        Me.GroupBox1.Controls.Add(Me.txtLgrd)
        Me.GroupBox1.Controls.Add(Me.txtMun)
        Me.GroupBox1.Controls.Add(Me.lblMun)
        Me.GroupBox1.Controls.Add(Me.lblLgrd)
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
        Me.GroupBox1.Controls.Add(Me.btLimparSubestacao)
        Me.GroupBox1.Controls.Add(Me.lblNomSub)
        Me.GroupBox1.Controls.Add(Me.lblCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtNomSub)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtIdCtat)
        Me.GroupBox1.Controls.Add(Me.btLimparCircuitoAltaTensa)
        Me.GroupBox1.Controls.Add(Me.lblNomCtat)
        Me.GroupBox1.Controls.Add(Me.lblCodIdCtat)
        Me.GroupBox1.Controls.Add(Me.txtNomCtat)
        Me.GroupBox1.Controls.Add(Me.btLocalizaCircuitoAltaTensao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdCtat)
        Me.GroupBox1.Controls.Add(Me.txtIdPonnot)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.txtCeg)
        Me.GroupBox1.Controls.Add(Me.lblCeg)
        Me.GroupBox1.Controls.Add(Me.txtPac)
        Me.GroupBox1.Controls.Add(Me.lblPac)
        Me.GroupBox1.Controls.Add(Me.btLimparPontoNotavel)
        Me.GroupBox1.Controls.Add(Me.lblCodidPonnot)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPontoNotavel)
        Me.GroupBox1.Controls.Add(Me.txtCodidPonnot)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(972, 647)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Unidade Consumidora de Alta Tensão"
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(178, 611)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(779, 22)
        Me.txtDescr.TabIndex = 53
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(81, 614)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 395
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'chkSemred
        '
        Me.chkSemred.AutoSize = True
        Me.chkSemred.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSemred.Location = New System.Drawing.Point(688, 392)
        Me.chkSemred.Name = "chkSemred"
        Me.chkSemred.Size = New System.Drawing.Size(269, 19)
        Me.chkSemred.TabIndex = 43
        Me.chkSemred.Text = "Cons. não Possui Rede Assoc. de Baixa Tensão"
        '
        'lblFic
        '
        Me.lblFic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFic.AutoSize = True
        Me.lblFic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFic.Location = New System.Drawing.Point(759, 459)
        Me.lblFic.Name = "lblFic"
        Me.lblFic.Size = New System.Drawing.Size(120, 15)
        Me.lblFic.TabIndex = 392
        Me.lblFic.Text = "FIC Apurado Período:"
        Me.lblFic.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFic
        '
        Me.txtFic.AccessibleDescription = "FIC Apurado  Período"
        Me.txtFic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFic.Location = New System.Drawing.Point(885, 455)
        Me.txtFic.MaxLength = 14
        Me.txtFic.Name = "txtFic"
        Me.txtFic.Size = New System.Drawing.Size(70, 23)
        Me.txtFic.TabIndex = 51
        Me.txtFic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDic
        '
        Me.lblDic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDic.AutoSize = True
        Me.lblDic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDic.Location = New System.Drawing.Point(505, 459)
        Me.lblDic.Name = "lblDic"
        Me.lblDic.Size = New System.Drawing.Size(145, 15)
        Me.lblDic.TabIndex = 391
        Me.lblDic.Text = "DIC Apur. Período (horas):"
        Me.lblDic.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDic
        '
        Me.txtDic.AccessibleDescription = "DIC Apur. Período (horas)"
        Me.txtDic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDic.Location = New System.Drawing.Point(661, 455)
        Me.txtDic.MaxLength = 14
        Me.txtDic.Name = "txtDic"
        Me.txtDic.Size = New System.Drawing.Size(70, 23)
        Me.txtDic.TabIndex = 50
        Me.txtDic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(14, 484)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(941, 121)
        Me.TabControl1.TabIndex = 52
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.txtDem_p_01)
        Me.TabPage1.Controls.Add(Me.txtDem_p_10)
        Me.TabPage1.Controls.Add(Me.lblDem_p_09)
        Me.TabPage1.Controls.Add(Me.txtDem_p_04)
        Me.TabPage1.Controls.Add(Me.lblDem_p_08)
        Me.TabPage1.Controls.Add(Me.txtDem_p_09)
        Me.TabPage1.Controls.Add(Me.lblDem_p_04)
        Me.TabPage1.Controls.Add(Me.lblDem_p_10)
        Me.TabPage1.Controls.Add(Me.lblDem_p_05)
        Me.TabPage1.Controls.Add(Me.txtDem_p_03)
        Me.TabPage1.Controls.Add(Me.txtDem_p_08)
        Me.TabPage1.Controls.Add(Me.lblDem_p_11)
        Me.TabPage1.Controls.Add(Me.lblDem_p_03)
        Me.TabPage1.Controls.Add(Me.lblDem_p_01)
        Me.TabPage1.Controls.Add(Me.txtDem_p_11)
        Me.TabPage1.Controls.Add(Me.txtDem_p_02)
        Me.TabPage1.Controls.Add(Me.txtDem_p_05)
        Me.TabPage1.Controls.Add(Me.lblDem_p_12)
        Me.TabPage1.Controls.Add(Me.txtDem_p_07)
        Me.TabPage1.Controls.Add(Me.lblDem_p_06)
        Me.TabPage1.Controls.Add(Me.txtDem_p_12)
        Me.TabPage1.Controls.Add(Me.lblDem_p_02)
        Me.TabPage1.Controls.Add(Me.txtDem_p_06)
        Me.TabPage1.Controls.Add(Me.lblDem_p_07)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(933, 93)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Demanda Ativa Máxima Medida NA Ponta"
        '
        'txtDem_p_01
        '
        Me.txtDem_p_01.AccessibleDescription = "Demanda NA Ponta - kW 1º Período"
        Me.txtDem_p_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_01.Location = New System.Drawing.Point(180, 6)
        Me.txtDem_p_01.MaxLength = 14
        Me.txtDem_p_01.Name = "txtDem_p_01"
        Me.txtDem_p_01.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_01.TabIndex = 1
        Me.txtDem_p_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_p_10
        '
        Me.txtDem_p_10.AccessibleDescription = "Demanda NA Ponta - kW 10º Período"
        Me.txtDem_p_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_10.Location = New System.Drawing.Point(712, 6)
        Me.txtDem_p_10.MaxLength = 14
        Me.txtDem_p_10.Name = "txtDem_p_10"
        Me.txtDem_p_10.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_10.TabIndex = 10
        Me.txtDem_p_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtDem_p_04
        '
        Me.txtDem_p_04.AccessibleDescription = "Demanda NA Ponta - kW 4º Período"
        Me.txtDem_p_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_04.Location = New System.Drawing.Point(357, 6)
        Me.txtDem_p_04.MaxLength = 14
        Me.txtDem_p_04.Name = "txtDem_p_04"
        Me.txtDem_p_04.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_04.TabIndex = 4
        Me.txtDem_p_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtDem_p_09
        '
        Me.txtDem_p_09.AccessibleDescription = "Demanda NA Ponta - kW 9º Período"
        Me.txtDem_p_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_09.Location = New System.Drawing.Point(534, 64)
        Me.txtDem_p_09.MaxLength = 14
        Me.txtDem_p_09.Name = "txtDem_p_09"
        Me.txtDem_p_09.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_09.TabIndex = 9
        Me.txtDem_p_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtDem_p_03
        '
        Me.txtDem_p_03.AccessibleDescription = "Demanda NA Ponta - kW 3º Período"
        Me.txtDem_p_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_03.Location = New System.Drawing.Point(180, 64)
        Me.txtDem_p_03.MaxLength = 14
        Me.txtDem_p_03.Name = "txtDem_p_03"
        Me.txtDem_p_03.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_03.TabIndex = 3
        Me.txtDem_p_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_p_08
        '
        Me.txtDem_p_08.AccessibleDescription = "Demanda NA Ponta - kW 8º Período"
        Me.txtDem_p_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_08.Location = New System.Drawing.Point(534, 35)
        Me.txtDem_p_08.MaxLength = 14
        Me.txtDem_p_08.Name = "txtDem_p_08"
        Me.txtDem_p_08.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_08.TabIndex = 8
        Me.txtDem_p_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtDem_p_11
        '
        Me.txtDem_p_11.AccessibleDescription = "Demanda NA Ponta - kW 11º Período"
        Me.txtDem_p_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_11.Location = New System.Drawing.Point(712, 35)
        Me.txtDem_p_11.MaxLength = 14
        Me.txtDem_p_11.Name = "txtDem_p_11"
        Me.txtDem_p_11.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_11.TabIndex = 11
        Me.txtDem_p_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_p_02
        '
        Me.txtDem_p_02.AccessibleDescription = "Demanda NA Ponta - kW 2º Período"
        Me.txtDem_p_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_02.Location = New System.Drawing.Point(180, 35)
        Me.txtDem_p_02.MaxLength = 14
        Me.txtDem_p_02.Name = "txtDem_p_02"
        Me.txtDem_p_02.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_02.TabIndex = 2
        Me.txtDem_p_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_p_05
        '
        Me.txtDem_p_05.AccessibleDescription = "Demanda NA Ponta - kW 5º Período"
        Me.txtDem_p_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_05.Location = New System.Drawing.Point(357, 35)
        Me.txtDem_p_05.MaxLength = 14
        Me.txtDem_p_05.Name = "txtDem_p_05"
        Me.txtDem_p_05.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_05.TabIndex = 5
        Me.txtDem_p_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtDem_p_07
        '
        Me.txtDem_p_07.AccessibleDescription = "Demanda NA Ponta - kW 7º Período"
        Me.txtDem_p_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_07.Location = New System.Drawing.Point(534, 6)
        Me.txtDem_p_07.MaxLength = 14
        Me.txtDem_p_07.Name = "txtDem_p_07"
        Me.txtDem_p_07.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_07.TabIndex = 7
        Me.txtDem_p_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtDem_p_12
        '
        Me.txtDem_p_12.AccessibleDescription = "Demanda NA Ponta - kW 12º Período"
        Me.txtDem_p_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_12.Location = New System.Drawing.Point(712, 64)
        Me.txtDem_p_12.MaxLength = 14
        Me.txtDem_p_12.Name = "txtDem_p_12"
        Me.txtDem_p_12.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_12.TabIndex = 12
        Me.txtDem_p_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtDem_p_06
        '
        Me.txtDem_p_06.AccessibleDescription = "Demanda NA Ponta - KW 6º Período"
        Me.txtDem_p_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_p_06.Location = New System.Drawing.Point(357, 64)
        Me.txtDem_p_06.MaxLength = 14
        Me.txtDem_p_06.Name = "txtDem_p_06"
        Me.txtDem_p_06.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_p_06.TabIndex = 6
        Me.txtDem_p_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.txtDem_f_01)
        Me.TabPage2.Controls.Add(Me.txtDem_f_10)
        Me.TabPage2.Controls.Add(Me.lblDem_f_09)
        Me.TabPage2.Controls.Add(Me.txtDem_f_04)
        Me.TabPage2.Controls.Add(Me.lblDem_f_08)
        Me.TabPage2.Controls.Add(Me.txtDem_f_09)
        Me.TabPage2.Controls.Add(Me.lblDem_f_04)
        Me.TabPage2.Controls.Add(Me.lblDem_f_10)
        Me.TabPage2.Controls.Add(Me.lblDem_f_05)
        Me.TabPage2.Controls.Add(Me.txtDem_f_03)
        Me.TabPage2.Controls.Add(Me.txtDem_f_08)
        Me.TabPage2.Controls.Add(Me.lblDem_f_11)
        Me.TabPage2.Controls.Add(Me.lblDem_f_03)
        Me.TabPage2.Controls.Add(Me.lblDem_f_01)
        Me.TabPage2.Controls.Add(Me.txtDem_f_11)
        Me.TabPage2.Controls.Add(Me.txtDem_f_02)
        Me.TabPage2.Controls.Add(Me.txtDem_f_05)
        Me.TabPage2.Controls.Add(Me.lblDem_f_12)
        Me.TabPage2.Controls.Add(Me.txtDem_f_07)
        Me.TabPage2.Controls.Add(Me.lblDem_f_06)
        Me.TabPage2.Controls.Add(Me.txtDem_f_12)
        Me.TabPage2.Controls.Add(Me.lblDem_f_02)
        Me.TabPage2.Controls.Add(Me.txtDem_f_06)
        Me.TabPage2.Controls.Add(Me.lblDem_f_07)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(933, 93)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Demanda Ativa Máxima Medida FORA de Ponta"
        '
        'txtDem_f_01
        '
        Me.txtDem_f_01.AccessibleDescription = "Demanda FORA de Ponta - kW 1º Período"
        Me.txtDem_f_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_01.Location = New System.Drawing.Point(180, 6)
        Me.txtDem_f_01.MaxLength = 14
        Me.txtDem_f_01.Name = "txtDem_f_01"
        Me.txtDem_f_01.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_01.TabIndex = 1
        Me.txtDem_f_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_f_10
        '
        Me.txtDem_f_10.AccessibleDescription = "Demanda FORA de Ponta - kW 10º Período"
        Me.txtDem_f_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_10.Location = New System.Drawing.Point(712, 6)
        Me.txtDem_f_10.MaxLength = 14
        Me.txtDem_f_10.Name = "txtDem_f_10"
        Me.txtDem_f_10.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_10.TabIndex = 10
        Me.txtDem_f_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDem_f_09
        '
        Me.lblDem_f_09.AutoSize = True
        Me.lblDem_f_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_09.Location = New System.Drawing.Point(443, 68)
        Me.lblDem_f_09.Name = "lblDem_f_09"
        Me.lblDem_f_09.Size = New System.Drawing.Size(85, 15)
        Me.lblDem_f_09.TabIndex = 16
        Me.lblDem_f_09.Text = "kW 9º Período:"
        '
        'txtDem_f_04
        '
        Me.txtDem_f_04.AccessibleDescription = "Demanda FORA de Ponta - kW 4º Período"
        Me.txtDem_f_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_04.Location = New System.Drawing.Point(357, 6)
        Me.txtDem_f_04.MaxLength = 14
        Me.txtDem_f_04.Name = "txtDem_f_04"
        Me.txtDem_f_04.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_04.TabIndex = 4
        Me.txtDem_f_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDem_f_08
        '
        Me.lblDem_f_08.AutoSize = True
        Me.lblDem_f_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_08.Location = New System.Drawing.Point(443, 39)
        Me.lblDem_f_08.Name = "lblDem_f_08"
        Me.lblDem_f_08.Size = New System.Drawing.Size(85, 15)
        Me.lblDem_f_08.TabIndex = 14
        Me.lblDem_f_08.Text = "kW 8º Período:"
        '
        'txtDem_f_09
        '
        Me.txtDem_f_09.AccessibleDescription = "Demanda FORA de Ponta - kW 9º Período"
        Me.txtDem_f_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_09.Location = New System.Drawing.Point(534, 64)
        Me.txtDem_f_09.MaxLength = 14
        Me.txtDem_f_09.Name = "txtDem_f_09"
        Me.txtDem_f_09.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_09.TabIndex = 9
        Me.txtDem_f_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDem_f_04
        '
        Me.lblDem_f_04.AutoSize = True
        Me.lblDem_f_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_04.Location = New System.Drawing.Point(266, 10)
        Me.lblDem_f_04.Name = "lblDem_f_04"
        Me.lblDem_f_04.Size = New System.Drawing.Size(85, 15)
        Me.lblDem_f_04.TabIndex = 6
        Me.lblDem_f_04.Text = "kW 4º Período:"
        '
        'lblDem_f_10
        '
        Me.lblDem_f_10.AutoSize = True
        Me.lblDem_f_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_10.Location = New System.Drawing.Point(615, 10)
        Me.lblDem_f_10.Name = "lblDem_f_10"
        Me.lblDem_f_10.Size = New System.Drawing.Size(91, 15)
        Me.lblDem_f_10.TabIndex = 18
        Me.lblDem_f_10.Text = "kW 10º Período:"
        '
        'lblDem_f_05
        '
        Me.lblDem_f_05.AutoSize = True
        Me.lblDem_f_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_05.Location = New System.Drawing.Point(266, 39)
        Me.lblDem_f_05.Name = "lblDem_f_05"
        Me.lblDem_f_05.Size = New System.Drawing.Size(85, 15)
        Me.lblDem_f_05.TabIndex = 8
        Me.lblDem_f_05.Text = "kW 5º Período:"
        '
        'txtDem_f_03
        '
        Me.txtDem_f_03.AccessibleDescription = "Demanda FORA de Ponta - kW 3º Período"
        Me.txtDem_f_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_03.Location = New System.Drawing.Point(180, 64)
        Me.txtDem_f_03.MaxLength = 14
        Me.txtDem_f_03.Name = "txtDem_f_03"
        Me.txtDem_f_03.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_03.TabIndex = 3
        Me.txtDem_f_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_f_08
        '
        Me.txtDem_f_08.AccessibleDescription = "Demanda FORA de Ponta - kW 8º Período"
        Me.txtDem_f_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_08.Location = New System.Drawing.Point(534, 35)
        Me.txtDem_f_08.MaxLength = 14
        Me.txtDem_f_08.Name = "txtDem_f_08"
        Me.txtDem_f_08.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_08.TabIndex = 8
        Me.txtDem_f_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDem_f_11
        '
        Me.lblDem_f_11.AutoSize = True
        Me.lblDem_f_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_11.Location = New System.Drawing.Point(615, 39)
        Me.lblDem_f_11.Name = "lblDem_f_11"
        Me.lblDem_f_11.Size = New System.Drawing.Size(91, 15)
        Me.lblDem_f_11.TabIndex = 20
        Me.lblDem_f_11.Text = "kW 11º Período:"
        '
        'lblDem_f_03
        '
        Me.lblDem_f_03.AutoSize = True
        Me.lblDem_f_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_03.Location = New System.Drawing.Point(89, 68)
        Me.lblDem_f_03.Name = "lblDem_f_03"
        Me.lblDem_f_03.Size = New System.Drawing.Size(85, 15)
        Me.lblDem_f_03.TabIndex = 4
        Me.lblDem_f_03.Text = "kW 3º Período:"
        '
        'lblDem_f_01
        '
        Me.lblDem_f_01.AutoSize = True
        Me.lblDem_f_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_01.Location = New System.Drawing.Point(89, 10)
        Me.lblDem_f_01.Name = "lblDem_f_01"
        Me.lblDem_f_01.Size = New System.Drawing.Size(85, 15)
        Me.lblDem_f_01.TabIndex = 0
        Me.lblDem_f_01.Text = "kW 1º Período:"
        '
        'txtDem_f_11
        '
        Me.txtDem_f_11.AccessibleDescription = "Demanda FORA de Ponta - kW 11º Período"
        Me.txtDem_f_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_11.Location = New System.Drawing.Point(712, 35)
        Me.txtDem_f_11.MaxLength = 14
        Me.txtDem_f_11.Name = "txtDem_f_11"
        Me.txtDem_f_11.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_11.TabIndex = 11
        Me.txtDem_f_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_f_02
        '
        Me.txtDem_f_02.AccessibleDescription = "Demanda FORA de Ponta - kW 2º Período"
        Me.txtDem_f_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_02.Location = New System.Drawing.Point(180, 35)
        Me.txtDem_f_02.MaxLength = 14
        Me.txtDem_f_02.Name = "txtDem_f_02"
        Me.txtDem_f_02.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_02.TabIndex = 2
        Me.txtDem_f_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_f_05
        '
        Me.txtDem_f_05.AccessibleDescription = "Demanda FORA de Ponta - kW 5º Período"
        Me.txtDem_f_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_05.Location = New System.Drawing.Point(357, 35)
        Me.txtDem_f_05.MaxLength = 14
        Me.txtDem_f_05.Name = "txtDem_f_05"
        Me.txtDem_f_05.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_05.TabIndex = 5
        Me.txtDem_f_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDem_f_12
        '
        Me.lblDem_f_12.AutoSize = True
        Me.lblDem_f_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_12.Location = New System.Drawing.Point(615, 68)
        Me.lblDem_f_12.Name = "lblDem_f_12"
        Me.lblDem_f_12.Size = New System.Drawing.Size(91, 15)
        Me.lblDem_f_12.TabIndex = 22
        Me.lblDem_f_12.Text = "kW 12º Período:"
        '
        'txtDem_f_07
        '
        Me.txtDem_f_07.AccessibleDescription = "Demanda FORA de Ponta - kW 7º Período"
        Me.txtDem_f_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_07.Location = New System.Drawing.Point(534, 6)
        Me.txtDem_f_07.MaxLength = 14
        Me.txtDem_f_07.Name = "txtDem_f_07"
        Me.txtDem_f_07.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_07.TabIndex = 7
        Me.txtDem_f_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDem_f_06
        '
        Me.lblDem_f_06.AutoSize = True
        Me.lblDem_f_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_06.Location = New System.Drawing.Point(266, 68)
        Me.lblDem_f_06.Name = "lblDem_f_06"
        Me.lblDem_f_06.Size = New System.Drawing.Size(85, 15)
        Me.lblDem_f_06.TabIndex = 10
        Me.lblDem_f_06.Text = "kW 6º Período:"
        '
        'txtDem_f_12
        '
        Me.txtDem_f_12.AccessibleDescription = "Demanda FORA de Ponta - kW 11º Período"
        Me.txtDem_f_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_12.Location = New System.Drawing.Point(712, 64)
        Me.txtDem_f_12.MaxLength = 14
        Me.txtDem_f_12.Name = "txtDem_f_12"
        Me.txtDem_f_12.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_12.TabIndex = 12
        Me.txtDem_f_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDem_f_02
        '
        Me.lblDem_f_02.AutoSize = True
        Me.lblDem_f_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_02.Location = New System.Drawing.Point(89, 39)
        Me.lblDem_f_02.Name = "lblDem_f_02"
        Me.lblDem_f_02.Size = New System.Drawing.Size(85, 15)
        Me.lblDem_f_02.TabIndex = 2
        Me.lblDem_f_02.Text = "kW 2º Período:"
        '
        'txtDem_f_06
        '
        Me.txtDem_f_06.AccessibleDescription = "Demanda FORA de Ponta - kW 6º Período"
        Me.txtDem_f_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_f_06.Location = New System.Drawing.Point(357, 64)
        Me.txtDem_f_06.MaxLength = 14
        Me.txtDem_f_06.Name = "txtDem_f_06"
        Me.txtDem_f_06.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_f_06.TabIndex = 6
        Me.txtDem_f_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDem_f_07
        '
        Me.lblDem_f_07.AutoSize = True
        Me.lblDem_f_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDem_f_07.Location = New System.Drawing.Point(443, 10)
        Me.lblDem_f_07.Name = "lblDem_f_07"
        Me.lblDem_f_07.Size = New System.Drawing.Size(85, 15)
        Me.lblDem_f_07.TabIndex = 12
        Me.lblDem_f_07.Text = "kW 7º Período:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.txtEne_p_01)
        Me.TabPage3.Controls.Add(Me.txtEne_p_10)
        Me.TabPage3.Controls.Add(Me.lblEne_p_09)
        Me.TabPage3.Controls.Add(Me.txtEne_p_04)
        Me.TabPage3.Controls.Add(Me.lblEne_p_08)
        Me.TabPage3.Controls.Add(Me.txtEne_p_09)
        Me.TabPage3.Controls.Add(Me.lblEne_p_04)
        Me.TabPage3.Controls.Add(Me.lblEne_p_10)
        Me.TabPage3.Controls.Add(Me.lblEne_p_05)
        Me.TabPage3.Controls.Add(Me.txtEne_p_03)
        Me.TabPage3.Controls.Add(Me.txtEne_p_08)
        Me.TabPage3.Controls.Add(Me.lblEne_p_11)
        Me.TabPage3.Controls.Add(Me.lblEne_p_03)
        Me.TabPage3.Controls.Add(Me.lblEne_p_01)
        Me.TabPage3.Controls.Add(Me.txtEne_p_11)
        Me.TabPage3.Controls.Add(Me.txtEne_p_02)
        Me.TabPage3.Controls.Add(Me.txtEne_p_05)
        Me.TabPage3.Controls.Add(Me.lblEne_p_12)
        Me.TabPage3.Controls.Add(Me.txtEne_p_07)
        Me.TabPage3.Controls.Add(Me.lblEne_p_06)
        Me.TabPage3.Controls.Add(Me.txtEne_p_12)
        Me.TabPage3.Controls.Add(Me.lblEne_p_02)
        Me.TabPage3.Controls.Add(Me.txtEne_p_06)
        Me.TabPage3.Controls.Add(Me.lblEne_p_07)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(933, 93)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Energia Ativa Medida NA Ponta"
        '
        'txtEne_p_01
        '
        Me.txtEne_p_01.AccessibleDescription = "Energia NA Ponta - kWh 1º Período"
        Me.txtEne_p_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_01.Location = New System.Drawing.Point(187, 6)
        Me.txtEne_p_01.MaxLength = 14
        Me.txtEne_p_01.Name = "txtEne_p_01"
        Me.txtEne_p_01.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_01.TabIndex = 1
        Me.txtEne_p_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_p_10
        '
        Me.txtEne_p_10.AccessibleDescription = "Energia NA Ponta - kWh 10º Período"
        Me.txtEne_p_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_10.Location = New System.Drawing.Point(744, 6)
        Me.txtEne_p_10.MaxLength = 14
        Me.txtEne_p_10.Name = "txtEne_p_10"
        Me.txtEne_p_10.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_10.TabIndex = 10
        Me.txtEne_p_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtEne_p_04
        '
        Me.txtEne_p_04.AccessibleDescription = "Energia NA Ponta - kWh 4º Período"
        Me.txtEne_p_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_04.Location = New System.Drawing.Point(364, 6)
        Me.txtEne_p_04.MaxLength = 14
        Me.txtEne_p_04.Name = "txtEne_p_04"
        Me.txtEne_p_04.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_04.TabIndex = 4
        Me.txtEne_p_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtEne_p_09
        '
        Me.txtEne_p_09.AccessibleDescription = "Energia NA Ponta - kWh 9º Período"
        Me.txtEne_p_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_09.Location = New System.Drawing.Point(548, 64)
        Me.txtEne_p_09.MaxLength = 14
        Me.txtEne_p_09.Name = "txtEne_p_09"
        Me.txtEne_p_09.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_09.TabIndex = 9
        Me.txtEne_p_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtEne_p_03
        '
        Me.txtEne_p_03.AccessibleDescription = "Energia NA Ponta - kWh 3º Período"
        Me.txtEne_p_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_03.Location = New System.Drawing.Point(187, 64)
        Me.txtEne_p_03.MaxLength = 14
        Me.txtEne_p_03.Name = "txtEne_p_03"
        Me.txtEne_p_03.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_03.TabIndex = 3
        Me.txtEne_p_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_p_08
        '
        Me.txtEne_p_08.AccessibleDescription = "Energia NA Ponta - kWh 8º Período"
        Me.txtEne_p_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_08.Location = New System.Drawing.Point(547, 35)
        Me.txtEne_p_08.MaxLength = 14
        Me.txtEne_p_08.Name = "txtEne_p_08"
        Me.txtEne_p_08.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_08.TabIndex = 8
        Me.txtEne_p_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtEne_p_11
        '
        Me.txtEne_p_11.AccessibleDescription = "Energia NA Ponta - kWh 11º Período"
        Me.txtEne_p_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_11.Location = New System.Drawing.Point(744, 35)
        Me.txtEne_p_11.MaxLength = 14
        Me.txtEne_p_11.Name = "txtEne_p_11"
        Me.txtEne_p_11.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_11.TabIndex = 11
        Me.txtEne_p_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_p_02
        '
        Me.txtEne_p_02.AccessibleDescription = "Energia NA Ponta - kWh 2º Período"
        Me.txtEne_p_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_02.Location = New System.Drawing.Point(187, 35)
        Me.txtEne_p_02.MaxLength = 14
        Me.txtEne_p_02.Name = "txtEne_p_02"
        Me.txtEne_p_02.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_02.TabIndex = 2
        Me.txtEne_p_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_p_05
        '
        Me.txtEne_p_05.AccessibleDescription = "Energia NA Ponta - kWh 5º Período"
        Me.txtEne_p_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_05.Location = New System.Drawing.Point(364, 35)
        Me.txtEne_p_05.MaxLength = 14
        Me.txtEne_p_05.Name = "txtEne_p_05"
        Me.txtEne_p_05.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_05.TabIndex = 5
        Me.txtEne_p_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtEne_p_07
        '
        Me.txtEne_p_07.AccessibleDescription = "Energia NA Ponta - kWh 7º Período"
        Me.txtEne_p_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_07.Location = New System.Drawing.Point(547, 6)
        Me.txtEne_p_07.MaxLength = 14
        Me.txtEne_p_07.Name = "txtEne_p_07"
        Me.txtEne_p_07.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_07.TabIndex = 7
        Me.txtEne_p_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtEne_p_12
        '
        Me.txtEne_p_12.AccessibleDescription = "Energia NA Ponta - kWh 12º Período"
        Me.txtEne_p_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_12.Location = New System.Drawing.Point(744, 64)
        Me.txtEne_p_12.MaxLength = 14
        Me.txtEne_p_12.Name = "txtEne_p_12"
        Me.txtEne_p_12.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_12.TabIndex = 12
        Me.txtEne_p_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtEne_p_06
        '
        Me.txtEne_p_06.AccessibleDescription = "Energia NA Ponta - kWh 6º Período"
        Me.txtEne_p_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_p_06.Location = New System.Drawing.Point(364, 64)
        Me.txtEne_p_06.MaxLength = 14
        Me.txtEne_p_06.Name = "txtEne_p_06"
        Me.txtEne_p_06.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_p_06.TabIndex = 6
        Me.txtEne_p_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.txtEne_f_01)
        Me.TabPage4.Controls.Add(Me.txtEne_f_10)
        Me.TabPage4.Controls.Add(Me.lblEne_f_09)
        Me.TabPage4.Controls.Add(Me.txtEne_f_04)
        Me.TabPage4.Controls.Add(Me.lblEne_f_08)
        Me.TabPage4.Controls.Add(Me.txtEne_f_09)
        Me.TabPage4.Controls.Add(Me.lblEne_f_04)
        Me.TabPage4.Controls.Add(Me.lblEne_f_10)
        Me.TabPage4.Controls.Add(Me.lblEne_f_05)
        Me.TabPage4.Controls.Add(Me.txtEne_f_03)
        Me.TabPage4.Controls.Add(Me.txtEne_f_08)
        Me.TabPage4.Controls.Add(Me.lblEne_f_11)
        Me.TabPage4.Controls.Add(Me.lblEne_f_03)
        Me.TabPage4.Controls.Add(Me.lblEne_f_01)
        Me.TabPage4.Controls.Add(Me.txtEne_f_11)
        Me.TabPage4.Controls.Add(Me.txtEne_f_02)
        Me.TabPage4.Controls.Add(Me.txtEne_f_05)
        Me.TabPage4.Controls.Add(Me.lblEne_f_12)
        Me.TabPage4.Controls.Add(Me.txtEne_f_07)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.txtEne_f_12)
        Me.TabPage4.Controls.Add(Me.lblEne_f_02)
        Me.TabPage4.Controls.Add(Me.txtEne_f_06)
        Me.TabPage4.Controls.Add(Me.lblEne_f_07)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(933, 93)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Energia Ativa Medida FORA de Ponta"
        '
        'txtEne_f_01
        '
        Me.txtEne_f_01.AccessibleDescription = "Energia FORA de Ponta - kWh 1º Período"
        Me.txtEne_f_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_01.Location = New System.Drawing.Point(187, 6)
        Me.txtEne_f_01.MaxLength = 14
        Me.txtEne_f_01.Name = "txtEne_f_01"
        Me.txtEne_f_01.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_01.TabIndex = 1
        Me.txtEne_f_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_f_10
        '
        Me.txtEne_f_10.AccessibleDescription = "Energia FORA de Ponta - kWh 10º Período"
        Me.txtEne_f_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_10.Location = New System.Drawing.Point(744, 6)
        Me.txtEne_f_10.MaxLength = 14
        Me.txtEne_f_10.Name = "txtEne_f_10"
        Me.txtEne_f_10.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_10.TabIndex = 10
        Me.txtEne_f_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_f_09
        '
        Me.lblEne_f_09.AutoSize = True
        Me.lblEne_f_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_09.Location = New System.Drawing.Point(449, 68)
        Me.lblEne_f_09.Name = "lblEne_f_09"
        Me.lblEne_f_09.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_09.TabIndex = 64
        Me.lblEne_f_09.Text = "kWh 9º Período:"
        '
        'txtEne_f_04
        '
        Me.txtEne_f_04.AccessibleDescription = "Energia FORA de Ponta - kWh 4º Período"
        Me.txtEne_f_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_04.Location = New System.Drawing.Point(364, 6)
        Me.txtEne_f_04.MaxLength = 14
        Me.txtEne_f_04.Name = "txtEne_f_04"
        Me.txtEne_f_04.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_04.TabIndex = 4
        Me.txtEne_f_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_f_08
        '
        Me.lblEne_f_08.AutoSize = True
        Me.lblEne_f_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_08.Location = New System.Drawing.Point(449, 39)
        Me.lblEne_f_08.Name = "lblEne_f_08"
        Me.lblEne_f_08.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_08.TabIndex = 62
        Me.lblEne_f_08.Text = "kWh 8º Período:"
        '
        'txtEne_f_09
        '
        Me.txtEne_f_09.AccessibleDescription = "Energia FORA de Ponta - kWh 9º Período"
        Me.txtEne_f_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_09.Location = New System.Drawing.Point(547, 64)
        Me.txtEne_f_09.MaxLength = 14
        Me.txtEne_f_09.Name = "txtEne_f_09"
        Me.txtEne_f_09.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_09.TabIndex = 9
        Me.txtEne_f_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_f_04
        '
        Me.lblEne_f_04.AutoSize = True
        Me.lblEne_f_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_04.Location = New System.Drawing.Point(266, 10)
        Me.lblEne_f_04.Name = "lblEne_f_04"
        Me.lblEne_f_04.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_04.TabIndex = 54
        Me.lblEne_f_04.Text = "kWh 4º Período:"
        '
        'lblEne_f_10
        '
        Me.lblEne_f_10.AutoSize = True
        Me.lblEne_f_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_10.Location = New System.Drawing.Point(640, 10)
        Me.lblEne_f_10.Name = "lblEne_f_10"
        Me.lblEne_f_10.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_f_10.TabIndex = 66
        Me.lblEne_f_10.Text = "kWh 10º Período:"
        '
        'lblEne_f_05
        '
        Me.lblEne_f_05.AutoSize = True
        Me.lblEne_f_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_05.Location = New System.Drawing.Point(266, 39)
        Me.lblEne_f_05.Name = "lblEne_f_05"
        Me.lblEne_f_05.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_05.TabIndex = 56
        Me.lblEne_f_05.Text = "kWh 5º Período:"
        '
        'txtEne_f_03
        '
        Me.txtEne_f_03.AccessibleDescription = "Energia FORA de Ponta - kWh 3º Período"
        Me.txtEne_f_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_03.Location = New System.Drawing.Point(187, 64)
        Me.txtEne_f_03.MaxLength = 14
        Me.txtEne_f_03.Name = "txtEne_f_03"
        Me.txtEne_f_03.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_03.TabIndex = 3
        Me.txtEne_f_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_f_08
        '
        Me.txtEne_f_08.AccessibleDescription = "Energia FORA de Ponta - kWh 8º Período"
        Me.txtEne_f_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_08.Location = New System.Drawing.Point(547, 35)
        Me.txtEne_f_08.MaxLength = 14
        Me.txtEne_f_08.Name = "txtEne_f_08"
        Me.txtEne_f_08.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_08.TabIndex = 8
        Me.txtEne_f_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_f_11
        '
        Me.lblEne_f_11.AutoSize = True
        Me.lblEne_f_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_11.Location = New System.Drawing.Point(640, 39)
        Me.lblEne_f_11.Name = "lblEne_f_11"
        Me.lblEne_f_11.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_f_11.TabIndex = 68
        Me.lblEne_f_11.Text = "kWh 11º Período:"
        '
        'lblEne_f_03
        '
        Me.lblEne_f_03.AutoSize = True
        Me.lblEne_f_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_03.Location = New System.Drawing.Point(89, 68)
        Me.lblEne_f_03.Name = "lblEne_f_03"
        Me.lblEne_f_03.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_03.TabIndex = 52
        Me.lblEne_f_03.Text = "kWh 3º Período:"
        '
        'lblEne_f_01
        '
        Me.lblEne_f_01.AutoSize = True
        Me.lblEne_f_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_01.Location = New System.Drawing.Point(89, 10)
        Me.lblEne_f_01.Name = "lblEne_f_01"
        Me.lblEne_f_01.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_01.TabIndex = 48
        Me.lblEne_f_01.Text = "kWh 1º Período:"
        '
        'txtEne_f_11
        '
        Me.txtEne_f_11.AccessibleDescription = "Energia FORA de Ponta - kWh 11º Período"
        Me.txtEne_f_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_11.Location = New System.Drawing.Point(744, 35)
        Me.txtEne_f_11.MaxLength = 14
        Me.txtEne_f_11.Name = "txtEne_f_11"
        Me.txtEne_f_11.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_11.TabIndex = 11
        Me.txtEne_f_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_f_02
        '
        Me.txtEne_f_02.AccessibleDescription = "Energia FORA de Ponta - kWh 2º Período"
        Me.txtEne_f_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_02.Location = New System.Drawing.Point(187, 35)
        Me.txtEne_f_02.MaxLength = 14
        Me.txtEne_f_02.Name = "txtEne_f_02"
        Me.txtEne_f_02.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_02.TabIndex = 2
        Me.txtEne_f_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_f_05
        '
        Me.txtEne_f_05.AccessibleDescription = "Energia FORA de Ponta - kWh 5º Período"
        Me.txtEne_f_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_05.Location = New System.Drawing.Point(364, 35)
        Me.txtEne_f_05.MaxLength = 14
        Me.txtEne_f_05.Name = "txtEne_f_05"
        Me.txtEne_f_05.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_05.TabIndex = 5
        Me.txtEne_f_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_f_12
        '
        Me.lblEne_f_12.AutoSize = True
        Me.lblEne_f_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_12.Location = New System.Drawing.Point(640, 68)
        Me.lblEne_f_12.Name = "lblEne_f_12"
        Me.lblEne_f_12.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_f_12.TabIndex = 70
        Me.lblEne_f_12.Text = "kWh 12º Período:"
        '
        'txtEne_f_07
        '
        Me.txtEne_f_07.AccessibleDescription = "Energia FORA de Ponta - kWh 7º Período"
        Me.txtEne_f_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_07.Location = New System.Drawing.Point(547, 6)
        Me.txtEne_f_07.MaxLength = 14
        Me.txtEne_f_07.Name = "txtEne_f_07"
        Me.txtEne_f_07.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_07.TabIndex = 7
        Me.txtEne_f_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(266, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 15)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "kWh 6º Período:"
        '
        'txtEne_f_12
        '
        Me.txtEne_f_12.AccessibleDescription = "Energia FORA de Ponta - kWh 12º Período"
        Me.txtEne_f_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_12.Location = New System.Drawing.Point(744, 64)
        Me.txtEne_f_12.MaxLength = 14
        Me.txtEne_f_12.Name = "txtEne_f_12"
        Me.txtEne_f_12.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_12.TabIndex = 12
        Me.txtEne_f_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_f_02
        '
        Me.lblEne_f_02.AutoSize = True
        Me.lblEne_f_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_02.Location = New System.Drawing.Point(89, 39)
        Me.lblEne_f_02.Name = "lblEne_f_02"
        Me.lblEne_f_02.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_02.TabIndex = 50
        Me.lblEne_f_02.Text = "kWh 2º Período:"
        '
        'txtEne_f_06
        '
        Me.txtEne_f_06.AccessibleDescription = "Energia FORA de Ponta - kWh 6º Período"
        Me.txtEne_f_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_f_06.Location = New System.Drawing.Point(364, 64)
        Me.txtEne_f_06.MaxLength = 14
        Me.txtEne_f_06.Name = "txtEne_f_06"
        Me.txtEne_f_06.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_f_06.TabIndex = 6
        Me.txtEne_f_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_f_07
        '
        Me.lblEne_f_07.AutoSize = True
        Me.lblEne_f_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_07.Location = New System.Drawing.Point(449, 10)
        Me.lblEne_f_07.Name = "lblEne_f_07"
        Me.lblEne_f_07.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_07.TabIndex = 60
        Me.lblEne_f_07.Text = "kWh 7º Período:"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(14, 448)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(943, 1)
        Me.Panel4.TabIndex = 387
        '
        'chkLiv
        '
        Me.chkLiv.AutoSize = True
        Me.chkLiv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLiv.Location = New System.Drawing.Point(688, 421)
        Me.chkLiv.Name = "chkLiv"
        Me.chkLiv.Size = New System.Drawing.Size(237, 19)
        Me.chkLiv.TabIndex = 47
        Me.chkLiv.Text = "Consumidor Livre ou Parcialmente Livre"
        '
        'lblCar_inst
        '
        Me.lblCar_inst.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCar_inst.AutoSize = True
        Me.lblCar_inst.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCar_inst.Location = New System.Drawing.Point(290, 459)
        Me.lblCar_inst.Name = "lblCar_inst"
        Me.lblCar_inst.Size = New System.Drawing.Size(119, 15)
        Me.lblCar_inst.TabIndex = 385
        Me.lblCar_inst.Text = "Carga Instalada (kW):"
        Me.lblCar_inst.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCar_inst
        '
        Me.txtCar_inst.AccessibleDescription = "Carga Instalada (kW)"
        Me.txtCar_inst.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCar_inst.Location = New System.Drawing.Point(415, 455)
        Me.txtCar_inst.MaxLength = 14
        Me.txtCar_inst.Name = "txtCar_inst"
        Me.txtCar_inst.Size = New System.Drawing.Size(70, 23)
        Me.txtCar_inst.TabIndex = 49
        Me.txtCar_inst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDat_con
        '
        Me.lblDat_con.AutoSize = True
        Me.lblDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDat_con.Location = New System.Drawing.Point(87, 459)
        Me.lblDat_con.Name = "lblDat_con"
        Me.lblDat_con.Size = New System.Drawing.Size(83, 15)
        Me.lblDat_con.TabIndex = 383
        Me.lblDat_con.Text = "Data Conexão:"
        '
        'dtpDat_con
        '
        Me.dtpDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDat_con.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDat_con.Location = New System.Drawing.Point(176, 455)
        Me.dtpDat_con.Name = "dtpDat_con"
        Me.dtpDat_con.Size = New System.Drawing.Size(96, 23)
        Me.dtpDat_con.TabIndex = 48
        '
        'txtIdTare
        '
        Me.txtIdTare.Enabled = False
        Me.txtIdTare.Location = New System.Drawing.Point(1007, 420)
        Me.txtIdTare.Name = "txtIdTare"
        Me.txtIdTare.ReadOnly = True
        Me.txtIdTare.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTare.TabIndex = 381
        Me.txtIdTare.TabStop = False
        Me.txtIdTare.Visible = False
        '
        'lblDescrTare
        '
        Me.lblDescrTare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTare.AutoSize = True
        Me.lblDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTare.Location = New System.Drawing.Point(334, 423)
        Me.lblDescrTare.Name = "lblDescrTare"
        Me.lblDescrTare.Size = New System.Drawing.Size(98, 15)
        Me.lblDescrTare.TabIndex = 380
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
        Me.lblCodIdTare.Location = New System.Drawing.Point(14, 423)
        Me.lblCodIdTare.Name = "lblCodIdTare"
        Me.lblCodIdTare.Size = New System.Drawing.Size(156, 15)
        Me.lblCodIdTare.TabIndex = 379
        Me.lblCodIdTare.Text = "Código Área de Localização:"
        Me.lblCodIdTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTare
        '
        Me.txtDescrTare.AccessibleDescription = "Área Localização"
        Me.txtDescrTare.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTare.Enabled = False
        Me.txtDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTare.Location = New System.Drawing.Point(438, 419)
        Me.txtDescrTare.MaxLength = 255
        Me.txtDescrTare.Name = "txtDescrTare"
        Me.txtDescrTare.Size = New System.Drawing.Size(244, 23)
        Me.txtDescrTare.TabIndex = 378
        '
        'txtCodIdTare
        '
        Me.txtCodIdTare.AccessibleDescription = "Código Área de Localização"
        Me.txtCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTare.Location = New System.Drawing.Point(176, 419)
        Me.txtCodIdTare.MaxLength = 2
        Me.txtCodIdTare.Name = "txtCodIdTare"
        Me.txtCodIdTare.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTare.TabIndex = 44
        '
        'txtIdTsitati
        '
        Me.txtIdTsitati.Enabled = False
        Me.txtIdTsitati.Location = New System.Drawing.Point(1007, 391)
        Me.txtIdTsitati.Name = "txtIdTsitati"
        Me.txtIdTsitati.ReadOnly = True
        Me.txtIdTsitati.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitati.TabIndex = 374
        Me.txtIdTsitati.TabStop = False
        Me.txtIdTsitati.Visible = False
        '
        'lblDescrTsitati
        '
        Me.lblDescrTsitati.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitati.AutoSize = True
        Me.lblDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitati.Location = New System.Drawing.Point(328, 394)
        Me.lblDescrTsitati.Name = "lblDescrTsitati"
        Me.lblDescrTsitati.Size = New System.Drawing.Size(104, 15)
        Me.lblDescrTsitati.TabIndex = 373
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
        Me.lblCodIdTsitati.Location = New System.Drawing.Point(24, 394)
        Me.lblCodIdTsitati.Name = "lblCodIdTsitati"
        Me.lblCodIdTsitati.Size = New System.Drawing.Size(146, 15)
        Me.lblCodIdTsitati.TabIndex = 372
        Me.lblCodIdTsitati.Text = "Código Situação Ativação:"
        Me.lblCodIdTsitati.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitati
        '
        Me.txtDescrTsitati.AccessibleDescription = "Situação Ativação"
        Me.txtDescrTsitati.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitati.Enabled = False
        Me.txtDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitati.Location = New System.Drawing.Point(438, 390)
        Me.txtDescrTsitati.MaxLength = 255
        Me.txtDescrTsitati.Name = "txtDescrTsitati"
        Me.txtDescrTsitati.Size = New System.Drawing.Size(244, 23)
        Me.txtDescrTsitati.TabIndex = 371
        '
        'txtCodIdTsitati
        '
        Me.txtCodIdTsitati.AccessibleDescription = "Código Situação Ativação"
        Me.txtCodIdTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitati.Location = New System.Drawing.Point(176, 390)
        Me.txtCodIdTsitati.MaxLength = 2
        Me.txtCodIdTsitati.Name = "txtCodIdTsitati"
        Me.txtCodIdTsitati.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitati.TabIndex = 40
        '
        'txtIdTgrutar
        '
        Me.txtIdTgrutar.Enabled = False
        Me.txtIdTgrutar.Location = New System.Drawing.Point(1007, 362)
        Me.txtIdTgrutar.Name = "txtIdTgrutar"
        Me.txtIdTgrutar.ReadOnly = True
        Me.txtIdTgrutar.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTgrutar.TabIndex = 367
        Me.txtIdTgrutar.TabStop = False
        Me.txtIdTgrutar.Visible = False
        '
        'lblDescrTgrutar
        '
        Me.lblDescrTgrutar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTgrutar.AutoSize = True
        Me.lblDescrTgrutar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTgrutar.Location = New System.Drawing.Point(342, 365)
        Me.lblDescrTgrutar.Name = "lblDescrTgrutar"
        Me.lblDescrTgrutar.Size = New System.Drawing.Size(90, 15)
        Me.lblDescrTgrutar.TabIndex = 366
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
        Me.lblCodIdTgrutar.Location = New System.Drawing.Point(42, 365)
        Me.lblCodIdTgrutar.Name = "lblCodIdTgrutar"
        Me.lblCodIdTgrutar.Size = New System.Drawing.Size(132, 15)
        Me.lblCodIdTgrutar.TabIndex = 365
        Me.lblCodIdTgrutar.Text = "Código Grupo Tarifário:"
        Me.lblCodIdTgrutar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTgrutar
        '
        Me.txtDescrTgrutar.AccessibleDescription = "Grupo Tarifário"
        Me.txtDescrTgrutar.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTgrutar.Enabled = False
        Me.txtDescrTgrutar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTgrutar.Location = New System.Drawing.Point(438, 361)
        Me.txtDescrTgrutar.MaxLength = 50
        Me.txtDescrTgrutar.Name = "txtDescrTgrutar"
        Me.txtDescrTgrutar.Size = New System.Drawing.Size(517, 23)
        Me.txtDescrTgrutar.TabIndex = 364
        '
        'txtCodIdTgrutar
        '
        Me.txtCodIdTgrutar.AccessibleDescription = "Código Grupo Tarifário"
        Me.txtCodIdTgrutar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTgrutar.Location = New System.Drawing.Point(176, 361)
        Me.txtCodIdTgrutar.MaxLength = 4
        Me.txtCodIdTgrutar.Name = "txtCodIdTgrutar"
        Me.txtCodIdTgrutar.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTgrutar.TabIndex = 37
        '
        'txtIdTten
        '
        Me.txtIdTten.Enabled = False
        Me.txtIdTten.Location = New System.Drawing.Point(1007, 333)
        Me.txtIdTten.Name = "txtIdTten"
        Me.txtIdTten.ReadOnly = True
        Me.txtIdTten.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTten.TabIndex = 360
        Me.txtIdTten.TabStop = False
        Me.txtIdTten.Visible = False
        '
        'lblDescrTten
        '
        Me.lblDescrTten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTten.AutoSize = True
        Me.lblDescrTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTten.Location = New System.Drawing.Point(545, 336)
        Me.lblDescrTten.Name = "lblDescrTten"
        Me.lblDescrTten.Size = New System.Drawing.Size(118, 15)
        Me.lblDescrTten.TabIndex = 359
        Me.lblDescrTten.Text = "Descrição da Tensão:"
        Me.lblDescrTten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTten
        '
        Me.txtDescrTten.AccessibleDescription = "Descrição da Tensão"
        Me.txtDescrTten.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTten.Enabled = False
        Me.txtDescrTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTten.Location = New System.Drawing.Point(669, 332)
        Me.txtDescrTten.MaxLength = 255
        Me.txtDescrTten.Name = "txtDescrTten"
        Me.txtDescrTten.Size = New System.Drawing.Size(286, 23)
        Me.txtDescrTten.TabIndex = 356
        '
        'lblTenTten
        '
        Me.lblTenTten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTenTten.AutoSize = True
        Me.lblTenTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTenTten.Location = New System.Drawing.Point(366, 336)
        Me.lblTenTten.Name = "lblTenTten"
        Me.lblTenTten.Size = New System.Drawing.Size(66, 15)
        Me.lblTenTten.TabIndex = 358
        Me.lblTenTten.Text = "Tensão (V):"
        Me.lblTenTten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTenTten
        '
        Me.txtTenTten.AccessibleDescription = "Tensão (V)"
        Me.txtTenTten.BackColor = System.Drawing.SystemColors.Control
        Me.txtTenTten.Enabled = False
        Me.txtTenTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTenTten.Location = New System.Drawing.Point(438, 332)
        Me.txtTenTten.MaxLength = 11
        Me.txtTenTten.Name = "txtTenTten"
        Me.txtTenTten.Size = New System.Drawing.Size(101, 23)
        Me.txtTenTten.TabIndex = 355
        '
        'txtCodIdTten
        '
        Me.txtCodIdTten.AccessibleDescription = "Código Tensão de Fornec."
        Me.txtCodIdTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTten.Location = New System.Drawing.Point(176, 332)
        Me.txtCodIdTten.MaxLength = 3
        Me.txtCodIdTten.Name = "txtCodIdTten"
        Me.txtCodIdTten.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTten.TabIndex = 34
        '
        'lblCodIdTten
        '
        Me.lblCodIdTten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTten.AutoSize = True
        Me.lblCodIdTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTten.Location = New System.Drawing.Point(22, 336)
        Me.lblCodIdTten.Name = "lblCodIdTten"
        Me.lblCodIdTten.Size = New System.Drawing.Size(148, 15)
        Me.lblCodIdTten.TabIndex = 357
        Me.lblCodIdTten.Text = "Código Tensão de Fornec.:"
        Me.lblCodIdTten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtIdTgruten
        '
        Me.txtIdTgruten.Enabled = False
        Me.txtIdTgruten.Location = New System.Drawing.Point(1007, 304)
        Me.txtIdTgruten.Name = "txtIdTgruten"
        Me.txtIdTgruten.ReadOnly = True
        Me.txtIdTgruten.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTgruten.TabIndex = 351
        Me.txtIdTgruten.TabStop = False
        Me.txtIdTgruten.Visible = False
        '
        'lblDescrTgruten
        '
        Me.lblDescrTgruten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTgruten.AutoSize = True
        Me.lblDescrTgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTgruten.Location = New System.Drawing.Point(332, 307)
        Me.lblDescrTgruten.Name = "lblDescrTgruten"
        Me.lblDescrTgruten.Size = New System.Drawing.Size(100, 15)
        Me.lblDescrTgruten.TabIndex = 350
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
        Me.lblCodIdTgruten.Location = New System.Drawing.Point(28, 307)
        Me.lblCodIdTgruten.Name = "lblCodIdTgruten"
        Me.lblCodIdTgruten.Size = New System.Drawing.Size(142, 15)
        Me.lblCodIdTgruten.TabIndex = 349
        Me.lblCodIdTgruten.Text = "Código Grupo de Tensão:"
        Me.lblCodIdTgruten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTgruten
        '
        Me.txtDescrTgruten.AccessibleDescription = "Grupo de Tensão"
        Me.txtDescrTgruten.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTgruten.Enabled = False
        Me.txtDescrTgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTgruten.Location = New System.Drawing.Point(438, 303)
        Me.txtDescrTgruten.MaxLength = 255
        Me.txtDescrTgruten.Name = "txtDescrTgruten"
        Me.txtDescrTgruten.Size = New System.Drawing.Size(517, 23)
        Me.txtDescrTgruten.TabIndex = 348
        '
        'txtCodIdTgruten
        '
        Me.txtCodIdTgruten.AccessibleDescription = "Código Grupo de Tensão"
        Me.txtCodIdTgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTgruten.Location = New System.Drawing.Point(176, 303)
        Me.txtCodIdTgruten.MaxLength = 2
        Me.txtCodIdTgruten.Name = "txtCodIdTgruten"
        Me.txtCodIdTgruten.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTgruten.TabIndex = 31
        '
        'txtIdTfascon
        '
        Me.txtIdTfascon.Enabled = False
        Me.txtIdTfascon.Location = New System.Drawing.Point(1007, 275)
        Me.txtIdTfascon.Name = "txtIdTfascon"
        Me.txtIdTfascon.ReadOnly = True
        Me.txtIdTfascon.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon.TabIndex = 344
        Me.txtIdTfascon.TabStop = False
        Me.txtIdTfascon.Visible = False
        '
        'lblFasesTfascon
        '
        Me.lblFasesTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon.AutoSize = True
        Me.lblFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon.Location = New System.Drawing.Point(658, 278)
        Me.lblFasesTfascon.Name = "lblFasesTfascon"
        Me.lblFasesTfascon.Size = New System.Drawing.Size(103, 15)
        Me.lblFasesTfascon.TabIndex = 343
        Me.lblFasesTfascon.Text = "Quantidade Fases:"
        Me.lblFasesTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon
        '
        Me.txtFasesTfascon.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon.Enabled = False
        Me.txtFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon.Location = New System.Drawing.Point(764, 274)
        Me.txtFasesTfascon.MaxLength = 11
        Me.txtFasesTfascon.Name = "txtFasesTfascon"
        Me.txtFasesTfascon.Size = New System.Drawing.Size(191, 23)
        Me.txtFasesTfascon.TabIndex = 342
        '
        'lblQuantFiosTfascon
        '
        Me.lblQuantFiosTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuantFiosTfascon.AutoSize = True
        Me.lblQuantFiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantFiosTfascon.Location = New System.Drawing.Point(336, 278)
        Me.lblQuantFiosTfascon.Name = "lblQuantFiosTfascon"
        Me.lblQuantFiosTfascon.Size = New System.Drawing.Size(96, 15)
        Me.lblQuantFiosTfascon.TabIndex = 341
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
        Me.lblCodIdTfascon.Location = New System.Drawing.Point(28, 278)
        Me.lblCodIdTfascon.Name = "lblCodIdTfascon"
        Me.lblCodIdTfascon.Size = New System.Drawing.Size(145, 15)
        Me.lblCodIdTfascon.TabIndex = 340
        Me.lblCodIdTfascon.Text = "Código Fases de Conexão:"
        Me.lblCodIdTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuantFiosTfascon
        '
        Me.txtQuantFiosTfascon.AccessibleDescription = "Quantidade Fios"
        Me.txtQuantFiosTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuantFiosTfascon.Enabled = False
        Me.txtQuantFiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantFiosTfascon.Location = New System.Drawing.Point(438, 274)
        Me.txtQuantFiosTfascon.MaxLength = 11
        Me.txtQuantFiosTfascon.Name = "txtQuantFiosTfascon"
        Me.txtQuantFiosTfascon.Size = New System.Drawing.Size(212, 23)
        Me.txtQuantFiosTfascon.TabIndex = 339
        '
        'txtCodIdTfascon
        '
        Me.txtCodIdTfascon.AccessibleDescription = "Código Fases de Conexão"
        Me.txtCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon.Location = New System.Drawing.Point(176, 274)
        Me.txtCodIdTfascon.MaxLength = 4
        Me.txtCodIdTfascon.Name = "txtCodIdTfascon"
        Me.txtCodIdTfascon.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon.TabIndex = 28
        '
        'txtTip_cc
        '
        Me.txtTip_cc.AccessibleDescription = "Código Tipologia Carga Assoc."
        Me.txtTip_cc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTip_cc.Location = New System.Drawing.Point(885, 245)
        Me.txtTip_cc.MaxLength = 20
        Me.txtTip_cc.Name = "txtTip_cc"
        Me.txtTip_cc.Size = New System.Drawing.Size(70, 23)
        Me.txtTip_cc.TabIndex = 27
        '
        'lblTip_cc
        '
        Me.lblTip_cc.AutoSize = True
        Me.lblTip_cc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTip_cc.Location = New System.Drawing.Point(706, 249)
        Me.lblTip_cc.Name = "lblTip_cc"
        Me.lblTip_cc.Size = New System.Drawing.Size(173, 15)
        Me.lblTip_cc.TabIndex = 334
        Me.lblTip_cc.Text = "Código Tipologia Carga Assoc.:"
        '
        'txtIdCnae
        '
        Me.txtIdCnae.Enabled = False
        Me.txtIdCnae.Location = New System.Drawing.Point(1007, 246)
        Me.txtIdCnae.Name = "txtIdCnae"
        Me.txtIdCnae.ReadOnly = True
        Me.txtIdCnae.Size = New System.Drawing.Size(50, 23)
        Me.txtIdCnae.TabIndex = 333
        Me.txtIdCnae.TabStop = False
        Me.txtIdCnae.Visible = False
        '
        'lblDescricaoCnae
        '
        Me.lblDescricaoCnae.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescricaoCnae.AutoSize = True
        Me.lblDescricaoCnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescricaoCnae.Location = New System.Drawing.Point(310, 249)
        Me.lblDescricaoCnae.Name = "lblDescricaoCnae"
        Me.lblDescricaoCnae.Size = New System.Drawing.Size(122, 15)
        Me.lblDescricaoCnae.TabIndex = 332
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
        Me.lblCodigoCnae.Location = New System.Drawing.Point(32, 249)
        Me.lblCodigoCnae.Name = "lblCodigoCnae"
        Me.lblCodigoCnae.Size = New System.Drawing.Size(138, 15)
        Me.lblCodigoCnae.TabIndex = 331
        Me.lblCodigoCnae.Text = "Código Ativ. Econômica:"
        Me.lblCodigoCnae.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescricaoCnae
        '
        Me.txtDescricaoCnae.AccessibleDescription = "Descrição Classe e Subclasse"
        Me.txtDescricaoCnae.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescricaoCnae.Enabled = False
        Me.txtDescricaoCnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricaoCnae.Location = New System.Drawing.Point(438, 245)
        Me.txtDescricaoCnae.MaxLength = 255
        Me.txtDescricaoCnae.Name = "txtDescricaoCnae"
        Me.txtDescricaoCnae.Size = New System.Drawing.Size(262, 23)
        Me.txtDescricaoCnae.TabIndex = 330
        '
        'txtCodigoCnae
        '
        Me.txtCodigoCnae.AccessibleDescription = "Código Ativ. Econômica"
        Me.txtCodigoCnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCnae.Location = New System.Drawing.Point(176, 245)
        Me.txtCodigoCnae.MaxLength = 8
        Me.txtCodigoCnae.Name = "txtCodigoCnae"
        Me.txtCodigoCnae.Size = New System.Drawing.Size(70, 23)
        Me.txtCodigoCnae.TabIndex = 24
        '
        'txtIdTclasubcla
        '
        Me.txtIdTclasubcla.Enabled = False
        Me.txtIdTclasubcla.Location = New System.Drawing.Point(1007, 217)
        Me.txtIdTclasubcla.Name = "txtIdTclasubcla"
        Me.txtIdTclasubcla.ReadOnly = True
        Me.txtIdTclasubcla.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTclasubcla.TabIndex = 326
        Me.txtIdTclasubcla.TabStop = False
        Me.txtIdTclasubcla.Visible = False
        '
        'lblDescrTclasubcla
        '
        Me.lblDescrTclasubcla.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTclasubcla.AutoSize = True
        Me.lblDescrTclasubcla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTclasubcla.Location = New System.Drawing.Point(308, 220)
        Me.lblDescrTclasubcla.Name = "lblDescrTclasubcla"
        Me.lblDescrTclasubcla.Size = New System.Drawing.Size(124, 15)
        Me.lblDescrTclasubcla.TabIndex = 325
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
        Me.lblCodIdTclasubcla.Location = New System.Drawing.Point(22, 220)
        Me.lblCodIdTclasubcla.Name = "lblCodIdTclasubcla"
        Me.lblCodIdTclasubcla.Size = New System.Drawing.Size(148, 15)
        Me.lblCodIdTclasubcla.TabIndex = 324
        Me.lblCodIdTclasubcla.Text = "Código Classe e Subclasse:"
        Me.lblCodIdTclasubcla.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTclasubcla
        '
        Me.txtDescrTclasubcla.AccessibleDescription = "Descrição Classe e Subclasse"
        Me.txtDescrTclasubcla.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTclasubcla.Enabled = False
        Me.txtDescrTclasubcla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTclasubcla.Location = New System.Drawing.Point(438, 216)
        Me.txtDescrTclasubcla.MaxLength = 255
        Me.txtDescrTclasubcla.Name = "txtDescrTclasubcla"
        Me.txtDescrTclasubcla.Size = New System.Drawing.Size(517, 23)
        Me.txtDescrTclasubcla.TabIndex = 323
        '
        'txtCodIdTclasubcla
        '
        Me.txtCodIdTclasubcla.AccessibleDescription = "Código Classe e Subclasse"
        Me.txtCodIdTclasubcla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTclasubcla.Location = New System.Drawing.Point(176, 216)
        Me.txtCodIdTclasubcla.MaxLength = 4
        Me.txtCodIdTclasubcla.Name = "txtCodIdTclasubcla"
        Me.txtCodIdTclasubcla.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTclasubcla.TabIndex = 21
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(14, 210)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(943, 1)
        Me.Panel3.TabIndex = 290
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(14, 145)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(943, 1)
        Me.Panel2.TabIndex = 289
        '
        'txtCep
        '
        Me.txtCep.AccessibleDescription = "CEP"
        Me.txtCep.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCep.Location = New System.Drawing.Point(885, 181)
        Me.txtCep.MaxLength = 8
        Me.txtCep.Name = "txtCep"
        Me.txtCep.Size = New System.Drawing.Size(70, 23)
        Me.txtCep.TabIndex = 20
        '
        'lblCep
        '
        Me.lblCep.AutoSize = True
        Me.lblCep.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCep.Location = New System.Drawing.Point(848, 185)
        Me.lblCep.Name = "lblCep"
        Me.lblCep.Size = New System.Drawing.Size(31, 15)
        Me.lblCep.TabIndex = 314
        Me.lblCep.Text = "CEP:"
        '
        'txtBrr
        '
        Me.txtBrr.AccessibleDescription = "Bairro Unid. Consum.:"
        Me.txtBrr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBrr.Location = New System.Drawing.Point(176, 181)
        Me.txtBrr.MaxLength = 255
        Me.txtBrr.Name = "txtBrr"
        Me.txtBrr.Size = New System.Drawing.Size(474, 23)
        Me.txtBrr.TabIndex = 18
        '
        'lblBrr
        '
        Me.lblBrr.AutoSize = True
        Me.lblBrr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrr.Location = New System.Drawing.Point(47, 185)
        Me.lblBrr.Name = "lblBrr"
        Me.lblBrr.Size = New System.Drawing.Size(123, 15)
        Me.lblBrr.TabIndex = 316
        Me.lblBrr.Text = "Bairro Unid. Consum.:"
        '
        'txtLgrd
        '
        Me.txtLgrd.AccessibleDescription = "Logradouro Unid. Consum."
        Me.txtLgrd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLgrd.Location = New System.Drawing.Point(176, 152)
        Me.txtLgrd.MaxLength = 255
        Me.txtLgrd.Name = "txtLgrd"
        Me.txtLgrd.Size = New System.Drawing.Size(779, 23)
        Me.txtLgrd.TabIndex = 17
        '
        'txtMun
        '
        Me.txtMun.AccessibleDescription = "Municipal Digital"
        Me.txtMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMun.Location = New System.Drawing.Point(764, 181)
        Me.txtMun.MaxLength = 11
        Me.txtMun.Name = "txtMun"
        Me.txtMun.Size = New System.Drawing.Size(70, 23)
        Me.txtMun.TabIndex = 19
        Me.txtMun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMun
        '
        Me.lblMun.AutoSize = True
        Me.lblMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMun.Location = New System.Drawing.Point(658, 185)
        Me.lblMun.Name = "lblMun"
        Me.lblMun.Size = New System.Drawing.Size(100, 15)
        Me.lblMun.TabIndex = 318
        Me.lblMun.Text = "Municipal Digital:"
        '
        'lblLgrd
        '
        Me.lblLgrd.AutoSize = True
        Me.lblLgrd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLgrd.Location = New System.Drawing.Point(16, 156)
        Me.lblLgrd.Name = "lblLgrd"
        Me.lblLgrd.Size = New System.Drawing.Size(154, 15)
        Me.lblLgrd.TabIndex = 312
        Me.lblLgrd.Text = "Logradouro Unid. Consum.:"
        '
        'txtIdConj
        '
        Me.txtIdConj.Enabled = False
        Me.txtIdConj.Location = New System.Drawing.Point(1007, 117)
        Me.txtIdConj.Name = "txtIdConj"
        Me.txtIdConj.ReadOnly = True
        Me.txtIdConj.Size = New System.Drawing.Size(50, 23)
        Me.txtIdConj.TabIndex = 311
        Me.txtIdConj.TabStop = False
        Me.txtIdConj.Visible = False
        '
        'chkSistInteConj
        '
        Me.chkSistInteConj.AutoSize = True
        Me.chkSistInteConj.Enabled = False
        Me.chkSistInteConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistInteConj.Location = New System.Drawing.Point(614, 118)
        Me.chkSistInteConj.Name = "chkSistInteConj"
        Me.chkSistInteConj.Size = New System.Drawing.Size(192, 19)
        Me.chkSistInteConj.TabIndex = 309
        Me.chkSistInteConj.Text = "Pertence ao Sistema Interligado"
        '
        'chkSistSsubtConj
        '
        Me.chkSistSsubtConj.AutoSize = True
        Me.chkSistSsubtConj.Enabled = False
        Me.chkSistSsubtConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistSsubtConj.Location = New System.Drawing.Point(812, 118)
        Me.chkSistSsubtConj.Name = "chkSistSsubtConj"
        Me.chkSistSsubtConj.Size = New System.Drawing.Size(143, 19)
        Me.chkSistSsubtConj.TabIndex = 310
        Me.chkSistSsubtConj.Text = "Conjunto Subterrâneo"
        '
        'lblNomConj
        '
        Me.lblNomConj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomConj.AutoSize = True
        Me.lblNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomConj.Location = New System.Drawing.Point(319, 120)
        Me.lblNomConj.Name = "lblNomConj"
        Me.lblNomConj.Size = New System.Drawing.Size(113, 15)
        Me.lblNomConj.TabIndex = 308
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
        Me.lblCodIdConj.Location = New System.Drawing.Point(51, 120)
        Me.lblCodIdConj.Name = "lblCodIdConj"
        Me.lblCodIdConj.Size = New System.Drawing.Size(119, 15)
        Me.lblCodIdConj.TabIndex = 307
        Me.lblCodIdConj.Text = "Código do Conjunto:"
        Me.lblCodIdConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomConj
        '
        Me.txtNomConj.AccessibleDescription = "Nome do Conjunto"
        Me.txtNomConj.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomConj.Enabled = False
        Me.txtNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomConj.Location = New System.Drawing.Point(438, 116)
        Me.txtNomConj.MaxLength = 255
        Me.txtNomConj.Name = "txtNomConj"
        Me.txtNomConj.Size = New System.Drawing.Size(170, 23)
        Me.txtNomConj.TabIndex = 306
        '
        'txtCodIdConj
        '
        Me.txtCodIdConj.AccessibleDescription = "Código do Conjunto"
        Me.txtCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdConj.Location = New System.Drawing.Point(176, 116)
        Me.txtCodIdConj.MaxLength = 2
        Me.txtCodIdConj.Name = "txtCodIdConj"
        Me.txtCodIdConj.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdConj.TabIndex = 14
        '
        'txtIdSub
        '
        Me.txtIdSub.Enabled = False
        Me.txtIdSub.Location = New System.Drawing.Point(1007, 88)
        Me.txtIdSub.Name = "txtIdSub"
        Me.txtIdSub.ReadOnly = True
        Me.txtIdSub.Size = New System.Drawing.Size(50, 23)
        Me.txtIdSub.TabIndex = 302
        Me.txtIdSub.TabStop = False
        Me.txtIdSub.Visible = False
        '
        'lblNomSub
        '
        Me.lblNomSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomSub.AutoSize = True
        Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomSub.Location = New System.Drawing.Point(326, 91)
        Me.lblNomSub.Name = "lblNomSub"
        Me.lblNomSub.Size = New System.Drawing.Size(106, 15)
        Me.lblNomSub.TabIndex = 301
        Me.lblNomSub.Text = "Nome Subestação:"
        Me.lblNomSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdSub
        '
        Me.lblCodIdSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdSub.AutoSize = True
        Me.lblCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdSub.Location = New System.Drawing.Point(58, 91)
        Me.lblCodIdSub.Name = "lblCodIdSub"
        Me.lblCodIdSub.Size = New System.Drawing.Size(112, 15)
        Me.lblCodIdSub.TabIndex = 300
        Me.lblCodIdSub.Text = "Código Subestação:"
        Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomSub
        '
        Me.txtNomSub.AccessibleDescription = "Nome Subestação"
        Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomSub.Enabled = False
        Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomSub.Location = New System.Drawing.Point(438, 87)
        Me.txtNomSub.MaxLength = 255
        Me.txtNomSub.Name = "txtNomSub"
        Me.txtNomSub.Size = New System.Drawing.Size(517, 23)
        Me.txtNomSub.TabIndex = 299
        '
        'txtCodIdSub
        '
        Me.txtCodIdSub.AccessibleDescription = "Código Subestação"
        Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSub.Location = New System.Drawing.Point(176, 87)
        Me.txtCodIdSub.MaxLength = 20
        Me.txtCodIdSub.Name = "txtCodIdSub"
        Me.txtCodIdSub.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdSub.TabIndex = 11
        '
        'txtIdCtat
        '
        Me.txtIdCtat.Enabled = False
        Me.txtIdCtat.Location = New System.Drawing.Point(1063, 59)
        Me.txtIdCtat.Name = "txtIdCtat"
        Me.txtIdCtat.ReadOnly = True
        Me.txtIdCtat.Size = New System.Drawing.Size(50, 23)
        Me.txtIdCtat.TabIndex = 295
        Me.txtIdCtat.TabStop = False
        Me.txtIdCtat.Visible = False
        '
        'lblNomCtat
        '
        Me.lblNomCtat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCtat.AutoSize = True
        Me.lblNomCtat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomCtat.Location = New System.Drawing.Point(575, 62)
        Me.lblNomCtat.Name = "lblNomCtat"
        Me.lblNomCtat.Size = New System.Drawing.Size(88, 15)
        Me.lblNomCtat.TabIndex = 294
        Me.lblNomCtat.Text = "Nome Circuito:"
        Me.lblNomCtat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdCtat
        '
        Me.lblCodIdCtat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdCtat.AutoSize = True
        Me.lblCodIdCtat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdCtat.Location = New System.Drawing.Point(315, 62)
        Me.lblCodIdCtat.Name = "lblCodIdCtat"
        Me.lblCodIdCtat.Size = New System.Drawing.Size(117, 15)
        Me.lblCodIdCtat.TabIndex = 293
        Me.lblCodIdCtat.Text = "Circuito Alta Tensão:"
        Me.lblCodIdCtat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomCtat
        '
        Me.txtNomCtat.AccessibleDescription = "Descrição Esquema Ligação"
        Me.txtNomCtat.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomCtat.Enabled = False
        Me.txtNomCtat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomCtat.Location = New System.Drawing.Point(669, 58)
        Me.txtNomCtat.MaxLength = 255
        Me.txtNomCtat.Name = "txtNomCtat"
        Me.txtNomCtat.Size = New System.Drawing.Size(286, 23)
        Me.txtNomCtat.TabIndex = 292
        '
        'txtCodIdCtat
        '
        Me.txtCodIdCtat.AccessibleDescription = "Código Circuito Alta Tensão"
        Me.txtCodIdCtat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdCtat.Location = New System.Drawing.Point(438, 58)
        Me.txtCodIdCtat.MaxLength = 20
        Me.txtCodIdCtat.Name = "txtCodIdCtat"
        Me.txtCodIdCtat.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdCtat.TabIndex = 8
        '
        'txtIdPonnot
        '
        Me.txtIdPonnot.Enabled = False
        Me.txtIdPonnot.Location = New System.Drawing.Point(1007, 58)
        Me.txtIdPonnot.Name = "txtIdPonnot"
        Me.txtIdPonnot.ReadOnly = True
        Me.txtIdPonnot.Size = New System.Drawing.Size(50, 23)
        Me.txtIdPonnot.TabIndex = 278
        Me.txtIdPonnot.TabStop = False
        Me.txtIdPonnot.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(14, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(943, 1)
        Me.Panel1.TabIndex = 288
        '
        'txtCeg
        '
        Me.txtCeg.AccessibleDescription = "Código Empr. Geração (CEG)"
        Me.txtCeg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCeg.Location = New System.Drawing.Point(885, 22)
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
        Me.lblCeg.Location = New System.Drawing.Point(717, 26)
        Me.lblCeg.Name = "lblCeg"
        Me.lblCeg.Size = New System.Drawing.Size(162, 15)
        Me.lblCeg.TabIndex = 187
        Me.lblCeg.Text = "Código Empr. Geração (CEG):"
        Me.lblCeg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac
        '
        Me.txtPac.AccessibleDescription = "Ponto Acopl. Comum Elétrico"
        Me.txtPac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac.Location = New System.Drawing.Point(641, 22)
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
        Me.lblPac.Location = New System.Drawing.Point(467, 26)
        Me.lblPac.Name = "lblPac"
        Me.lblPac.Size = New System.Drawing.Size(168, 15)
        Me.lblPac.TabIndex = 185
        Me.lblPac.Text = "Ponto Acopl. Comum Elétrico:"
        Me.lblPac.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodidPonnot
        '
        Me.lblCodidPonnot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodidPonnot.AutoSize = True
        Me.lblCodidPonnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodidPonnot.Location = New System.Drawing.Point(42, 62)
        Me.lblCodidPonnot.Name = "lblCodidPonnot"
        Me.lblCodidPonnot.Size = New System.Drawing.Size(128, 15)
        Me.lblCodidPonnot.TabIndex = 182
        Me.lblCodidPonnot.Text = "Código Ponto Notável:"
        Me.lblCodidPonnot.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(391, 22)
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
        Me.lblDist.Location = New System.Drawing.Point(252, 26)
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
        Me.lblCod_id.Location = New System.Drawing.Point(51, 26)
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
        Me.txtCod_id.Location = New System.Drawing.Point(176, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(917, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 277
        Me.txtId.TabStop = False
        '
        'btLimparAreaLocalizacao
        '
        Me.btLimparAreaLocalizacao.Image = CType(resources.GetObject("btLimparAreaLocalizacao.Image"), System.Drawing.Image)
        Me.btLimparAreaLocalizacao.Location = New System.Drawing.Point(272, 419)
        Me.btLimparAreaLocalizacao.Name = "btLimparAreaLocalizacao"
        Me.btLimparAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparAreaLocalizacao.TabIndex = 46
        Me.btLimparAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'btLocalizaAreaLocalizacao
        '
        Me.btLocalizaAreaLocalizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaAreaLocalizacao.Image = My.Resources.Resources.search1
        Me.btLocalizaAreaLocalizacao.Location = New System.Drawing.Point(249, 419)
        Me.btLocalizaAreaLocalizacao.Name = "btLocalizaAreaLocalizacao"
        Me.btLocalizaAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaAreaLocalizacao.TabIndex = 45
        Me.btLocalizaAreaLocalizacao.UseVisualStyleBackColor = True
        '
        'btLimparSituacaoAtivacao
        '
        Me.btLimparSituacaoAtivacao.Image = CType(resources.GetObject("btLimparSituacaoAtivacao.Image"), System.Drawing.Image)
        Me.btLimparSituacaoAtivacao.Location = New System.Drawing.Point(272, 390)
        Me.btLimparSituacaoAtivacao.Name = "btLimparSituacaoAtivacao"
        Me.btLimparSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoAtivacao.TabIndex = 42
        Me.btLimparSituacaoAtivacao.UseVisualStyleBackColor = True
        '
        'btLocalizaSituacaoAtivacao
        '
        Me.btLocalizaSituacaoAtivacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoAtivacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoAtivacao.Location = New System.Drawing.Point(249, 390)
        Me.btLocalizaSituacaoAtivacao.Name = "btLocalizaSituacaoAtivacao"
        Me.btLocalizaSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoAtivacao.TabIndex = 41
        Me.btLocalizaSituacaoAtivacao.UseVisualStyleBackColor = True
        '
        'btLimparGrupoTarifario
        '
        Me.btLimparGrupoTarifario.Image = CType(resources.GetObject("btLimparGrupoTarifario.Image"), System.Drawing.Image)
        Me.btLimparGrupoTarifario.Location = New System.Drawing.Point(272, 361)
        Me.btLimparGrupoTarifario.Name = "btLimparGrupoTarifario"
        Me.btLimparGrupoTarifario.Size = New System.Drawing.Size(23, 23)
        Me.btLimparGrupoTarifario.TabIndex = 39
        Me.btLimparGrupoTarifario.UseVisualStyleBackColor = True
        '
        'btLocalizaGrupoTarifario
        '
        Me.btLocalizaGrupoTarifario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaGrupoTarifario.Image = My.Resources.Resources.search1
        Me.btLocalizaGrupoTarifario.Location = New System.Drawing.Point(249, 361)
        Me.btLocalizaGrupoTarifario.Name = "btLocalizaGrupoTarifario"
        Me.btLocalizaGrupoTarifario.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaGrupoTarifario.TabIndex = 38
        Me.btLocalizaGrupoTarifario.UseVisualStyleBackColor = True
        '
        'btLimparTensao
        '
        Me.btLimparTensao.Image = CType(resources.GetObject("btLimparTensao.Image"), System.Drawing.Image)
        Me.btLimparTensao.Location = New System.Drawing.Point(272, 332)
        Me.btLimparTensao.Name = "btLimparTensao"
        Me.btLimparTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTensao.TabIndex = 36
        Me.btLimparTensao.UseVisualStyleBackColor = True
        '
        'btLocalizaTensao
        '
        Me.btLocalizaTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTensao.Image = My.Resources.Resources.search1
        Me.btLocalizaTensao.Location = New System.Drawing.Point(249, 332)
        Me.btLocalizaTensao.Name = "btLocalizaTensao"
        Me.btLocalizaTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTensao.TabIndex = 35
        Me.btLocalizaTensao.UseVisualStyleBackColor = True
        '
        'btLimparGrupoTensao
        '
        Me.btLimparGrupoTensao.Image = CType(resources.GetObject("btLimparGrupoTensao.Image"), System.Drawing.Image)
        Me.btLimparGrupoTensao.Location = New System.Drawing.Point(272, 303)
        Me.btLimparGrupoTensao.Name = "btLimparGrupoTensao"
        Me.btLimparGrupoTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparGrupoTensao.TabIndex = 33
        Me.btLimparGrupoTensao.UseVisualStyleBackColor = True
        '
        'btLocalizaGrupoTensao
        '
        Me.btLocalizaGrupoTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaGrupoTensao.Image = My.Resources.Resources.search1
        Me.btLocalizaGrupoTensao.Location = New System.Drawing.Point(249, 303)
        Me.btLocalizaGrupoTensao.Name = "btLocalizaGrupoTensao"
        Me.btLocalizaGrupoTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaGrupoTensao.TabIndex = 32
        Me.btLocalizaGrupoTensao.UseVisualStyleBackColor = True
        '
        'btLimparFasesConexao
        '
        Me.btLimparFasesConexao.Image = CType(resources.GetObject("btLimparFasesConexao.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao.Location = New System.Drawing.Point(272, 274)
        Me.btLimparFasesConexao.Name = "btLimparFasesConexao"
        Me.btLimparFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao.TabIndex = 30
        Me.btLimparFasesConexao.UseVisualStyleBackColor = True
        '
        'btLocalizaFasesConexao
        '
        Me.btLocalizaFasesConexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao.Location = New System.Drawing.Point(249, 274)
        Me.btLocalizaFasesConexao.Name = "btLocalizaFasesConexao"
        Me.btLocalizaFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao.TabIndex = 29
        Me.btLocalizaFasesConexao.UseVisualStyleBackColor = True
        '
        'btLimparAtividadeEconomica
        '
        Me.btLimparAtividadeEconomica.Image = CType(resources.GetObject("btLimparAtividadeEconomica.Image"), System.Drawing.Image)
        Me.btLimparAtividadeEconomica.Location = New System.Drawing.Point(272, 245)
        Me.btLimparAtividadeEconomica.Name = "btLimparAtividadeEconomica"
        Me.btLimparAtividadeEconomica.Size = New System.Drawing.Size(23, 23)
        Me.btLimparAtividadeEconomica.TabIndex = 26
        Me.btLimparAtividadeEconomica.UseVisualStyleBackColor = True
        '
        'btLocalizaAtividadeEconomica
        '
        Me.btLocalizaAtividadeEconomica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaAtividadeEconomica.Image = My.Resources.Resources.search1
        Me.btLocalizaAtividadeEconomica.Location = New System.Drawing.Point(249, 245)
        Me.btLocalizaAtividadeEconomica.Name = "btLocalizaAtividadeEconomica"
        Me.btLocalizaAtividadeEconomica.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaAtividadeEconomica.TabIndex = 25
        Me.btLocalizaAtividadeEconomica.UseVisualStyleBackColor = True
        '
        'btLimparClasse_Subclasse
        '
        Me.btLimparClasse_Subclasse.Image = CType(resources.GetObject("btLimparClasse_Subclasse.Image"), System.Drawing.Image)
        Me.btLimparClasse_Subclasse.Location = New System.Drawing.Point(272, 216)
        Me.btLimparClasse_Subclasse.Name = "btLimparClasse_Subclasse"
        Me.btLimparClasse_Subclasse.Size = New System.Drawing.Size(23, 23)
        Me.btLimparClasse_Subclasse.TabIndex = 23
        Me.btLimparClasse_Subclasse.UseVisualStyleBackColor = True
        '
        'btLocalizaClasse_Subclasse
        '
        Me.btLocalizaClasse_Subclasse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaClasse_Subclasse.Image = My.Resources.Resources.search1
        Me.btLocalizaClasse_Subclasse.Location = New System.Drawing.Point(249, 216)
        Me.btLocalizaClasse_Subclasse.Name = "btLocalizaClasse_Subclasse"
        Me.btLocalizaClasse_Subclasse.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaClasse_Subclasse.TabIndex = 22
        Me.btLocalizaClasse_Subclasse.UseVisualStyleBackColor = True
        '
        'btLimparConjunto
        '
        Me.btLimparConjunto.Image = CType(resources.GetObject("btLimparConjunto.Image"), System.Drawing.Image)
        Me.btLimparConjunto.Location = New System.Drawing.Point(272, 116)
        Me.btLimparConjunto.Name = "btLimparConjunto"
        Me.btLimparConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLimparConjunto.TabIndex = 16
        Me.btLimparConjunto.UseVisualStyleBackColor = True
        '
        'btLocalizaConjunto
        '
        Me.btLocalizaConjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaConjunto.Image = My.Resources.Resources.search1
        Me.btLocalizaConjunto.Location = New System.Drawing.Point(249, 116)
        Me.btLocalizaConjunto.Name = "btLocalizaConjunto"
        Me.btLocalizaConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaConjunto.TabIndex = 15
        Me.btLocalizaConjunto.UseVisualStyleBackColor = True
        '
        'btLimparSubestacao
        '
        Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
        Me.btLimparSubestacao.Location = New System.Drawing.Point(272, 87)
        Me.btLimparSubestacao.Name = "btLimparSubestacao"
        Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubestacao.TabIndex = 13
        Me.btLimparSubestacao.UseVisualStyleBackColor = True
        '
        'btLocalizaSubestacao
        '
        Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSubestacao.Location = New System.Drawing.Point(249, 87)
        Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
        Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubestacao.TabIndex = 12
        Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
        '
        'btLimparCircuitoAltaTensa
        '
        Me.btLimparCircuitoAltaTensa.Image = CType(resources.GetObject("btLimparCircuitoAltaTensa.Image"), System.Drawing.Image)
        Me.btLimparCircuitoAltaTensa.Location = New System.Drawing.Point(534, 58)
        Me.btLimparCircuitoAltaTensa.Name = "btLimparCircuitoAltaTensa"
        Me.btLimparCircuitoAltaTensa.Size = New System.Drawing.Size(23, 23)
        Me.btLimparCircuitoAltaTensa.TabIndex = 10
        Me.btLimparCircuitoAltaTensa.UseVisualStyleBackColor = True
        '
        'btLocalizaCircuitoAltaTensao
        '
        Me.btLocalizaCircuitoAltaTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaCircuitoAltaTensao.Image = My.Resources.Resources.search1
        Me.btLocalizaCircuitoAltaTensao.Location = New System.Drawing.Point(510, 58)
        Me.btLocalizaCircuitoAltaTensao.Name = "btLocalizaCircuitoAltaTensao"
        Me.btLocalizaCircuitoAltaTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaCircuitoAltaTensao.TabIndex = 9
        Me.btLocalizaCircuitoAltaTensao.UseVisualStyleBackColor = True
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
        'btLocalizaPontoNotavel
        '
        Me.btLocalizaPontoNotavel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPontoNotavel.Image = My.Resources.Resources.search1
        Me.btLocalizaPontoNotavel.Location = New System.Drawing.Point(249, 58)
        Me.btLocalizaPontoNotavel.Name = "btLocalizaPontoNotavel"
        Me.btLocalizaPontoNotavel.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPontoNotavel.TabIndex = 6
        Me.btLocalizaPontoNotavel.UseVisualStyleBackColor = True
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
        'frmCadastroUnidadeConsumidoraAltaTensao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 716)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroUnidadeConsumidoraAltaTensao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro - Unidade Consumidora de Alta Tensão"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
