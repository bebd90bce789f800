Partial Class frmCadastroUnidadeGeradoraMediaTensao
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroUnidadeGeradoraMediaTensao))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btNovo = New System.Windows.Forms.ToolStripButton
        Me.btSalvar = New System.Windows.Forms.ToolStripButton
        Me.btExcluir = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btFechar = New System.Windows.Forms.ToolStripButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtDem_01 = New System.Windows.Forms.TextBox
        Me.txtDem_10 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDem_04 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDem_09 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDem_03 = New System.Windows.Forms.TextBox
        Me.txtDem_08 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtDem_11 = New System.Windows.Forms.TextBox
        Me.txtDem_02 = New System.Windows.Forms.TextBox
        Me.txtDem_05 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtDem_07 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtDem_12 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtDem_06 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtEne_01 = New System.Windows.Forms.TextBox
        Me.txtEne_10 = New System.Windows.Forms.TextBox
        Me.lblEne_09 = New System.Windows.Forms.Label
        Me.txtEne_04 = New System.Windows.Forms.TextBox
        Me.lblEne_08 = New System.Windows.Forms.Label
        Me.txtEne_09 = New System.Windows.Forms.TextBox
        Me.lblEne_04 = New System.Windows.Forms.Label
        Me.lblEne_10 = New System.Windows.Forms.Label
        Me.lblEne_05 = New System.Windows.Forms.Label
        Me.txtEne_03 = New System.Windows.Forms.TextBox
        Me.txtEne_08 = New System.Windows.Forms.TextBox
        Me.lblEne_11 = New System.Windows.Forms.Label
        Me.lblEne_03 = New System.Windows.Forms.Label
        Me.lblEne_01 = New System.Windows.Forms.Label
        Me.txtEne_11 = New System.Windows.Forms.TextBox
        Me.txtEne_02 = New System.Windows.Forms.TextBox
        Me.txtEne_05 = New System.Windows.Forms.TextBox
        Me.lblEne_12 = New System.Windows.Forms.Label
        Me.txtEne_07 = New System.Windows.Forms.TextBox
        Me.lblEne_06 = New System.Windows.Forms.Label
        Me.txtEne_12 = New System.Windows.Forms.TextBox
        Me.lblEne_02 = New System.Windows.Forms.Label
        Me.txtEne_06 = New System.Windows.Forms.TextBox
        Me.lblEne_07 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btLimparTSITATI = New System.Windows.Forms.Button
        Me.btPesquisarTSITATI = New System.Windows.Forms.Button
        Me.btLimparTensaoFornecimento = New System.Windows.Forms.Button
        Me.btPesquisarTensaoFornecimento = New System.Windows.Forms.Button
        Me.btLimparGrupoTensao = New System.Windows.Forms.Button
        Me.btPesquisarGrupoTensao = New System.Windows.Forms.Button
        Me.btLimparTFASCON = New System.Windows.Forms.Button
        Me.btPesquisarTFASCON = New System.Windows.Forms.Button
        Me.btLimparCnae = New System.Windows.Forms.Button
        Me.btPesquisarCnae = New System.Windows.Forms.Button
        Me.btLimparCONJ = New System.Windows.Forms.Button
        Me.btPesquisarCONJ = New System.Windows.Forms.Button
        Me.btLimparSUB = New System.Windows.Forms.Button
        Me.btPesquisarSUB = New System.Windows.Forms.Button
        Me.btLimparUNTRS = New System.Windows.Forms.Button
        Me.btPesquisarUNTRS = New System.Windows.Forms.Button
        Me.btLimparCTMT = New System.Windows.Forms.Button
        Me.btPesquisarCTMT = New System.Windows.Forms.Button
        Me.btLimparPONNOT1 = New System.Windows.Forms.Button
        Me.btPesquisarPONNOT1 = New System.Windows.Forms.Button
        Me.lblDic = New System.Windows.Forms.Label
        Me.txtDic = New System.Windows.Forms.TextBox
        Me.lblFic = New System.Windows.Forms.Label
        Me.txtFic = New System.Windows.Forms.TextBox
        Me.txtDescr = New System.Windows.Forms.TextBox
        Me.lblDescr = New System.Windows.Forms.Label
        Me.lblPot_cont = New System.Windows.Forms.Label
        Me.lblPot_inst = New System.Windows.Forms.Label
        Me.txtPot_cont = New System.Windows.Forms.TextBox
        Me.lblDat_con = New System.Windows.Forms.Label
        Me.txtPot_inst = New System.Windows.Forms.TextBox
        Me.txtDat_con = New System.Windows.Forms.TextBox
        Me.txtDs_tsitati = New System.Windows.Forms.TextBox
        Me.lblId_tsitati = New System.Windows.Forms.Label
        Me.txtSit_ativ = New System.Windows.Forms.TextBox
        Me.lblDs_tten = New System.Windows.Forms.Label
        Me.txtId_tsitati = New System.Windows.Forms.TextBox
        Me.txtDs_tten = New System.Windows.Forms.TextBox
        Me.lblTen_forn = New System.Windows.Forms.Label
        Me.txtTen_tten = New System.Windows.Forms.TextBox
        Me.lblId_tten = New System.Windows.Forms.Label
        Me.txtTen_forn = New System.Windows.Forms.TextBox
        Me.txtId_tten = New System.Windows.Forms.TextBox
        Me.txtDs_tgruten = New System.Windows.Forms.TextBox
        Me.lblId_tgruten = New System.Windows.Forms.Label
        Me.txtGru_ten = New System.Windows.Forms.TextBox
        Me.lblFases_tfascon = New System.Windows.Forms.Label
        Me.txtId_tgruten = New System.Windows.Forms.TextBox
        Me.lblQuant_fios_tfascon = New System.Windows.Forms.Label
        Me.txtFases_tfascon = New System.Windows.Forms.TextBox
        Me.txtQuant_fios_tfascon = New System.Windows.Forms.TextBox
        Me.txtCod_id = New System.Windows.Forms.TextBox
        Me.txtFas_con = New System.Windows.Forms.TextBox
        Me.lblCod_id = New System.Windows.Forms.Label
        Me.txtId_ponnot = New System.Windows.Forms.TextBox
        Me.lblId_ponnot = New System.Windows.Forms.Label
        Me.txtId_tfascon = New System.Windows.Forms.TextBox
        Me.txtPn_con = New System.Windows.Forms.TextBox
        Me.lblId_tfascon = New System.Windows.Forms.Label
        Me.txtDist = New System.Windows.Forms.TextBox
        Me.lblDist = New System.Windows.Forms.Label
        Me.txtPac = New System.Windows.Forms.TextBox
        Me.lblPac = New System.Windows.Forms.Label
        Me.txtDs_cnae = New System.Windows.Forms.TextBox
        Me.txtCeg = New System.Windows.Forms.TextBox
        Me.lblCeg = New System.Windows.Forms.Label
        Me.txtCnae = New System.Windows.Forms.TextBox
        Me.txtId_ctmt = New System.Windows.Forms.TextBox
        Me.lblId_ctmt = New System.Windows.Forms.Label
        Me.txtCtmt = New System.Windows.Forms.TextBox
        Me.txtDs_ctmt = New System.Windows.Forms.TextBox
        Me.txtId_cnae = New System.Windows.Forms.TextBox
        Me.txtId_untrs = New System.Windows.Forms.TextBox
        Me.lblId_untrs = New System.Windows.Forms.Label
        Me.lblId_cnae = New System.Windows.Forms.Label
        Me.txtUni_tr_s = New System.Windows.Forms.TextBox
        Me.txtId_sub = New System.Windows.Forms.TextBox
        Me.lblId_sub = New System.Windows.Forms.Label
        Me.txtCep = New System.Windows.Forms.TextBox
        Me.txtSub = New System.Windows.Forms.TextBox
        Me.lblCep = New System.Windows.Forms.Label
        Me.txtDs_sub = New System.Windows.Forms.TextBox
        Me.txtId_conj = New System.Windows.Forms.TextBox
        Me.lblId_conj = New System.Windows.Forms.Label
        Me.txtBrr = New System.Windows.Forms.TextBox
        Me.txtConj = New System.Windows.Forms.TextBox
        Me.lblBrr = New System.Windows.Forms.Label
        Me.txtDs_conj = New System.Windows.Forms.TextBox
        Me.txtLgrd = New System.Windows.Forms.TextBox
        Me.txtMun = New System.Windows.Forms.TextBox
        Me.lblMun = New System.Windows.Forms.Label
        Me.lblLgrd = New System.Windows.Forms.Label
        Me.txtId = New System.Windows.Forms.TextBox
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(818, 54)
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
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.btLimparTSITATI)
        Me.GroupBox1.Controls.Add(Me.btPesquisarTSITATI)
        Me.GroupBox1.Controls.Add(Me.btLimparTensaoFornecimento)
        Me.GroupBox1.Controls.Add(Me.btPesquisarTensaoFornecimento)
        Me.GroupBox1.Controls.Add(Me.btLimparGrupoTensao)
        Me.GroupBox1.Controls.Add(Me.btPesquisarGrupoTensao)
        Me.GroupBox1.Controls.Add(Me.btLimparTFASCON)
        Me.GroupBox1.Controls.Add(Me.btPesquisarTFASCON)
        Me.GroupBox1.Controls.Add(Me.btLimparCnae)
        Me.GroupBox1.Controls.Add(Me.btPesquisarCnae)
        Me.GroupBox1.Controls.Add(Me.btLimparCONJ)
        Me.GroupBox1.Controls.Add(Me.btPesquisarCONJ)
        Me.GroupBox1.Controls.Add(Me.btLimparSUB)
        Me.GroupBox1.Controls.Add(Me.btPesquisarSUB)
        Me.GroupBox1.Controls.Add(Me.btLimparUNTRS)
        Me.GroupBox1.Controls.Add(Me.btPesquisarUNTRS)
        Me.GroupBox1.Controls.Add(Me.btLimparCTMT)
        Me.GroupBox1.Controls.Add(Me.btPesquisarCTMT)
        Me.GroupBox1.Controls.Add(Me.btLimparPONNOT1)
        Me.GroupBox1.Controls.Add(Me.btPesquisarPONNOT1)
        Me.GroupBox1.Controls.Add(Me.lblDic)
        Me.GroupBox1.Controls.Add(Me.txtDic)
        Me.GroupBox1.Controls.Add(Me.lblFic)
        Me.GroupBox1.Controls.Add(Me.txtFic)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.lblPot_cont)
        Me.GroupBox1.Controls.Add(Me.lblPot_inst)
        Me.GroupBox1.Controls.Add(Me.txtPot_cont)
        Me.GroupBox1.Controls.Add(Me.lblDat_con)
        Me.GroupBox1.Controls.Add(Me.txtPot_inst)
        Me.GroupBox1.Controls.Add(Me.txtDat_con)
        Me.GroupBox1.Controls.Add(Me.txtDs_tsitati)
        Me.GroupBox1.Controls.Add(Me.lblId_tsitati)
        Me.GroupBox1.Controls.Add(Me.txtSit_ativ)
        Me.GroupBox1.Controls.Add(Me.lblDs_tten)
        Me.GroupBox1.Controls.Add(Me.txtId_tsitati)
        Me.GroupBox1.Controls.Add(Me.txtDs_tten)
        Me.GroupBox1.Controls.Add(Me.lblTen_forn)
        Me.GroupBox1.Controls.Add(Me.txtTen_tten)
        Me.GroupBox1.Controls.Add(Me.lblId_tten)
        Me.GroupBox1.Controls.Add(Me.txtTen_forn)
        Me.GroupBox1.Controls.Add(Me.txtId_tten)
        Me.GroupBox1.Controls.Add(Me.txtDs_tgruten)
        Me.GroupBox1.Controls.Add(Me.lblId_tgruten)
        Me.GroupBox1.Controls.Add(Me.txtGru_ten)
        Me.GroupBox1.Controls.Add(Me.lblFases_tfascon)
        Me.GroupBox1.Controls.Add(Me.txtId_tgruten)
        Me.GroupBox1.Controls.Add(Me.lblQuant_fios_tfascon)
        Me.GroupBox1.Controls.Add(Me.txtFases_tfascon)
        Me.GroupBox1.Controls.Add(Me.txtQuant_fios_tfascon)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Controls.Add(Me.txtFas_con)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtId_ponnot)
        Me.GroupBox1.Controls.Add(Me.lblId_ponnot)
        Me.GroupBox1.Controls.Add(Me.txtId_tfascon)
        Me.GroupBox1.Controls.Add(Me.txtPn_con)
        Me.GroupBox1.Controls.Add(Me.lblId_tfascon)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.txtPac)
        Me.GroupBox1.Controls.Add(Me.lblPac)
        Me.GroupBox1.Controls.Add(Me.txtDs_cnae)
        Me.GroupBox1.Controls.Add(Me.txtCeg)
        Me.GroupBox1.Controls.Add(Me.lblCeg)
        Me.GroupBox1.Controls.Add(Me.txtCnae)
        Me.GroupBox1.Controls.Add(Me.txtId_ctmt)
        Me.GroupBox1.Controls.Add(Me.lblId_ctmt)
        Me.GroupBox1.Controls.Add(Me.txtCtmt)
        Me.GroupBox1.Controls.Add(Me.txtDs_ctmt)
        Me.GroupBox1.Controls.Add(Me.txtId_cnae)
        Me.GroupBox1.Controls.Add(Me.txtId_untrs)
        Me.GroupBox1.Controls.Add(Me.lblId_untrs)
        Me.GroupBox1.Controls.Add(Me.lblId_cnae)
        Me.GroupBox1.Controls.Add(Me.txtUni_tr_s)
        Me.GroupBox1.Controls.Add(Me.txtId_sub)
        Me.GroupBox1.Controls.Add(Me.lblId_sub)
        Me.GroupBox1.Controls.Add(Me.txtCep)
        Me.GroupBox1.Controls.Add(Me.txtSub)
        Me.GroupBox1.Controls.Add(Me.lblCep)
        Me.GroupBox1.Controls.Add(Me.txtDs_sub)
        Me.GroupBox1.Controls.Add(Me.txtId_conj)
        Me.GroupBox1.Controls.Add(Me.lblId_conj)
        Me.GroupBox1.Controls.Add(Me.txtBrr)
        Me.GroupBox1.Controls.Add(Me.txtConj)
        Me.GroupBox1.Controls.Add(Me.lblBrr)
        Me.GroupBox1.Controls.Add(Me.txtDs_conj)
        Me.GroupBox1.Controls.Add(Me.txtLgrd)
        Me.GroupBox1.Controls.Add(Me.txtMun)
        Me.GroupBox1.Controls.Add(Me.lblMun)
        Me.GroupBox1.Controls.Add(Me.lblLgrd)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(794, 660)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados da Unidade Geradora de Média Tensão"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(10, 471)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(776, 121)
        Me.TabControl1.TabIndex = 88
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtDem_01)
        Me.TabPage1.Controls.Add(Me.txtDem_10)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtDem_04)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtDem_09)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtDem_03)
        Me.TabPage1.Controls.Add(Me.txtDem_08)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtDem_11)
        Me.TabPage1.Controls.Add(Me.txtDem_02)
        Me.TabPage1.Controls.Add(Me.txtDem_05)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.txtDem_07)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.txtDem_12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.txtDem_06)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(768, 93)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Demanda Ativa Máxima Medida (kW)"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtDem_01
        '
        Me.txtDem_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_01.Location = New System.Drawing.Point(180, 6)
        Me.txtDem_01.Name = "txtDem_01"
        Me.txtDem_01.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_01.TabIndex = 1
        Me.txtDem_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_10
        '
        Me.txtDem_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_10.Location = New System.Drawing.Point(712, 6)
        Me.txtDem_10.Name = "txtDem_10"
        Me.txtDem_10.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_10.TabIndex = 19
        Me.txtDem_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(443, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 15)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "kW 9º Período:"
        '
        'txtDem_04
        '
        Me.txtDem_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_04.Location = New System.Drawing.Point(357, 6)
        Me.txtDem_04.Name = "txtDem_04"
        Me.txtDem_04.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_04.TabIndex = 7
        Me.txtDem_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(443, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 15)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "kW 8º Período:"
        '
        'txtDem_09
        '
        Me.txtDem_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_09.Location = New System.Drawing.Point(534, 64)
        Me.txtDem_09.Name = "txtDem_09"
        Me.txtDem_09.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_09.TabIndex = 17
        Me.txtDem_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(266, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "kW 4º Período:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(615, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 15)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "kW 10º Período:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(266, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "kW 5º Período:"
        '
        'txtDem_03
        '
        Me.txtDem_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_03.Location = New System.Drawing.Point(180, 64)
        Me.txtDem_03.Name = "txtDem_03"
        Me.txtDem_03.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_03.TabIndex = 5
        Me.txtDem_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_08
        '
        Me.txtDem_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_08.Location = New System.Drawing.Point(534, 35)
        Me.txtDem_08.Name = "txtDem_08"
        Me.txtDem_08.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_08.TabIndex = 15
        Me.txtDem_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(615, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 15)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "kW 11º Período:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(89, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 15)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "kW 3º Período:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(89, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "kW 1º Período:"
        '
        'txtDem_11
        '
        Me.txtDem_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_11.Location = New System.Drawing.Point(712, 35)
        Me.txtDem_11.Name = "txtDem_11"
        Me.txtDem_11.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_11.TabIndex = 21
        Me.txtDem_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_02
        '
        Me.txtDem_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_02.Location = New System.Drawing.Point(180, 35)
        Me.txtDem_02.Name = "txtDem_02"
        Me.txtDem_02.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_02.TabIndex = 3
        Me.txtDem_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDem_05
        '
        Me.txtDem_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_05.Location = New System.Drawing.Point(357, 35)
        Me.txtDem_05.Name = "txtDem_05"
        Me.txtDem_05.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_05.TabIndex = 9
        Me.txtDem_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(615, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 15)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "kW 12º Período:"
        '
        'txtDem_07
        '
        Me.txtDem_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_07.Location = New System.Drawing.Point(534, 6)
        Me.txtDem_07.Name = "txtDem_07"
        Me.txtDem_07.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_07.TabIndex = 13
        Me.txtDem_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(266, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 15)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "kW 6º Período:"
        '
        'txtDem_12
        '
        Me.txtDem_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_12.Location = New System.Drawing.Point(712, 64)
        Me.txtDem_12.Name = "txtDem_12"
        Me.txtDem_12.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_12.TabIndex = 23
        Me.txtDem_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(89, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 15)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "kW 2º Período:"
        '
        'txtDem_06
        '
        Me.txtDem_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDem_06.Location = New System.Drawing.Point(357, 64)
        Me.txtDem_06.Name = "txtDem_06"
        Me.txtDem_06.Size = New System.Drawing.Size(50, 23)
        Me.txtDem_06.TabIndex = 11
        Me.txtDem_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(443, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 15)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "kW 7º Período:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtEne_01)
        Me.TabPage2.Controls.Add(Me.txtEne_10)
        Me.TabPage2.Controls.Add(Me.lblEne_09)
        Me.TabPage2.Controls.Add(Me.txtEne_04)
        Me.TabPage2.Controls.Add(Me.lblEne_08)
        Me.TabPage2.Controls.Add(Me.txtEne_09)
        Me.TabPage2.Controls.Add(Me.lblEne_04)
        Me.TabPage2.Controls.Add(Me.lblEne_10)
        Me.TabPage2.Controls.Add(Me.lblEne_05)
        Me.TabPage2.Controls.Add(Me.txtEne_03)
        Me.TabPage2.Controls.Add(Me.txtEne_08)
        Me.TabPage2.Controls.Add(Me.lblEne_11)
        Me.TabPage2.Controls.Add(Me.lblEne_03)
        Me.TabPage2.Controls.Add(Me.lblEne_01)
        Me.TabPage2.Controls.Add(Me.txtEne_11)
        Me.TabPage2.Controls.Add(Me.txtEne_02)
        Me.TabPage2.Controls.Add(Me.txtEne_05)
        Me.TabPage2.Controls.Add(Me.lblEne_12)
        Me.TabPage2.Controls.Add(Me.txtEne_07)
        Me.TabPage2.Controls.Add(Me.lblEne_06)
        Me.TabPage2.Controls.Add(Me.txtEne_12)
        Me.TabPage2.Controls.Add(Me.lblEne_02)
        Me.TabPage2.Controls.Add(Me.txtEne_06)
        Me.TabPage2.Controls.Add(Me.lblEne_07)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(768, 93)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Energia Ativa Medida (kWh)"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtEne_01
        '
        Me.txtEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_01.Location = New System.Drawing.Point(180, 6)
        Me.txtEne_01.Name = "txtEne_01"
        Me.txtEne_01.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_01.TabIndex = 1
        Me.txtEne_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_10
        '
        Me.txtEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_10.Location = New System.Drawing.Point(712, 6)
        Me.txtEne_10.Name = "txtEne_10"
        Me.txtEne_10.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_10.TabIndex = 19
        Me.txtEne_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_09
        '
        Me.lblEne_09.AutoSize = True
        Me.lblEne_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_09.Location = New System.Drawing.Point(436, 67)
        Me.lblEne_09.Name = "lblEne_09"
        Me.lblEne_09.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_09.TabIndex = 16
        Me.lblEne_09.Text = "kWh 9º Período:"
        '
        'txtEne_04
        '
        Me.txtEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_04.Location = New System.Drawing.Point(357, 6)
        Me.txtEne_04.Name = "txtEne_04"
        Me.txtEne_04.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_04.TabIndex = 7
        Me.txtEne_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_08
        '
        Me.lblEne_08.AutoSize = True
        Me.lblEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_08.Location = New System.Drawing.Point(436, 38)
        Me.lblEne_08.Name = "lblEne_08"
        Me.lblEne_08.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_08.TabIndex = 14
        Me.lblEne_08.Text = "kWh 8º Período:"
        '
        'txtEne_09
        '
        Me.txtEne_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_09.Location = New System.Drawing.Point(534, 64)
        Me.txtEne_09.Name = "txtEne_09"
        Me.txtEne_09.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_09.TabIndex = 17
        Me.txtEne_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_04
        '
        Me.lblEne_04.AutoSize = True
        Me.lblEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_04.Location = New System.Drawing.Point(259, 9)
        Me.lblEne_04.Name = "lblEne_04"
        Me.lblEne_04.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_04.TabIndex = 6
        Me.lblEne_04.Text = "kWh 4º Período:"
        '
        'lblEne_10
        '
        Me.lblEne_10.AutoSize = True
        Me.lblEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_10.Location = New System.Drawing.Point(608, 9)
        Me.lblEne_10.Name = "lblEne_10"
        Me.lblEne_10.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_10.TabIndex = 18
        Me.lblEne_10.Text = "kWh 10º Período:"
        '
        'lblEne_05
        '
        Me.lblEne_05.AutoSize = True
        Me.lblEne_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_05.Location = New System.Drawing.Point(259, 38)
        Me.lblEne_05.Name = "lblEne_05"
        Me.lblEne_05.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_05.TabIndex = 8
        Me.lblEne_05.Text = "kWh 5º Período:"
        '
        'txtEne_03
        '
        Me.txtEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_03.Location = New System.Drawing.Point(180, 64)
        Me.txtEne_03.Name = "txtEne_03"
        Me.txtEne_03.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_03.TabIndex = 5
        Me.txtEne_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_08
        '
        Me.txtEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_08.Location = New System.Drawing.Point(534, 35)
        Me.txtEne_08.Name = "txtEne_08"
        Me.txtEne_08.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_08.TabIndex = 15
        Me.txtEne_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_11
        '
        Me.lblEne_11.AutoSize = True
        Me.lblEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_11.Location = New System.Drawing.Point(608, 38)
        Me.lblEne_11.Name = "lblEne_11"
        Me.lblEne_11.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_11.TabIndex = 20
        Me.lblEne_11.Text = "kWh 11º Período:"
        '
        'lblEne_03
        '
        Me.lblEne_03.AutoSize = True
        Me.lblEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_03.Location = New System.Drawing.Point(82, 67)
        Me.lblEne_03.Name = "lblEne_03"
        Me.lblEne_03.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_03.TabIndex = 4
        Me.lblEne_03.Text = "kWh 3º Período:"
        '
        'lblEne_01
        '
        Me.lblEne_01.AutoSize = True
        Me.lblEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_01.Location = New System.Drawing.Point(82, 9)
        Me.lblEne_01.Name = "lblEne_01"
        Me.lblEne_01.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_01.TabIndex = 0
        Me.lblEne_01.Text = "kWh 1º Período:"
        '
        'txtEne_11
        '
        Me.txtEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_11.Location = New System.Drawing.Point(712, 35)
        Me.txtEne_11.Name = "txtEne_11"
        Me.txtEne_11.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_11.TabIndex = 21
        Me.txtEne_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_02
        '
        Me.txtEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_02.Location = New System.Drawing.Point(180, 35)
        Me.txtEne_02.Name = "txtEne_02"
        Me.txtEne_02.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_02.TabIndex = 3
        Me.txtEne_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEne_05
        '
        Me.txtEne_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_05.Location = New System.Drawing.Point(357, 35)
        Me.txtEne_05.Name = "txtEne_05"
        Me.txtEne_05.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_05.TabIndex = 9
        Me.txtEne_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_12
        '
        Me.lblEne_12.AutoSize = True
        Me.lblEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_12.Location = New System.Drawing.Point(608, 67)
        Me.lblEne_12.Name = "lblEne_12"
        Me.lblEne_12.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_12.TabIndex = 22
        Me.lblEne_12.Text = "kWh 12º Período:"
        '
        'txtEne_07
        '
        Me.txtEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_07.Location = New System.Drawing.Point(534, 6)
        Me.txtEne_07.Name = "txtEne_07"
        Me.txtEne_07.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_07.TabIndex = 13
        Me.txtEne_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_06
        '
        Me.lblEne_06.AutoSize = True
        Me.lblEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_06.Location = New System.Drawing.Point(259, 67)
        Me.lblEne_06.Name = "lblEne_06"
        Me.lblEne_06.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_06.TabIndex = 10
        Me.lblEne_06.Text = "kWh 6º Período:"
        '
        'txtEne_12
        '
        Me.txtEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_12.Location = New System.Drawing.Point(712, 64)
        Me.txtEne_12.Name = "txtEne_12"
        Me.txtEne_12.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_12.TabIndex = 23
        Me.txtEne_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_02
        '
        Me.lblEne_02.AutoSize = True
        Me.lblEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_02.Location = New System.Drawing.Point(82, 38)
        Me.lblEne_02.Name = "lblEne_02"
        Me.lblEne_02.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_02.TabIndex = 2
        Me.lblEne_02.Text = "kWh 2º Período:"
        '
        'txtEne_06
        '
        Me.txtEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_06.Location = New System.Drawing.Point(357, 64)
        Me.txtEne_06.Name = "txtEne_06"
        Me.txtEne_06.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_06.TabIndex = 11
        Me.txtEne_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_07
        '
        Me.lblEne_07.AutoSize = True
        Me.lblEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_07.Location = New System.Drawing.Point(436, 9)
        Me.lblEne_07.Name = "lblEne_07"
        Me.lblEne_07.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_07.TabIndex = 12
        Me.lblEne_07.Text = "kWh 7º Período:"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(18, 290)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(758, 1)
        Me.Panel1.TabIndex = 45
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(18, 225)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(758, 1)
        Me.Panel2.TabIndex = 36
        '
        'btLimparTSITATI
        '
        Me.btLimparTSITATI.Image = CType(resources.GetObject("btLimparTSITATI.Image"), System.Drawing.Image)
        Me.btLimparTSITATI.Location = New System.Drawing.Point(274, 412)
        Me.btLimparTSITATI.Name = "btLimparTSITATI"
        Me.btLimparTSITATI.Size = New System.Drawing.Size(25, 25)
        Me.btLimparTSITATI.TabIndex = 79
        Me.btLimparTSITATI.UseVisualStyleBackColor = True
        '
        'btPesquisarTSITATI
        '
        Me.btPesquisarTSITATI.Image = CType(resources.GetObject("btPesquisarTSITATI.Image"), System.Drawing.Image)
        Me.btPesquisarTSITATI.Location = New System.Drawing.Point(250, 412)
        Me.btPesquisarTSITATI.Name = "btPesquisarTSITATI"
        Me.btPesquisarTSITATI.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarTSITATI.TabIndex = 78
        Me.btPesquisarTSITATI.UseVisualStyleBackColor = True
        '
        'btLimparTensaoFornecimento
        '
        Me.btLimparTensaoFornecimento.Image = CType(resources.GetObject("btLimparTensaoFornecimento.Image"), System.Drawing.Image)
        Me.btLimparTensaoFornecimento.Location = New System.Drawing.Point(274, 383)
        Me.btLimparTensaoFornecimento.Name = "btLimparTensaoFornecimento"
        Me.btLimparTensaoFornecimento.Size = New System.Drawing.Size(25, 25)
        Me.btLimparTensaoFornecimento.TabIndex = 70
        Me.btLimparTensaoFornecimento.UseVisualStyleBackColor = True
        '
        'btPesquisarTensaoFornecimento
        '
        Me.btPesquisarTensaoFornecimento.Image = CType(resources.GetObject("btPesquisarTensaoFornecimento.Image"), System.Drawing.Image)
        Me.btPesquisarTensaoFornecimento.Location = New System.Drawing.Point(250, 383)
        Me.btPesquisarTensaoFornecimento.Name = "btPesquisarTensaoFornecimento"
        Me.btPesquisarTensaoFornecimento.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarTensaoFornecimento.TabIndex = 69
        Me.btPesquisarTensaoFornecimento.UseVisualStyleBackColor = True
        '
        'btLimparGrupoTensao
        '
        Me.btLimparGrupoTensao.Image = CType(resources.GetObject("btLimparGrupoTensao.Image"), System.Drawing.Image)
        Me.btLimparGrupoTensao.Location = New System.Drawing.Point(274, 354)
        Me.btLimparGrupoTensao.Name = "btLimparGrupoTensao"
        Me.btLimparGrupoTensao.Size = New System.Drawing.Size(25, 25)
        Me.btLimparGrupoTensao.TabIndex = 64
        Me.btLimparGrupoTensao.UseVisualStyleBackColor = True
        '
        'btPesquisarGrupoTensao
        '
        Me.btPesquisarGrupoTensao.Image = CType(resources.GetObject("btPesquisarGrupoTensao.Image"), System.Drawing.Image)
        Me.btPesquisarGrupoTensao.Location = New System.Drawing.Point(250, 354)
        Me.btPesquisarGrupoTensao.Name = "btPesquisarGrupoTensao"
        Me.btPesquisarGrupoTensao.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarGrupoTensao.TabIndex = 63
        Me.btPesquisarGrupoTensao.UseVisualStyleBackColor = True
        '
        'btLimparTFASCON
        '
        Me.btLimparTFASCON.Image = CType(resources.GetObject("btLimparTFASCON.Image"), System.Drawing.Image)
        Me.btLimparTFASCON.Location = New System.Drawing.Point(274, 325)
        Me.btLimparTFASCON.Name = "btLimparTFASCON"
        Me.btLimparTFASCON.Size = New System.Drawing.Size(25, 25)
        Me.btLimparTFASCON.TabIndex = 55
        Me.btLimparTFASCON.UseVisualStyleBackColor = True
        '
        'btPesquisarTFASCON
        '
        Me.btPesquisarTFASCON.Image = CType(resources.GetObject("btPesquisarTFASCON.Image"), System.Drawing.Image)
        Me.btPesquisarTFASCON.Location = New System.Drawing.Point(250, 325)
        Me.btPesquisarTFASCON.Name = "btPesquisarTFASCON"
        Me.btPesquisarTFASCON.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarTFASCON.TabIndex = 54
        Me.btPesquisarTFASCON.UseVisualStyleBackColor = True
        '
        'btLimparCnae
        '
        Me.btLimparCnae.Image = CType(resources.GetObject("btLimparCnae.Image"), System.Drawing.Image)
        Me.btLimparCnae.Location = New System.Drawing.Point(274, 296)
        Me.btLimparCnae.Name = "btLimparCnae"
        Me.btLimparCnae.Size = New System.Drawing.Size(25, 25)
        Me.btLimparCnae.TabIndex = 49
        Me.btLimparCnae.UseVisualStyleBackColor = True
        '
        'btPesquisarCnae
        '
        Me.btPesquisarCnae.Image = CType(resources.GetObject("btPesquisarCnae.Image"), System.Drawing.Image)
        Me.btPesquisarCnae.Location = New System.Drawing.Point(250, 296)
        Me.btPesquisarCnae.Name = "btPesquisarCnae"
        Me.btPesquisarCnae.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarCnae.TabIndex = 48
        Me.btPesquisarCnae.UseVisualStyleBackColor = True
        '
        'btLimparCONJ
        '
        Me.btLimparCONJ.Image = CType(resources.GetObject("btLimparCONJ.Image"), System.Drawing.Image)
        Me.btLimparCONJ.Location = New System.Drawing.Point(274, 195)
        Me.btLimparCONJ.Name = "btLimparCONJ"
        Me.btLimparCONJ.Size = New System.Drawing.Size(25, 25)
        Me.btLimparCONJ.TabIndex = 33
        Me.btLimparCONJ.UseVisualStyleBackColor = True
        '
        'btPesquisarCONJ
        '
        Me.btPesquisarCONJ.Image = CType(resources.GetObject("btPesquisarCONJ.Image"), System.Drawing.Image)
        Me.btPesquisarCONJ.Location = New System.Drawing.Point(250, 195)
        Me.btPesquisarCONJ.Name = "btPesquisarCONJ"
        Me.btPesquisarCONJ.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarCONJ.TabIndex = 32
        Me.btPesquisarCONJ.UseVisualStyleBackColor = True
        '
        'btLimparSUB
        '
        Me.btLimparSUB.Image = CType(resources.GetObject("btLimparSUB.Image"), System.Drawing.Image)
        Me.btLimparSUB.Location = New System.Drawing.Point(274, 166)
        Me.btLimparSUB.Name = "btLimparSUB"
        Me.btLimparSUB.Size = New System.Drawing.Size(25, 25)
        Me.btLimparSUB.TabIndex = 27
        Me.btLimparSUB.UseVisualStyleBackColor = True
        '
        'btPesquisarSUB
        '
        Me.btPesquisarSUB.Image = CType(resources.GetObject("btPesquisarSUB.Image"), System.Drawing.Image)
        Me.btPesquisarSUB.Location = New System.Drawing.Point(250, 166)
        Me.btPesquisarSUB.Name = "btPesquisarSUB"
        Me.btPesquisarSUB.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarSUB.TabIndex = 26
        Me.btPesquisarSUB.UseVisualStyleBackColor = True
        '
        'btLimparUNTRS
        '
        Me.btLimparUNTRS.Image = CType(resources.GetObject("btLimparUNTRS.Image"), System.Drawing.Image)
        Me.btLimparUNTRS.Location = New System.Drawing.Point(274, 137)
        Me.btLimparUNTRS.Name = "btLimparUNTRS"
        Me.btLimparUNTRS.Size = New System.Drawing.Size(25, 25)
        Me.btLimparUNTRS.TabIndex = 22
        Me.btLimparUNTRS.UseVisualStyleBackColor = True
        '
        'btPesquisarUNTRS
        '
        Me.btPesquisarUNTRS.Image = CType(resources.GetObject("btPesquisarUNTRS.Image"), System.Drawing.Image)
        Me.btPesquisarUNTRS.Location = New System.Drawing.Point(250, 137)
        Me.btPesquisarUNTRS.Name = "btPesquisarUNTRS"
        Me.btPesquisarUNTRS.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarUNTRS.TabIndex = 21
        Me.btPesquisarUNTRS.UseVisualStyleBackColor = True
        '
        'btLimparCTMT
        '
        Me.btLimparCTMT.Image = CType(resources.GetObject("btLimparCTMT.Image"), System.Drawing.Image)
        Me.btLimparCTMT.Location = New System.Drawing.Point(274, 108)
        Me.btLimparCTMT.Name = "btLimparCTMT"
        Me.btLimparCTMT.Size = New System.Drawing.Size(25, 25)
        Me.btLimparCTMT.TabIndex = 16
        Me.btLimparCTMT.UseVisualStyleBackColor = True
        '
        'btPesquisarCTMT
        '
        Me.btPesquisarCTMT.Image = CType(resources.GetObject("btPesquisarCTMT.Image"), System.Drawing.Image)
        Me.btPesquisarCTMT.Location = New System.Drawing.Point(250, 108)
        Me.btPesquisarCTMT.Name = "btPesquisarCTMT"
        Me.btPesquisarCTMT.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarCTMT.TabIndex = 15
        Me.btPesquisarCTMT.UseVisualStyleBackColor = True
        '
        'btLimparPONNOT1
        '
        Me.btLimparPONNOT1.Image = CType(resources.GetObject("btLimparPONNOT1.Image"), System.Drawing.Image)
        Me.btLimparPONNOT1.Location = New System.Drawing.Point(274, 50)
        Me.btLimparPONNOT1.Name = "btLimparPONNOT1"
        Me.btLimparPONNOT1.Size = New System.Drawing.Size(25, 25)
        Me.btLimparPONNOT1.TabIndex = 7
        Me.btLimparPONNOT1.UseVisualStyleBackColor = True
        '
        'btPesquisarPONNOT1
        '
        Me.btPesquisarPONNOT1.Image = CType(resources.GetObject("btPesquisarPONNOT1.Image"), System.Drawing.Image)
        Me.btPesquisarPONNOT1.Location = New System.Drawing.Point(250, 50)
        Me.btPesquisarPONNOT1.Name = "btPesquisarPONNOT1"
        Me.btPesquisarPONNOT1.Size = New System.Drawing.Size(25, 25)
        Me.btPesquisarPONNOT1.TabIndex = 6
        Me.btPesquisarPONNOT1.UseVisualStyleBackColor = True
        '
        'lblDic
        '
        Me.lblDic.AutoSize = True
        Me.lblDic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDic.Location = New System.Drawing.Point(22, 601)
        Me.lblDic.Name = "lblDic"
        Me.lblDic.Size = New System.Drawing.Size(166, 15)
        Me.lblDic.TabIndex = 89
        Me.lblDic.Text = "DIC Apurado no Período (hrs):"
        '
        'txtDic
        '
        Me.txtDic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDic.Location = New System.Drawing.Point(194, 598)
        Me.txtDic.Name = "txtDic"
        Me.txtDic.Size = New System.Drawing.Size(100, 23)
        Me.txtDic.TabIndex = 90
        Me.txtDic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFic
        '
        Me.lblFic.AutoSize = True
        Me.lblFic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFic.Location = New System.Drawing.Point(335, 601)
        Me.lblFic.Name = "lblFic"
        Me.lblFic.Size = New System.Drawing.Size(137, 15)
        Me.lblFic.TabIndex = 91
        Me.lblFic.Text = "FIC Apurado no Período:"
        '
        'txtFic
        '
        Me.txtFic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFic.Location = New System.Drawing.Point(478, 598)
        Me.txtFic.Name = "txtFic"
        Me.txtFic.Size = New System.Drawing.Size(100, 23)
        Me.txtFic.TabIndex = 92
        Me.txtFic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDescr
        '
        Me.txtDescr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(194, 627)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(582, 23)
        Me.txtDescr.TabIndex = 94
        '
        'lblDescr
        '
        Me.lblDescr.AutoSize = True
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(99, 630)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 93
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'lblPot_cont
        '
        Me.lblPot_cont.AutoSize = True
        Me.lblPot_cont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPot_cont.Location = New System.Drawing.Point(509, 445)
        Me.lblPot_cont.Name = "lblPot_cont"
        Me.lblPot_cont.Size = New System.Drawing.Size(191, 15)
        Me.lblPot_cont.TabIndex = 86
        Me.lblPot_cont.Text = "Potência Contratada Máxima (kW):"
        '
        'lblPot_inst
        '
        Me.lblPot_inst.AutoSize = True
        Me.lblPot_inst.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPot_inst.Location = New System.Drawing.Point(283, 445)
        Me.lblPot_inst.Name = "lblPot_inst"
        Me.lblPot_inst.Size = New System.Drawing.Size(134, 15)
        Me.lblPot_inst.TabIndex = 84
        Me.lblPot_inst.Text = "Potência Instalada (kW):"
        '
        'txtPot_cont
        '
        Me.txtPot_cont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPot_cont.Location = New System.Drawing.Point(706, 442)
        Me.txtPot_cont.Name = "txtPot_cont"
        Me.txtPot_cont.Size = New System.Drawing.Size(70, 23)
        Me.txtPot_cont.TabIndex = 87
        Me.txtPot_cont.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDat_con
        '
        Me.lblDat_con.AutoSize = True
        Me.lblDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDat_con.Location = New System.Drawing.Point(89, 445)
        Me.lblDat_con.Name = "lblDat_con"
        Me.lblDat_con.Size = New System.Drawing.Size(99, 15)
        Me.lblDat_con.TabIndex = 82
        Me.lblDat_con.Text = "Data de Conexão:"
        '
        'txtPot_inst
        '
        Me.txtPot_inst.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPot_inst.Location = New System.Drawing.Point(423, 442)
        Me.txtPot_inst.Name = "txtPot_inst"
        Me.txtPot_inst.Size = New System.Drawing.Size(70, 23)
        Me.txtPot_inst.TabIndex = 85
        Me.txtPot_inst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDat_con
        '
        Me.txtDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDat_con.Location = New System.Drawing.Point(194, 442)
        Me.txtDat_con.MaxLength = 10
        Me.txtDat_con.Name = "txtDat_con"
        Me.txtDat_con.Size = New System.Drawing.Size(73, 23)
        Me.txtDat_con.TabIndex = 83
        '
        'txtDs_tsitati
        '
        Me.txtDs_tsitati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDs_tsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDs_tsitati.Location = New System.Drawing.Point(499, 413)
        Me.txtDs_tsitati.MaxLength = 255
        Me.txtDs_tsitati.Name = "txtDs_tsitati"
        Me.txtDs_tsitati.ReadOnly = True
        Me.txtDs_tsitati.Size = New System.Drawing.Size(277, 23)
        Me.txtDs_tsitati.TabIndex = 81
        '
        'lblId_tsitati
        '
        Me.lblId_tsitati.AutoSize = True
        Me.lblId_tsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_tsitati.Location = New System.Drawing.Point(68, 416)
        Me.lblId_tsitati.Name = "lblId_tsitati"
        Me.lblId_tsitati.Size = New System.Drawing.Size(120, 15)
        Me.lblId_tsitati.TabIndex = 76
        Me.lblId_tsitati.Text = "Situação de Ativação:"
        '
        'txtSit_ativ
        '
        Me.txtSit_ativ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSit_ativ.Location = New System.Drawing.Point(305, 413)
        Me.txtSit_ativ.MaxLength = 20
        Me.txtSit_ativ.Name = "txtSit_ativ"
        Me.txtSit_ativ.ReadOnly = True
        Me.txtSit_ativ.Size = New System.Drawing.Size(188, 23)
        Me.txtSit_ativ.TabIndex = 80
        '
        'lblDs_tten
        '
        Me.lblDs_tten.AutoSize = True
        Me.lblDs_tten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs_tten.Location = New System.Drawing.Point(495, 387)
        Me.lblDs_tten.Name = "lblDs_tten"
        Me.lblDs_tten.Size = New System.Drawing.Size(61, 15)
        Me.lblDs_tten.TabIndex = 74
        Me.lblDs_tten.Text = "Descrição:"
        '
        'txtId_tsitati
        '
        Me.txtId_tsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_tsitati.Location = New System.Drawing.Point(194, 413)
        Me.txtId_tsitati.MaxLength = 5
        Me.txtId_tsitati.Name = "txtId_tsitati"
        Me.txtId_tsitati.Size = New System.Drawing.Size(50, 23)
        Me.txtId_tsitati.TabIndex = 77
        '
        'txtDs_tten
        '
        Me.txtDs_tten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDs_tten.Location = New System.Drawing.Point(562, 384)
        Me.txtDs_tten.Name = "txtDs_tten"
        Me.txtDs_tten.ReadOnly = True
        Me.txtDs_tten.Size = New System.Drawing.Size(100, 23)
        Me.txtDs_tten.TabIndex = 75
        '
        'lblTen_forn
        '
        Me.lblTen_forn.AutoSize = True
        Me.lblTen_forn.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTen_forn.Location = New System.Drawing.Point(376, 387)
        Me.lblTen_forn.Name = "lblTen_forn"
        Me.lblTen_forn.Size = New System.Drawing.Size(47, 15)
        Me.lblTen_forn.TabIndex = 72
        Me.lblTen_forn.Text = "Tensão:"
        '
        'txtTen_tten
        '
        Me.txtTen_tten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTen_tten.Location = New System.Drawing.Point(305, 384)
        Me.txtTen_tten.Name = "txtTen_tten"
        Me.txtTen_tten.ReadOnly = True
        Me.txtTen_tten.Size = New System.Drawing.Size(60, 23)
        Me.txtTen_tten.TabIndex = 71
        '
        'lblId_tten
        '
        Me.lblId_tten.AutoSize = True
        Me.lblId_tten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_tten.Location = New System.Drawing.Point(48, 387)
        Me.lblId_tten.Name = "lblId_tten"
        Me.lblId_tten.Size = New System.Drawing.Size(140, 15)
        Me.lblId_tten.TabIndex = 67
        Me.lblId_tten.Text = "Tensão de Fornecimento:"
        '
        'txtTen_forn
        '
        Me.txtTen_forn.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTen_forn.Location = New System.Drawing.Point(429, 384)
        Me.txtTen_forn.Name = "txtTen_forn"
        Me.txtTen_forn.ReadOnly = True
        Me.txtTen_forn.Size = New System.Drawing.Size(50, 23)
        Me.txtTen_forn.TabIndex = 73
        Me.txtTen_forn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtId_tten
        '
        Me.txtId_tten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_tten.Location = New System.Drawing.Point(194, 384)
        Me.txtId_tten.MaxLength = 5
        Me.txtId_tten.Name = "txtId_tten"
        Me.txtId_tten.Size = New System.Drawing.Size(50, 23)
        Me.txtId_tten.TabIndex = 68
        '
        'txtDs_tgruten
        '
        Me.txtDs_tgruten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDs_tgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDs_tgruten.Location = New System.Drawing.Point(499, 355)
        Me.txtDs_tgruten.MaxLength = 255
        Me.txtDs_tgruten.Name = "txtDs_tgruten"
        Me.txtDs_tgruten.ReadOnly = True
        Me.txtDs_tgruten.Size = New System.Drawing.Size(277, 23)
        Me.txtDs_tgruten.TabIndex = 66
        '
        'lblId_tgruten
        '
        Me.lblId_tgruten.AutoSize = True
        Me.lblId_tgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_tgruten.Location = New System.Drawing.Point(89, 358)
        Me.lblId_tgruten.Name = "lblId_tgruten"
        Me.lblId_tgruten.Size = New System.Drawing.Size(99, 15)
        Me.lblId_tgruten.TabIndex = 61
        Me.lblId_tgruten.Text = "Grupo de Tensão:"
        '
        'txtGru_ten
        '
        Me.txtGru_ten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGru_ten.Location = New System.Drawing.Point(305, 355)
        Me.txtGru_ten.MaxLength = 20
        Me.txtGru_ten.Name = "txtGru_ten"
        Me.txtGru_ten.ReadOnly = True
        Me.txtGru_ten.Size = New System.Drawing.Size(188, 23)
        Me.txtGru_ten.TabIndex = 65
        '
        'lblFases_tfascon
        '
        Me.lblFases_tfascon.AutoSize = True
        Me.lblFases_tfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFases_tfascon.Location = New System.Drawing.Point(565, 329)
        Me.lblFases_tfascon.Name = "lblFases_tfascon"
        Me.lblFases_tfascon.Size = New System.Drawing.Size(38, 15)
        Me.lblFases_tfascon.TabIndex = 59
        Me.lblFases_tfascon.Text = "Fases:"
        '
        'txtId_tgruten
        '
        Me.txtId_tgruten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_tgruten.Location = New System.Drawing.Point(194, 355)
        Me.txtId_tgruten.MaxLength = 5
        Me.txtId_tgruten.Name = "txtId_tgruten"
        Me.txtId_tgruten.Size = New System.Drawing.Size(50, 23)
        Me.txtId_tgruten.TabIndex = 62
        '
        'lblQuant_fios_tfascon
        '
        Me.lblQuant_fios_tfascon.AutoSize = True
        Me.lblQuant_fios_tfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuant_fios_tfascon.Location = New System.Drawing.Point(381, 329)
        Me.lblQuant_fios_tfascon.Name = "lblQuant_fios_tfascon"
        Me.lblQuant_fios_tfascon.Size = New System.Drawing.Size(112, 15)
        Me.lblQuant_fios_tfascon.TabIndex = 57
        Me.lblQuant_fios_tfascon.Text = "Quantidade de Fios:"
        '
        'txtFases_tfascon
        '
        Me.txtFases_tfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFases_tfascon.Location = New System.Drawing.Point(609, 326)
        Me.txtFases_tfascon.Name = "txtFases_tfascon"
        Me.txtFases_tfascon.ReadOnly = True
        Me.txtFases_tfascon.Size = New System.Drawing.Size(50, 23)
        Me.txtFases_tfascon.TabIndex = 60
        Me.txtFases_tfascon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuant_fios_tfascon
        '
        Me.txtQuant_fios_tfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuant_fios_tfascon.Location = New System.Drawing.Point(499, 326)
        Me.txtQuant_fios_tfascon.Name = "txtQuant_fios_tfascon"
        Me.txtQuant_fios_tfascon.ReadOnly = True
        Me.txtQuant_fios_tfascon.Size = New System.Drawing.Size(50, 23)
        Me.txtQuant_fios_tfascon.TabIndex = 58
        Me.txtQuant_fios_tfascon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCod_id
        '
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(194, 22)
        Me.txtCod_id.MaxLength = 5
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(50, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtFas_con
        '
        Me.txtFas_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFas_con.Location = New System.Drawing.Point(305, 326)
        Me.txtFas_con.Name = "txtFas_con"
        Me.txtFas_con.ReadOnly = True
        Me.txtFas_con.Size = New System.Drawing.Size(60, 23)
        Me.txtFas_con.TabIndex = 56
        '
        'lblCod_id
        '
        Me.lblCod_id.AutoSize = True
        Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCod_id.Location = New System.Drawing.Point(69, 25)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
        Me.lblCod_id.TabIndex = 0
        Me.lblCod_id.Text = "Código Identificador:"
        '
        'txtId_ponnot
        '
        Me.txtId_ponnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_ponnot.Location = New System.Drawing.Point(194, 51)
        Me.txtId_ponnot.MaxLength = 5
        Me.txtId_ponnot.Name = "txtId_ponnot"
        Me.txtId_ponnot.Size = New System.Drawing.Size(50, 23)
        Me.txtId_ponnot.TabIndex = 5
        '
        'lblId_ponnot
        '
        Me.lblId_ponnot.AutoSize = True
        Me.lblId_ponnot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_ponnot.Location = New System.Drawing.Point(41, 54)
        Me.lblId_ponnot.Name = "lblId_ponnot"
        Me.lblId_ponnot.Size = New System.Drawing.Size(147, 15)
        Me.lblId_ponnot.TabIndex = 4
        Me.lblId_ponnot.Text = "Ponto Notável Conectado:"
        '
        'txtId_tfascon
        '
        Me.txtId_tfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_tfascon.Location = New System.Drawing.Point(194, 326)
        Me.txtId_tfascon.MaxLength = 5
        Me.txtId_tfascon.Name = "txtId_tfascon"
        Me.txtId_tfascon.Size = New System.Drawing.Size(50, 23)
        Me.txtId_tfascon.TabIndex = 53
        '
        'txtPn_con
        '
        Me.txtPn_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPn_con.Location = New System.Drawing.Point(305, 51)
        Me.txtPn_con.MaxLength = 20
        Me.txtPn_con.Name = "txtPn_con"
        Me.txtPn_con.ReadOnly = True
        Me.txtPn_con.Size = New System.Drawing.Size(188, 23)
        Me.txtPn_con.TabIndex = 8
        '
        'lblId_tfascon
        '
        Me.lblId_tfascon.AutoSize = True
        Me.lblId_tfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_tfascon.Location = New System.Drawing.Point(85, 329)
        Me.lblId_tfascon.Name = "lblId_tfascon"
        Me.lblId_tfascon.Size = New System.Drawing.Size(103, 15)
        Me.lblId_tfascon.TabIndex = 52
        Me.lblId_tfascon.Text = "Fases de Conexão:"
        '
        'txtDist
        '
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(344, 22)
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(254, 23)
        Me.txtDist.TabIndex = 3
        '
        'lblDist
        '
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(260, 25)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(78, 15)
        Me.lblDist.TabIndex = 2
        Me.lblDist.Text = "Distribuidora:"
        '
        'txtPac
        '
        Me.txtPac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac.Location = New System.Drawing.Point(194, 80)
        Me.txtPac.Name = "txtPac"
        Me.txtPac.Size = New System.Drawing.Size(230, 23)
        Me.txtPac.TabIndex = 10
        '
        'lblPac
        '
        Me.lblPac.AutoSize = True
        Me.lblPac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac.Location = New System.Drawing.Point(33, 83)
        Me.lblPac.Name = "lblPac"
        Me.lblPac.Size = New System.Drawing.Size(155, 15)
        Me.lblPac.TabIndex = 9
        Me.lblPac.Text = "Ponto Acopl. Comum Elétr.:"
        '
        'txtDs_cnae
        '
        Me.txtDs_cnae.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDs_cnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDs_cnae.Location = New System.Drawing.Point(499, 297)
        Me.txtDs_cnae.MaxLength = 255
        Me.txtDs_cnae.Name = "txtDs_cnae"
        Me.txtDs_cnae.ReadOnly = True
        Me.txtDs_cnae.Size = New System.Drawing.Size(277, 23)
        Me.txtDs_cnae.TabIndex = 51
        '
        'txtCeg
        '
        Me.txtCeg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCeg.Location = New System.Drawing.Point(478, 80)
        Me.txtCeg.Name = "txtCeg"
        Me.txtCeg.Size = New System.Drawing.Size(230, 23)
        Me.txtCeg.TabIndex = 12
        '
        'lblCeg
        '
        Me.lblCeg.AutoSize = True
        Me.lblCeg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCeg.Location = New System.Drawing.Point(440, 83)
        Me.lblCeg.Name = "lblCeg"
        Me.lblCeg.Size = New System.Drawing.Size(32, 15)
        Me.lblCeg.TabIndex = 11
        Me.lblCeg.Text = "CEG:"
        '
        'txtCnae
        '
        Me.txtCnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCnae.Location = New System.Drawing.Point(305, 297)
        Me.txtCnae.MaxLength = 20
        Me.txtCnae.Name = "txtCnae"
        Me.txtCnae.ReadOnly = True
        Me.txtCnae.Size = New System.Drawing.Size(188, 23)
        Me.txtCnae.TabIndex = 50
        '
        'txtId_ctmt
        '
        Me.txtId_ctmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_ctmt.Location = New System.Drawing.Point(194, 109)
        Me.txtId_ctmt.MaxLength = 5
        Me.txtId_ctmt.Name = "txtId_ctmt"
        Me.txtId_ctmt.Size = New System.Drawing.Size(50, 23)
        Me.txtId_ctmt.TabIndex = 14
        '
        'lblId_ctmt
        '
        Me.lblId_ctmt.AutoSize = True
        Me.lblId_ctmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_ctmt.Location = New System.Drawing.Point(44, 112)
        Me.lblId_ctmt.Name = "lblId_ctmt"
        Me.lblId_ctmt.Size = New System.Drawing.Size(144, 15)
        Me.lblId_ctmt.TabIndex = 13
        Me.lblId_ctmt.Text = "Circuito de Média Tensão:"
        '
        'txtCtmt
        '
        Me.txtCtmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtmt.Location = New System.Drawing.Point(305, 109)
        Me.txtCtmt.MaxLength = 20
        Me.txtCtmt.Name = "txtCtmt"
        Me.txtCtmt.ReadOnly = True
        Me.txtCtmt.Size = New System.Drawing.Size(188, 23)
        Me.txtCtmt.TabIndex = 17
        '
        'txtDs_ctmt
        '
        Me.txtDs_ctmt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDs_ctmt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDs_ctmt.Location = New System.Drawing.Point(499, 109)
        Me.txtDs_ctmt.MaxLength = 255
        Me.txtDs_ctmt.Name = "txtDs_ctmt"
        Me.txtDs_ctmt.ReadOnly = True
        Me.txtDs_ctmt.Size = New System.Drawing.Size(277, 23)
        Me.txtDs_ctmt.TabIndex = 18
        '
        'txtId_cnae
        '
        Me.txtId_cnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_cnae.Location = New System.Drawing.Point(194, 297)
        Me.txtId_cnae.MaxLength = 5
        Me.txtId_cnae.Name = "txtId_cnae"
        Me.txtId_cnae.Size = New System.Drawing.Size(50, 23)
        Me.txtId_cnae.TabIndex = 47
        '
        'txtId_untrs
        '
        Me.txtId_untrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_untrs.Location = New System.Drawing.Point(194, 138)
        Me.txtId_untrs.MaxLength = 5
        Me.txtId_untrs.Name = "txtId_untrs"
        Me.txtId_untrs.Size = New System.Drawing.Size(50, 23)
        Me.txtId_untrs.TabIndex = 20
        '
        'lblId_untrs
        '
        Me.lblId_untrs.AutoSize = True
        Me.lblId_untrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_untrs.Location = New System.Drawing.Point(21, 141)
        Me.lblId_untrs.Name = "lblId_untrs"
        Me.lblId_untrs.Size = New System.Drawing.Size(167, 15)
        Me.lblId_untrs.TabIndex = 19
        Me.lblId_untrs.Text = "Transformador de Subestação:"
        '
        'lblId_cnae
        '
        Me.lblId_cnae.AutoSize = True
        Me.lblId_cnae.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_cnae.Location = New System.Drawing.Point(147, 300)
        Me.lblId_cnae.Name = "lblId_cnae"
        Me.lblId_cnae.Size = New System.Drawing.Size(41, 15)
        Me.lblId_cnae.TabIndex = 46
        Me.lblId_cnae.Text = "CNAE:"
        '
        'txtUni_tr_s
        '
        Me.txtUni_tr_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUni_tr_s.Location = New System.Drawing.Point(305, 138)
        Me.txtUni_tr_s.MaxLength = 20
        Me.txtUni_tr_s.Name = "txtUni_tr_s"
        Me.txtUni_tr_s.ReadOnly = True
        Me.txtUni_tr_s.Size = New System.Drawing.Size(188, 23)
        Me.txtUni_tr_s.TabIndex = 23
        '
        'txtId_sub
        '
        Me.txtId_sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_sub.Location = New System.Drawing.Point(194, 167)
        Me.txtId_sub.MaxLength = 5
        Me.txtId_sub.Name = "txtId_sub"
        Me.txtId_sub.Size = New System.Drawing.Size(50, 23)
        Me.txtId_sub.TabIndex = 25
        '
        'lblId_sub
        '
        Me.lblId_sub.AutoSize = True
        Me.lblId_sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_sub.Location = New System.Drawing.Point(118, 170)
        Me.lblId_sub.Name = "lblId_sub"
        Me.lblId_sub.Size = New System.Drawing.Size(70, 15)
        Me.lblId_sub.TabIndex = 24
        Me.lblId_sub.Text = "Subestação:"
        '
        'txtCep
        '
        Me.txtCep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCep.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCep.Location = New System.Drawing.Point(676, 232)
        Me.txtCep.MaxLength = 8
        Me.txtCep.Name = "txtCep"
        Me.txtCep.Size = New System.Drawing.Size(100, 23)
        Me.txtCep.TabIndex = 40
        '
        'txtSub
        '
        Me.txtSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSub.Location = New System.Drawing.Point(305, 167)
        Me.txtSub.MaxLength = 20
        Me.txtSub.Name = "txtSub"
        Me.txtSub.ReadOnly = True
        Me.txtSub.Size = New System.Drawing.Size(188, 23)
        Me.txtSub.TabIndex = 28
        '
        'lblCep
        '
        Me.lblCep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCep.AutoSize = True
        Me.lblCep.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCep.Location = New System.Drawing.Point(639, 235)
        Me.lblCep.Name = "lblCep"
        Me.lblCep.Size = New System.Drawing.Size(31, 15)
        Me.lblCep.TabIndex = 39
        Me.lblCep.Text = "CEP:"
        '
        'txtDs_sub
        '
        Me.txtDs_sub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDs_sub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDs_sub.Location = New System.Drawing.Point(499, 167)
        Me.txtDs_sub.MaxLength = 255
        Me.txtDs_sub.Name = "txtDs_sub"
        Me.txtDs_sub.ReadOnly = True
        Me.txtDs_sub.Size = New System.Drawing.Size(277, 23)
        Me.txtDs_sub.TabIndex = 29
        '
        'txtId_conj
        '
        Me.txtId_conj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_conj.Location = New System.Drawing.Point(194, 196)
        Me.txtId_conj.MaxLength = 5
        Me.txtId_conj.Name = "txtId_conj"
        Me.txtId_conj.Size = New System.Drawing.Size(50, 23)
        Me.txtId_conj.TabIndex = 31
        '
        'lblId_conj
        '
        Me.lblId_conj.AutoSize = True
        Me.lblId_conj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_conj.Location = New System.Drawing.Point(128, 199)
        Me.lblId_conj.Name = "lblId_conj"
        Me.lblId_conj.Size = New System.Drawing.Size(60, 15)
        Me.lblId_conj.TabIndex = 30
        Me.lblId_conj.Text = "Conjunto:"
        '
        'txtBrr
        '
        Me.txtBrr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBrr.Location = New System.Drawing.Point(194, 261)
        Me.txtBrr.MaxLength = 255
        Me.txtBrr.Name = "txtBrr"
        Me.txtBrr.Size = New System.Drawing.Size(230, 23)
        Me.txtBrr.TabIndex = 42
        '
        'txtConj
        '
        Me.txtConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConj.Location = New System.Drawing.Point(305, 196)
        Me.txtConj.MaxLength = 20
        Me.txtConj.Name = "txtConj"
        Me.txtConj.ReadOnly = True
        Me.txtConj.Size = New System.Drawing.Size(188, 23)
        Me.txtConj.TabIndex = 34
        '
        'lblBrr
        '
        Me.lblBrr.AutoSize = True
        Me.lblBrr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrr.Location = New System.Drawing.Point(147, 264)
        Me.lblBrr.Name = "lblBrr"
        Me.lblBrr.Size = New System.Drawing.Size(41, 15)
        Me.lblBrr.TabIndex = 41
        Me.lblBrr.Text = "Bairro:"
        '
        'txtDs_conj
        '
        Me.txtDs_conj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDs_conj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDs_conj.Location = New System.Drawing.Point(499, 196)
        Me.txtDs_conj.MaxLength = 255
        Me.txtDs_conj.Name = "txtDs_conj"
        Me.txtDs_conj.ReadOnly = True
        Me.txtDs_conj.Size = New System.Drawing.Size(277, 23)
        Me.txtDs_conj.TabIndex = 35
        '
        'txtLgrd
        '
        Me.txtLgrd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLgrd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLgrd.Location = New System.Drawing.Point(194, 232)
        Me.txtLgrd.MaxLength = 255
        Me.txtLgrd.Name = "txtLgrd"
        Me.txtLgrd.Size = New System.Drawing.Size(429, 23)
        Me.txtLgrd.TabIndex = 38
        '
        'txtMun
        '
        Me.txtMun.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMun.Location = New System.Drawing.Point(510, 261)
        Me.txtMun.MaxLength = 255
        Me.txtMun.Name = "txtMun"
        Me.txtMun.Size = New System.Drawing.Size(266, 23)
        Me.txtMun.TabIndex = 44
        '
        'lblMun
        '
        Me.lblMun.AutoSize = True
        Me.lblMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMun.Location = New System.Drawing.Point(440, 264)
        Me.lblMun.Name = "lblMun"
        Me.lblMun.Size = New System.Drawing.Size(64, 15)
        Me.lblMun.TabIndex = 43
        Me.lblMun.Text = "Município:"
        '
        'lblLgrd
        '
        Me.lblLgrd.AutoSize = True
        Me.lblLgrd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLgrd.Location = New System.Drawing.Point(116, 235)
        Me.lblLgrd.Name = "lblLgrd"
        Me.lblLgrd.Size = New System.Drawing.Size(72, 15)
        Me.lblLgrd.TabIndex = 37
        Me.lblLgrd.Text = "Logradouro:"
        '
        'txtId
        '
        Me.txtId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtId.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId.Location = New System.Drawing.Point(756, 12)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 2
        Me.txtId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmCadastroUnidadeGeradoraMediaTensao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(818, 729)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroUnidadeGeradoraMediaTensao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Unidade Geradora de Média Tensão"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
