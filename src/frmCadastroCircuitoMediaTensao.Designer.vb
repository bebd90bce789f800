Partial Class frmCadastroCircuitoMediaTensao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroCircuitoMediaTensao))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtIdUntrs = New System.Windows.Forms.TextBox()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtEnes_01 = New System.Windows.Forms.TextBox()
        Me.txtEnes_10 = New System.Windows.Forms.TextBox()
        Me.lblEnes_09 = New System.Windows.Forms.Label()
        Me.txtEnes_04 = New System.Windows.Forms.TextBox()
        Me.lblEnes_08 = New System.Windows.Forms.Label()
        Me.txtEnes_09 = New System.Windows.Forms.TextBox()
        Me.lblEnes_04 = New System.Windows.Forms.Label()
        Me.lblEnes_10 = New System.Windows.Forms.Label()
        Me.lblEnes_05 = New System.Windows.Forms.Label()
        Me.txtEnes_03 = New System.Windows.Forms.TextBox()
        Me.txtEnes_08 = New System.Windows.Forms.TextBox()
        Me.lblEnes_11 = New System.Windows.Forms.Label()
        Me.lblEnes_03 = New System.Windows.Forms.Label()
        Me.lblEnes_01 = New System.Windows.Forms.Label()
        Me.txtEnes_11 = New System.Windows.Forms.TextBox()
        Me.txtEnes_02 = New System.Windows.Forms.TextBox()
        Me.txtEnes_05 = New System.Windows.Forms.TextBox()
        Me.lblEnes_12 = New System.Windows.Forms.Label()
        Me.txtEnes_07 = New System.Windows.Forms.TextBox()
        Me.lblEnes_06 = New System.Windows.Forms.Label()
        Me.txtEnes_12 = New System.Windows.Forms.TextBox()
        Me.lblEnes_02 = New System.Windows.Forms.Label()
        Me.txtEnes_06 = New System.Windows.Forms.TextBox()
        Me.lblEnes_07 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtPerd_a3a = New System.Windows.Forms.TextBox()
        Me.txtPerd_b_a4 = New System.Windows.Forms.TextBox()
        Me.lblPerd_b_a3a = New System.Windows.Forms.Label()
        Me.txtPerd_med = New System.Windows.Forms.TextBox()
        Me.lblPerd_a4_b = New System.Windows.Forms.Label()
        Me.txtPerd_b_a3a = New System.Windows.Forms.TextBox()
        Me.lblPerd_med = New System.Windows.Forms.Label()
        Me.lblPerd_b_a4 = New System.Windows.Forms.Label()
        Me.lblPerd_a3a_a4 = New System.Windows.Forms.Label()
        Me.txtPerd_b = New System.Windows.Forms.TextBox()
        Me.txtPerd_a4_b = New System.Windows.Forms.TextBox()
        Me.lblPerd_b = New System.Windows.Forms.Label()
        Me.lblPerd_a3a = New System.Windows.Forms.Label()
        Me.txtPerd_a4 = New System.Windows.Forms.TextBox()
        Me.txtPerd_a3a_a4 = New System.Windows.Forms.TextBox()
        Me.txtPerd_a4_a3a = New System.Windows.Forms.TextBox()
        Me.lblPerd_a3a_b = New System.Windows.Forms.Label()
        Me.lblPerd_a4 = New System.Windows.Forms.Label()
        Me.txtPerd_a3a_b = New System.Windows.Forms.TextBox()
        Me.lblPerd_a4_a3a = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtPntmt_01 = New System.Windows.Forms.TextBox()
        Me.txtPntmt_10 = New System.Windows.Forms.TextBox()
        Me.lblPntmt_09 = New System.Windows.Forms.Label()
        Me.txtPntmt_04 = New System.Windows.Forms.TextBox()
        Me.lblPntmt_08 = New System.Windows.Forms.Label()
        Me.txtPntmt_09 = New System.Windows.Forms.TextBox()
        Me.lblPntmt_04 = New System.Windows.Forms.Label()
        Me.lblPntmt_10 = New System.Windows.Forms.Label()
        Me.lblPntmt_05 = New System.Windows.Forms.Label()
        Me.txtPntmt_03 = New System.Windows.Forms.TextBox()
        Me.txtPntmt_08 = New System.Windows.Forms.TextBox()
        Me.lblPntmt_11 = New System.Windows.Forms.Label()
        Me.lblPntmt_03 = New System.Windows.Forms.Label()
        Me.lblPntmt_01 = New System.Windows.Forms.Label()
        Me.txtPntmt_11 = New System.Windows.Forms.TextBox()
        Me.txtPntmt_02 = New System.Windows.Forms.TextBox()
        Me.txtPntmt_05 = New System.Windows.Forms.TextBox()
        Me.lblPntmt_12 = New System.Windows.Forms.Label()
        Me.txtPntmt_07 = New System.Windows.Forms.TextBox()
        Me.lblPntmt_06 = New System.Windows.Forms.Label()
        Me.txtPntmt_12 = New System.Windows.Forms.TextBox()
        Me.lblPntmt_02 = New System.Windows.Forms.Label()
        Me.txtPntmt_06 = New System.Windows.Forms.TextBox()
        Me.lblPntmt_07 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtPntbt_01 = New System.Windows.Forms.TextBox()
        Me.txtPntbt_10 = New System.Windows.Forms.TextBox()
        Me.lblPntbt_09 = New System.Windows.Forms.Label()
        Me.txtPntbt_04 = New System.Windows.Forms.TextBox()
        Me.lblPntbt_08 = New System.Windows.Forms.Label()
        Me.txtPntbt_09 = New System.Windows.Forms.TextBox()
        Me.lblPntbt_04 = New System.Windows.Forms.Label()
        Me.lblPntbt_10 = New System.Windows.Forms.Label()
        Me.lblPntbt_05 = New System.Windows.Forms.Label()
        Me.txtPntbt_03 = New System.Windows.Forms.TextBox()
        Me.txtPntbt_08 = New System.Windows.Forms.TextBox()
        Me.lblPntbt_11 = New System.Windows.Forms.Label()
        Me.lblPntbt_03 = New System.Windows.Forms.Label()
        Me.lblPntbt_01 = New System.Windows.Forms.Label()
        Me.txtPntbt_11 = New System.Windows.Forms.TextBox()
        Me.txtPntbt_02 = New System.Windows.Forms.TextBox()
        Me.txtPntbt_05 = New System.Windows.Forms.TextBox()
        Me.lblPntbt_12 = New System.Windows.Forms.Label()
        Me.txtPntbt_07 = New System.Windows.Forms.TextBox()
        Me.lblPntbt_06 = New System.Windows.Forms.Label()
        Me.txtPntbt_12 = New System.Windows.Forms.TextBox()
        Me.lblPntbt_02 = New System.Windows.Forms.Label()
        Me.txtPntbt_06 = New System.Windows.Forms.TextBox()
        Me.lblPntbt_07 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btLimparTransfSubestacao = New System.Windows.Forms.Button()
        Me.lblCodIdUntrs = New System.Windows.Forms.Label()
        Me.btLocalizaTransfSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdUntrs = New System.Windows.Forms.TextBox()
        Me.chkAtip = New System.Windows.Forms.CheckBox()
        Me.chkReconfig = New System.Windows.Forms.CheckBox()
        Me.txtTen_ope = New System.Windows.Forms.TextBox()
        Me.lblTen_ope = New System.Windows.Forms.Label()
        Me.txtIdTten = New System.Windows.Forms.TextBox()
        Me.btLimparTensao = New System.Windows.Forms.Button()
        Me.lblDescrTten = New System.Windows.Forms.Label()
        Me.txtDescrTten = New System.Windows.Forms.TextBox()
        Me.lblTenTten = New System.Windows.Forms.Label()
        Me.txtTenTten = New System.Windows.Forms.TextBox()
        Me.btLocalizaTensao = New System.Windows.Forms.Button()
        Me.txtCodIdTten = New System.Windows.Forms.TextBox()
        Me.lblCodIdTten = New System.Windows.Forms.Label()
        Me.txtIdSub = New System.Windows.Forms.TextBox()
        Me.btLimparSubestacao = New System.Windows.Forms.Button()
        Me.lblNomSub = New System.Windows.Forms.Label()
        Me.lblCodIdSub = New System.Windows.Forms.Label()
        Me.txtNomSub = New System.Windows.Forms.TextBox()
        Me.btLocalizaSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdSub = New System.Windows.Forms.TextBox()
        Me.txtIdBar = New System.Windows.Forms.TextBox()
        Me.btLimparBarramento = New System.Windows.Forms.Button()
        Me.lblCodidBar = New System.Windows.Forms.Label()
        Me.btLocalizaBarramento = New System.Windows.Forms.Button()
        Me.txtCodidBar = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.lblNom = New System.Windows.Forms.Label()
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
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(938, 54)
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
        Me.GroupBox1.Controls.Add(Me.txtIdUntrs)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.btLimparTransfSubestacao)
        Me.GroupBox1.Controls.Add(Me.lblCodIdUntrs)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTransfSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdUntrs)
        Me.GroupBox1.Controls.Add(Me.chkAtip)
        Me.GroupBox1.Controls.Add(Me.chkReconfig)
        Me.GroupBox1.Controls.Add(Me.txtTen_ope)
        Me.GroupBox1.Controls.Add(Me.lblTen_ope)
        Me.GroupBox1.Controls.Add(Me.txtIdTten)
        Me.GroupBox1.Controls.Add(Me.btLimparTensao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTten)
        Me.GroupBox1.Controls.Add(Me.txtDescrTten)
        Me.GroupBox1.Controls.Add(Me.lblTenTten)
        Me.GroupBox1.Controls.Add(Me.txtTenTten)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTensao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTten)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTten)
        Me.GroupBox1.Controls.Add(Me.txtIdSub)
        Me.GroupBox1.Controls.Add(Me.btLimparSubestacao)
        Me.GroupBox1.Controls.Add(Me.lblNomSub)
        Me.GroupBox1.Controls.Add(Me.lblCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtNomSub)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtIdBar)
        Me.GroupBox1.Controls.Add(Me.btLimparBarramento)
        Me.GroupBox1.Controls.Add(Me.lblCodidBar)
        Me.GroupBox1.Controls.Add(Me.btLocalizaBarramento)
        Me.GroupBox1.Controls.Add(Me.txtCodidBar)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.txtNom)
        Me.GroupBox1.Controls.Add(Me.lblNom)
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
        Me.GroupBox1.Size = New System.Drawing.Size(914, 349)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Circuito de Média Tensão"
        '
        'txtIdUntrs
        '
        Me.txtIdUntrs.Enabled = False
        Me.txtIdUntrs.Location = New System.Drawing.Point(936, 143)
        Me.txtIdUntrs.Name = "txtIdUntrs"
        Me.txtIdUntrs.ReadOnly = True
        Me.txtIdUntrs.Size = New System.Drawing.Size(50, 23)
        Me.txtIdUntrs.TabIndex = 699
        Me.txtIdUntrs.TabStop = False
        Me.txtIdUntrs.Visible = False
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(189, 308)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(714, 23)
        Me.txtDescr.TabIndex = 21
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(94, 311)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 698
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(16, 181)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(887, 121)
        Me.TabControl1.TabIndex = 20
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.txtEnes_01)
        Me.TabPage1.Controls.Add(Me.txtEnes_10)
        Me.TabPage1.Controls.Add(Me.lblEnes_09)
        Me.TabPage1.Controls.Add(Me.txtEnes_04)
        Me.TabPage1.Controls.Add(Me.lblEnes_08)
        Me.TabPage1.Controls.Add(Me.txtEnes_09)
        Me.TabPage1.Controls.Add(Me.lblEnes_04)
        Me.TabPage1.Controls.Add(Me.lblEnes_10)
        Me.TabPage1.Controls.Add(Me.lblEnes_05)
        Me.TabPage1.Controls.Add(Me.txtEnes_03)
        Me.TabPage1.Controls.Add(Me.txtEnes_08)
        Me.TabPage1.Controls.Add(Me.lblEnes_11)
        Me.TabPage1.Controls.Add(Me.lblEnes_03)
        Me.TabPage1.Controls.Add(Me.lblEnes_01)
        Me.TabPage1.Controls.Add(Me.txtEnes_11)
        Me.TabPage1.Controls.Add(Me.txtEnes_02)
        Me.TabPage1.Controls.Add(Me.txtEnes_05)
        Me.TabPage1.Controls.Add(Me.lblEnes_12)
        Me.TabPage1.Controls.Add(Me.txtEnes_07)
        Me.TabPage1.Controls.Add(Me.lblEnes_06)
        Me.TabPage1.Controls.Add(Me.txtEnes_12)
        Me.TabPage1.Controls.Add(Me.lblEnes_02)
        Me.TabPage1.Controls.Add(Me.txtEnes_06)
        Me.TabPage1.Controls.Add(Me.lblEnes_07)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(879, 93)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Energia Ativa Medida (kWh)"
        '
        'txtEnes_01
        '
        Me.txtEnes_01.AccessibleDescription = "Energia Medida - kWh 1º Período"
        Me.txtEnes_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_01.Location = New System.Drawing.Point(169, 6)
        Me.txtEnes_01.MaxLength = 14
        Me.txtEnes_01.Name = "txtEnes_01"
        Me.txtEnes_01.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_01.TabIndex = 1
        Me.txtEnes_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEnes_10
        '
        Me.txtEnes_10.AccessibleDescription = "Energia Medida - kWh 10º Período"
        Me.txtEnes_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_10.Location = New System.Drawing.Point(701, 6)
        Me.txtEnes_10.MaxLength = 14
        Me.txtEnes_10.Name = "txtEnes_10"
        Me.txtEnes_10.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_10.TabIndex = 10
        Me.txtEnes_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnes_09
        '
        Me.lblEnes_09.AutoSize = True
        Me.lblEnes_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_09.Location = New System.Drawing.Point(425, 68)
        Me.lblEnes_09.Name = "lblEnes_09"
        Me.lblEnes_09.Size = New System.Drawing.Size(92, 15)
        Me.lblEnes_09.TabIndex = 16
        Me.lblEnes_09.Text = "kWh 9º Período:"
        '
        'txtEnes_04
        '
        Me.txtEnes_04.AccessibleDescription = "Energia Medida - kWh 4º Período"
        Me.txtEnes_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_04.Location = New System.Drawing.Point(346, 6)
        Me.txtEnes_04.MaxLength = 14
        Me.txtEnes_04.Name = "txtEnes_04"
        Me.txtEnes_04.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_04.TabIndex = 4
        Me.txtEnes_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnes_08
        '
        Me.lblEnes_08.AutoSize = True
        Me.lblEnes_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_08.Location = New System.Drawing.Point(425, 39)
        Me.lblEnes_08.Name = "lblEnes_08"
        Me.lblEnes_08.Size = New System.Drawing.Size(92, 15)
        Me.lblEnes_08.TabIndex = 14
        Me.lblEnes_08.Text = "kWh 8º Período:"
        '
        'txtEnes_09
        '
        Me.txtEnes_09.AccessibleDescription = "Energia Medida - kWh 9º Período"
        Me.txtEnes_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_09.Location = New System.Drawing.Point(523, 64)
        Me.txtEnes_09.MaxLength = 14
        Me.txtEnes_09.Name = "txtEnes_09"
        Me.txtEnes_09.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_09.TabIndex = 9
        Me.txtEnes_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnes_04
        '
        Me.lblEnes_04.AutoSize = True
        Me.lblEnes_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_04.Location = New System.Drawing.Point(248, 10)
        Me.lblEnes_04.Name = "lblEnes_04"
        Me.lblEnes_04.Size = New System.Drawing.Size(92, 15)
        Me.lblEnes_04.TabIndex = 6
        Me.lblEnes_04.Text = "kWh 4º Período:"
        '
        'lblEnes_10
        '
        Me.lblEnes_10.AutoSize = True
        Me.lblEnes_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_10.Location = New System.Drawing.Point(597, 10)
        Me.lblEnes_10.Name = "lblEnes_10"
        Me.lblEnes_10.Size = New System.Drawing.Size(98, 15)
        Me.lblEnes_10.TabIndex = 18
        Me.lblEnes_10.Text = "kWh 10º Período:"
        '
        'lblEnes_05
        '
        Me.lblEnes_05.AutoSize = True
        Me.lblEnes_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_05.Location = New System.Drawing.Point(248, 39)
        Me.lblEnes_05.Name = "lblEnes_05"
        Me.lblEnes_05.Size = New System.Drawing.Size(92, 15)
        Me.lblEnes_05.TabIndex = 8
        Me.lblEnes_05.Text = "kWh 5º Período:"
        '
        'txtEnes_03
        '
        Me.txtEnes_03.AccessibleDescription = "Energia Medida - kWh 3º Período"
        Me.txtEnes_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_03.Location = New System.Drawing.Point(169, 64)
        Me.txtEnes_03.MaxLength = 14
        Me.txtEnes_03.Name = "txtEnes_03"
        Me.txtEnes_03.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_03.TabIndex = 3
        Me.txtEnes_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEnes_08
        '
        Me.txtEnes_08.AccessibleDescription = "Energia Medida - kWh 8º Período"
        Me.txtEnes_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_08.Location = New System.Drawing.Point(523, 35)
        Me.txtEnes_08.MaxLength = 14
        Me.txtEnes_08.Name = "txtEnes_08"
        Me.txtEnes_08.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_08.TabIndex = 8
        Me.txtEnes_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnes_11
        '
        Me.lblEnes_11.AutoSize = True
        Me.lblEnes_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_11.Location = New System.Drawing.Point(597, 39)
        Me.lblEnes_11.Name = "lblEnes_11"
        Me.lblEnes_11.Size = New System.Drawing.Size(98, 15)
        Me.lblEnes_11.TabIndex = 20
        Me.lblEnes_11.Text = "kWh 11º Período:"
        '
        'lblEnes_03
        '
        Me.lblEnes_03.AutoSize = True
        Me.lblEnes_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_03.Location = New System.Drawing.Point(71, 68)
        Me.lblEnes_03.Name = "lblEnes_03"
        Me.lblEnes_03.Size = New System.Drawing.Size(92, 15)
        Me.lblEnes_03.TabIndex = 4
        Me.lblEnes_03.Text = "kWh 3º Período:"
        '
        'lblEnes_01
        '
        Me.lblEnes_01.AutoSize = True
        Me.lblEnes_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_01.Location = New System.Drawing.Point(71, 10)
        Me.lblEnes_01.Name = "lblEnes_01"
        Me.lblEnes_01.Size = New System.Drawing.Size(92, 15)
        Me.lblEnes_01.TabIndex = 0
        Me.lblEnes_01.Text = "kWh 1º Período:"
        '
        'txtEnes_11
        '
        Me.txtEnes_11.AccessibleDescription = "Energia Medida - kWh 11º Período"
        Me.txtEnes_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_11.Location = New System.Drawing.Point(701, 35)
        Me.txtEnes_11.MaxLength = 14
        Me.txtEnes_11.Name = "txtEnes_11"
        Me.txtEnes_11.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_11.TabIndex = 11
        Me.txtEnes_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEnes_02
        '
        Me.txtEnes_02.AccessibleDescription = "Energia Medida - kWh 2º Período"
        Me.txtEnes_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_02.Location = New System.Drawing.Point(169, 35)
        Me.txtEnes_02.MaxLength = 14
        Me.txtEnes_02.Name = "txtEnes_02"
        Me.txtEnes_02.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_02.TabIndex = 2
        Me.txtEnes_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEnes_05
        '
        Me.txtEnes_05.AccessibleDescription = "Energia Medida - kWh 5º Período"
        Me.txtEnes_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_05.Location = New System.Drawing.Point(346, 35)
        Me.txtEnes_05.MaxLength = 14
        Me.txtEnes_05.Name = "txtEnes_05"
        Me.txtEnes_05.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_05.TabIndex = 5
        Me.txtEnes_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnes_12
        '
        Me.lblEnes_12.AutoSize = True
        Me.lblEnes_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_12.Location = New System.Drawing.Point(597, 68)
        Me.lblEnes_12.Name = "lblEnes_12"
        Me.lblEnes_12.Size = New System.Drawing.Size(98, 15)
        Me.lblEnes_12.TabIndex = 22
        Me.lblEnes_12.Text = "kWh 12º Período:"
        '
        'txtEnes_07
        '
        Me.txtEnes_07.AccessibleDescription = "Energia Medida - kWh 7º Período"
        Me.txtEnes_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_07.Location = New System.Drawing.Point(523, 6)
        Me.txtEnes_07.MaxLength = 14
        Me.txtEnes_07.Name = "txtEnes_07"
        Me.txtEnes_07.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_07.TabIndex = 7
        Me.txtEnes_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnes_06
        '
        Me.lblEnes_06.AutoSize = True
        Me.lblEnes_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_06.Location = New System.Drawing.Point(248, 68)
        Me.lblEnes_06.Name = "lblEnes_06"
        Me.lblEnes_06.Size = New System.Drawing.Size(92, 15)
        Me.lblEnes_06.TabIndex = 10
        Me.lblEnes_06.Text = "kWh 6º Período:"
        '
        'txtEnes_12
        '
        Me.txtEnes_12.AccessibleDescription = "Energia Medida - kWh 12º Período"
        Me.txtEnes_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_12.Location = New System.Drawing.Point(701, 64)
        Me.txtEnes_12.MaxLength = 14
        Me.txtEnes_12.Name = "txtEnes_12"
        Me.txtEnes_12.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_12.TabIndex = 12
        Me.txtEnes_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnes_02
        '
        Me.lblEnes_02.AutoSize = True
        Me.lblEnes_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_02.Location = New System.Drawing.Point(71, 39)
        Me.lblEnes_02.Name = "lblEnes_02"
        Me.lblEnes_02.Size = New System.Drawing.Size(92, 15)
        Me.lblEnes_02.TabIndex = 2
        Me.lblEnes_02.Text = "kWh 2º Período:"
        '
        'txtEnes_06
        '
        Me.txtEnes_06.AccessibleDescription = "Energia Medida - kWh 6º Período"
        Me.txtEnes_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_06.Location = New System.Drawing.Point(346, 64)
        Me.txtEnes_06.MaxLength = 14
        Me.txtEnes_06.Name = "txtEnes_06"
        Me.txtEnes_06.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_06.TabIndex = 6
        Me.txtEnes_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnes_07
        '
        Me.lblEnes_07.AutoSize = True
        Me.lblEnes_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnes_07.Location = New System.Drawing.Point(425, 10)
        Me.lblEnes_07.Name = "lblEnes_07"
        Me.lblEnes_07.Size = New System.Drawing.Size(92, 15)
        Me.lblEnes_07.TabIndex = 12
        Me.lblEnes_07.Text = "kWh 7º Período:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.txtPerd_a3a)
        Me.TabPage3.Controls.Add(Me.txtPerd_b_a4)
        Me.TabPage3.Controls.Add(Me.lblPerd_b_a3a)
        Me.TabPage3.Controls.Add(Me.txtPerd_med)
        Me.TabPage3.Controls.Add(Me.lblPerd_a4_b)
        Me.TabPage3.Controls.Add(Me.txtPerd_b_a3a)
        Me.TabPage3.Controls.Add(Me.lblPerd_med)
        Me.TabPage3.Controls.Add(Me.lblPerd_b_a4)
        Me.TabPage3.Controls.Add(Me.lblPerd_a3a_a4)
        Me.TabPage3.Controls.Add(Me.txtPerd_b)
        Me.TabPage3.Controls.Add(Me.txtPerd_a4_b)
        Me.TabPage3.Controls.Add(Me.lblPerd_b)
        Me.TabPage3.Controls.Add(Me.lblPerd_a3a)
        Me.TabPage3.Controls.Add(Me.txtPerd_a4)
        Me.TabPage3.Controls.Add(Me.txtPerd_a3a_a4)
        Me.TabPage3.Controls.Add(Me.txtPerd_a4_a3a)
        Me.TabPage3.Controls.Add(Me.lblPerd_a3a_b)
        Me.TabPage3.Controls.Add(Me.lblPerd_a4)
        Me.TabPage3.Controls.Add(Me.txtPerd_a3a_b)
        Me.TabPage3.Controls.Add(Me.lblPerd_a4_a3a)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(879, 93)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Perda Técnica de Energia (kWh)"
        '
        'txtPerd_a3a
        '
        Me.txtPerd_a3a.AccessibleDescription = "Perda Técnica - kWh A3a no Período"
        Me.txtPerd_a3a.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_a3a.Location = New System.Drawing.Point(169, 6)
        Me.txtPerd_a3a.MaxLength = 14
        Me.txtPerd_a3a.Name = "txtPerd_a3a"
        Me.txtPerd_a3a.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_a3a.TabIndex = 1
        Me.txtPerd_a3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPerd_b_a4
        '
        Me.txtPerd_b_a4.AccessibleDescription = "Perda Técnica - kWh B/A4 no Período"
        Me.txtPerd_b_a4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_b_a4.Location = New System.Drawing.Point(797, 6)
        Me.txtPerd_b_a4.MaxLength = 14
        Me.txtPerd_b_a4.Name = "txtPerd_b_a4"
        Me.txtPerd_b_a4.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_b_a4.TabIndex = 10
        Me.txtPerd_b_a4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPerd_b_a3a
        '
        Me.lblPerd_b_a3a.AutoSize = True
        Me.lblPerd_b_a3a.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_b_a3a.Location = New System.Drawing.Point(476, 68)
        Me.lblPerd_b_a3a.Name = "lblPerd_b_a3a"
        Me.lblPerd_b_a3a.Size = New System.Drawing.Size(130, 15)
        Me.lblPerd_b_a3a.TabIndex = 40
        Me.lblPerd_b_a3a.Text = "kWh B/A3a no Período:"
        '
        'txtPerd_med
        '
        Me.txtPerd_med.AccessibleDescription = "Perda Técnica - kWh Medidores no Período"
        Me.txtPerd_med.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_med.Location = New System.Drawing.Point(399, 6)
        Me.txtPerd_med.MaxLength = 14
        Me.txtPerd_med.Name = "txtPerd_med"
        Me.txtPerd_med.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_med.TabIndex = 4
        Me.txtPerd_med.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPerd_a4_b
        '
        Me.lblPerd_a4_b.AutoSize = True
        Me.lblPerd_a4_b.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_a4_b.Location = New System.Drawing.Point(482, 39)
        Me.lblPerd_a4_b.Name = "lblPerd_a4_b"
        Me.lblPerd_a4_b.Size = New System.Drawing.Size(124, 15)
        Me.lblPerd_a4_b.TabIndex = 38
        Me.lblPerd_a4_b.Text = "kWh A4/B no Período:"
        '
        'txtPerd_b_a3a
        '
        Me.txtPerd_b_a3a.AccessibleDescription = "Perda Técnica - kWh B/A3a no Período:"
        Me.txtPerd_b_a3a.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_b_a3a.Location = New System.Drawing.Point(612, 64)
        Me.txtPerd_b_a3a.MaxLength = 14
        Me.txtPerd_b_a3a.Name = "txtPerd_b_a3a"
        Me.txtPerd_b_a3a.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_b_a3a.TabIndex = 9
        Me.txtPerd_b_a3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPerd_med
        '
        Me.lblPerd_med.AutoSize = True
        Me.lblPerd_med.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_med.Location = New System.Drawing.Point(239, 10)
        Me.lblPerd_med.Name = "lblPerd_med"
        Me.lblPerd_med.Size = New System.Drawing.Size(154, 15)
        Me.lblPerd_med.TabIndex = 30
        Me.lblPerd_med.Text = "kWh Medidores no Período:"
        '
        'lblPerd_b_a4
        '
        Me.lblPerd_b_a4.AutoSize = True
        Me.lblPerd_b_a4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_b_a4.Location = New System.Drawing.Point(668, 10)
        Me.lblPerd_b_a4.Name = "lblPerd_b_a4"
        Me.lblPerd_b_a4.Size = New System.Drawing.Size(124, 15)
        Me.lblPerd_b_a4.TabIndex = 42
        Me.lblPerd_b_a4.Text = "kWh B/A4 no Período:"
        '
        'lblPerd_a3a_a4
        '
        Me.lblPerd_a3a_a4.AutoSize = True
        Me.lblPerd_a3a_a4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_a3a_a4.Location = New System.Drawing.Point(256, 39)
        Me.lblPerd_a3a_a4.Name = "lblPerd_a3a_a4"
        Me.lblPerd_a3a_a4.Size = New System.Drawing.Size(137, 15)
        Me.lblPerd_a3a_a4.TabIndex = 32
        Me.lblPerd_a3a_a4.Text = "kWh A3a/A4 no Período:"
        '
        'txtPerd_b
        '
        Me.txtPerd_b.AccessibleDescription = "Perda Técnica - kWh B no Período"
        Me.txtPerd_b.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_b.Location = New System.Drawing.Point(169, 64)
        Me.txtPerd_b.MaxLength = 14
        Me.txtPerd_b.Name = "txtPerd_b"
        Me.txtPerd_b.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_b.TabIndex = 3
        Me.txtPerd_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPerd_a4_b
        '
        Me.txtPerd_a4_b.AccessibleDescription = "Perda Técnica - kWh A4/B no Período"
        Me.txtPerd_a4_b.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_a4_b.Location = New System.Drawing.Point(612, 35)
        Me.txtPerd_a4_b.MaxLength = 14
        Me.txtPerd_a4_b.Name = "txtPerd_a4_b"
        Me.txtPerd_a4_b.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_a4_b.TabIndex = 8
        Me.txtPerd_a4_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPerd_b
        '
        Me.lblPerd_b.AutoSize = True
        Me.lblPerd_b.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_b.Location = New System.Drawing.Point(58, 68)
        Me.lblPerd_b.Name = "lblPerd_b"
        Me.lblPerd_b.Size = New System.Drawing.Size(105, 15)
        Me.lblPerd_b.TabIndex = 28
        Me.lblPerd_b.Text = "kWh B no Período:"
        '
        'lblPerd_a3a
        '
        Me.lblPerd_a3a.AutoSize = True
        Me.lblPerd_a3a.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_a3a.Location = New System.Drawing.Point(43, 10)
        Me.lblPerd_a3a.Name = "lblPerd_a3a"
        Me.lblPerd_a3a.Size = New System.Drawing.Size(118, 15)
        Me.lblPerd_a3a.TabIndex = 24
        Me.lblPerd_a3a.Text = "kWh A3a no Período:"
        '
        'txtPerd_a4
        '
        Me.txtPerd_a4.AccessibleDescription = "Perda Técnica - kWh A4 no Período"
        Me.txtPerd_a4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_a4.Location = New System.Drawing.Point(169, 35)
        Me.txtPerd_a4.MaxLength = 14
        Me.txtPerd_a4.Name = "txtPerd_a4"
        Me.txtPerd_a4.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_a4.TabIndex = 2
        Me.txtPerd_a4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPerd_a3a_a4
        '
        Me.txtPerd_a3a_a4.AccessibleDescription = "Perda Técnica - kWh A3a/A4 no Período"
        Me.txtPerd_a3a_a4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_a3a_a4.Location = New System.Drawing.Point(399, 35)
        Me.txtPerd_a3a_a4.MaxLength = 14
        Me.txtPerd_a3a_a4.Name = "txtPerd_a3a_a4"
        Me.txtPerd_a3a_a4.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_a3a_a4.TabIndex = 5
        Me.txtPerd_a3a_a4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPerd_a4_a3a
        '
        Me.txtPerd_a4_a3a.AccessibleDescription = "Perda Técnica - kWh A4/A3a no Período"
        Me.txtPerd_a4_a3a.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_a4_a3a.Location = New System.Drawing.Point(612, 6)
        Me.txtPerd_a4_a3a.MaxLength = 14
        Me.txtPerd_a4_a3a.Name = "txtPerd_a4_a3a"
        Me.txtPerd_a4_a3a.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_a4_a3a.TabIndex = 7
        Me.txtPerd_a4_a3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPerd_a3a_b
        '
        Me.lblPerd_a3a_b.AutoSize = True
        Me.lblPerd_a3a_b.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_a3a_b.Location = New System.Drawing.Point(263, 68)
        Me.lblPerd_a3a_b.Name = "lblPerd_a3a_b"
        Me.lblPerd_a3a_b.Size = New System.Drawing.Size(130, 15)
        Me.lblPerd_a3a_b.TabIndex = 34
        Me.lblPerd_a3a_b.Text = "kWh A3a/B no Período:"
        '
        'lblPerd_a4
        '
        Me.lblPerd_a4.AutoSize = True
        Me.lblPerd_a4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_a4.Location = New System.Drawing.Point(49, 39)
        Me.lblPerd_a4.Name = "lblPerd_a4"
        Me.lblPerd_a4.Size = New System.Drawing.Size(112, 15)
        Me.lblPerd_a4.TabIndex = 26
        Me.lblPerd_a4.Text = "kWh A4 no Período:"
        '
        'txtPerd_a3a_b
        '
        Me.txtPerd_a3a_b.AccessibleDescription = "Perda Técnica - kWh A3a/B no Período"
        Me.txtPerd_a3a_b.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerd_a3a_b.Location = New System.Drawing.Point(399, 64)
        Me.txtPerd_a3a_b.MaxLength = 14
        Me.txtPerd_a3a_b.Name = "txtPerd_a3a_b"
        Me.txtPerd_a3a_b.Size = New System.Drawing.Size(50, 23)
        Me.txtPerd_a3a_b.TabIndex = 6
        Me.txtPerd_a3a_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPerd_a4_a3a
        '
        Me.lblPerd_a4_a3a.AutoSize = True
        Me.lblPerd_a4_a3a.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerd_a4_a3a.Location = New System.Drawing.Point(469, 10)
        Me.lblPerd_a4_a3a.Name = "lblPerd_a4_a3a"
        Me.lblPerd_a4_a3a.Size = New System.Drawing.Size(137, 15)
        Me.lblPerd_a4_a3a.TabIndex = 36
        Me.lblPerd_a4_a3a.Text = "kWh A4/A3a no Período:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.txtPntmt_01)
        Me.TabPage2.Controls.Add(Me.txtPntmt_10)
        Me.TabPage2.Controls.Add(Me.lblPntmt_09)
        Me.TabPage2.Controls.Add(Me.txtPntmt_04)
        Me.TabPage2.Controls.Add(Me.lblPntmt_08)
        Me.TabPage2.Controls.Add(Me.txtPntmt_09)
        Me.TabPage2.Controls.Add(Me.lblPntmt_04)
        Me.TabPage2.Controls.Add(Me.lblPntmt_10)
        Me.TabPage2.Controls.Add(Me.lblPntmt_05)
        Me.TabPage2.Controls.Add(Me.txtPntmt_03)
        Me.TabPage2.Controls.Add(Me.txtPntmt_08)
        Me.TabPage2.Controls.Add(Me.lblPntmt_11)
        Me.TabPage2.Controls.Add(Me.lblPntmt_03)
        Me.TabPage2.Controls.Add(Me.lblPntmt_01)
        Me.TabPage2.Controls.Add(Me.txtPntmt_11)
        Me.TabPage2.Controls.Add(Me.txtPntmt_02)
        Me.TabPage2.Controls.Add(Me.txtPntmt_05)
        Me.TabPage2.Controls.Add(Me.lblPntmt_12)
        Me.TabPage2.Controls.Add(Me.txtPntmt_07)
        Me.TabPage2.Controls.Add(Me.lblPntmt_06)
        Me.TabPage2.Controls.Add(Me.txtPntmt_12)
        Me.TabPage2.Controls.Add(Me.lblPntmt_02)
        Me.TabPage2.Controls.Add(Me.txtPntmt_06)
        Me.TabPage2.Controls.Add(Me.lblPntmt_07)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(879, 93)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Perda não Técnica Estimada MT"
        '
        'txtPntmt_01
        '
        Me.txtPntmt_01.AccessibleDescription = "Perda não Técnica MT - kWh 1º Período"
        Me.txtPntmt_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_01.Location = New System.Drawing.Point(169, 6)
        Me.txtPntmt_01.MaxLength = 14
        Me.txtPntmt_01.Name = "txtPntmt_01"
        Me.txtPntmt_01.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_01.TabIndex = 1
        Me.txtPntmt_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPntmt_10
        '
        Me.txtPntmt_10.AccessibleDescription = "Perda não Técnica MT - kWh 10º Período"
        Me.txtPntmt_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_10.Location = New System.Drawing.Point(701, 6)
        Me.txtPntmt_10.MaxLength = 14
        Me.txtPntmt_10.Name = "txtPntmt_10"
        Me.txtPntmt_10.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_10.TabIndex = 10
        Me.txtPntmt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntmt_09
        '
        Me.lblPntmt_09.AutoSize = True
        Me.lblPntmt_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_09.Location = New System.Drawing.Point(425, 68)
        Me.lblPntmt_09.Name = "lblPntmt_09"
        Me.lblPntmt_09.Size = New System.Drawing.Size(92, 15)
        Me.lblPntmt_09.TabIndex = 43
        Me.lblPntmt_09.Text = "kWh 9º Período:"
        '
        'txtPntmt_04
        '
        Me.txtPntmt_04.AccessibleDescription = "Perda não Técnica MT - kWh 4º Período"
        Me.txtPntmt_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_04.Location = New System.Drawing.Point(346, 6)
        Me.txtPntmt_04.MaxLength = 14
        Me.txtPntmt_04.Name = "txtPntmt_04"
        Me.txtPntmt_04.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_04.TabIndex = 4
        Me.txtPntmt_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntmt_08
        '
        Me.lblPntmt_08.AutoSize = True
        Me.lblPntmt_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_08.Location = New System.Drawing.Point(425, 39)
        Me.lblPntmt_08.Name = "lblPntmt_08"
        Me.lblPntmt_08.Size = New System.Drawing.Size(92, 15)
        Me.lblPntmt_08.TabIndex = 42
        Me.lblPntmt_08.Text = "kWh 8º Período:"
        '
        'txtPntmt_09
        '
        Me.txtPntmt_09.AccessibleDescription = "Perda não Técnica MT - kWh 9º Período"
        Me.txtPntmt_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_09.Location = New System.Drawing.Point(523, 64)
        Me.txtPntmt_09.MaxLength = 14
        Me.txtPntmt_09.Name = "txtPntmt_09"
        Me.txtPntmt_09.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_09.TabIndex = 9
        Me.txtPntmt_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntmt_04
        '
        Me.lblPntmt_04.AutoSize = True
        Me.lblPntmt_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_04.Location = New System.Drawing.Point(248, 10)
        Me.lblPntmt_04.Name = "lblPntmt_04"
        Me.lblPntmt_04.Size = New System.Drawing.Size(92, 15)
        Me.lblPntmt_04.TabIndex = 31
        Me.lblPntmt_04.Text = "kWh 4º Período:"
        '
        'lblPntmt_10
        '
        Me.lblPntmt_10.AutoSize = True
        Me.lblPntmt_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_10.Location = New System.Drawing.Point(597, 10)
        Me.lblPntmt_10.Name = "lblPntmt_10"
        Me.lblPntmt_10.Size = New System.Drawing.Size(98, 15)
        Me.lblPntmt_10.TabIndex = 44
        Me.lblPntmt_10.Text = "kWh 10º Período:"
        '
        'lblPntmt_05
        '
        Me.lblPntmt_05.AutoSize = True
        Me.lblPntmt_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_05.Location = New System.Drawing.Point(248, 39)
        Me.lblPntmt_05.Name = "lblPntmt_05"
        Me.lblPntmt_05.Size = New System.Drawing.Size(92, 15)
        Me.lblPntmt_05.TabIndex = 34
        Me.lblPntmt_05.Text = "kWh 5º Período:"
        '
        'txtPntmt_03
        '
        Me.txtPntmt_03.AccessibleDescription = "Perda não Técnica MT - kWh 3º Período"
        Me.txtPntmt_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_03.Location = New System.Drawing.Point(169, 64)
        Me.txtPntmt_03.MaxLength = 14
        Me.txtPntmt_03.Name = "txtPntmt_03"
        Me.txtPntmt_03.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_03.TabIndex = 3
        Me.txtPntmt_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPntmt_08
        '
        Me.txtPntmt_08.AccessibleDescription = "Perda não Técnica MT - kWh 8º Período"
        Me.txtPntmt_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_08.Location = New System.Drawing.Point(523, 35)
        Me.txtPntmt_08.MaxLength = 14
        Me.txtPntmt_08.Name = "txtPntmt_08"
        Me.txtPntmt_08.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_08.TabIndex = 8
        Me.txtPntmt_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntmt_11
        '
        Me.lblPntmt_11.AutoSize = True
        Me.lblPntmt_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_11.Location = New System.Drawing.Point(597, 39)
        Me.lblPntmt_11.Name = "lblPntmt_11"
        Me.lblPntmt_11.Size = New System.Drawing.Size(98, 15)
        Me.lblPntmt_11.TabIndex = 45
        Me.lblPntmt_11.Text = "kWh 11º Período:"
        '
        'lblPntmt_03
        '
        Me.lblPntmt_03.AutoSize = True
        Me.lblPntmt_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_03.Location = New System.Drawing.Point(71, 68)
        Me.lblPntmt_03.Name = "lblPntmt_03"
        Me.lblPntmt_03.Size = New System.Drawing.Size(92, 15)
        Me.lblPntmt_03.TabIndex = 28
        Me.lblPntmt_03.Text = "kWh 3º Período:"
        '
        'lblPntmt_01
        '
        Me.lblPntmt_01.AutoSize = True
        Me.lblPntmt_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_01.Location = New System.Drawing.Point(71, 10)
        Me.lblPntmt_01.Name = "lblPntmt_01"
        Me.lblPntmt_01.Size = New System.Drawing.Size(92, 15)
        Me.lblPntmt_01.TabIndex = 23
        Me.lblPntmt_01.Text = "kWh 1º Período:"
        '
        'txtPntmt_11
        '
        Me.txtPntmt_11.AccessibleDescription = "Perda não Técnica MT - kWh 11º Período"
        Me.txtPntmt_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_11.Location = New System.Drawing.Point(701, 35)
        Me.txtPntmt_11.MaxLength = 14
        Me.txtPntmt_11.Name = "txtPntmt_11"
        Me.txtPntmt_11.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_11.TabIndex = 11
        Me.txtPntmt_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPntmt_02
        '
        Me.txtPntmt_02.AccessibleDescription = "Perda não Técnica MT - kWh 2º Período"
        Me.txtPntmt_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_02.Location = New System.Drawing.Point(169, 35)
        Me.txtPntmt_02.MaxLength = 14
        Me.txtPntmt_02.Name = "txtPntmt_02"
        Me.txtPntmt_02.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_02.TabIndex = 2
        Me.txtPntmt_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPntmt_05
        '
        Me.txtPntmt_05.AccessibleDescription = "Perda não Técnica MT - kWh 5º Período"
        Me.txtPntmt_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_05.Location = New System.Drawing.Point(346, 35)
        Me.txtPntmt_05.MaxLength = 14
        Me.txtPntmt_05.Name = "txtPntmt_05"
        Me.txtPntmt_05.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_05.TabIndex = 5
        Me.txtPntmt_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntmt_12
        '
        Me.lblPntmt_12.AutoSize = True
        Me.lblPntmt_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_12.Location = New System.Drawing.Point(597, 68)
        Me.lblPntmt_12.Name = "lblPntmt_12"
        Me.lblPntmt_12.Size = New System.Drawing.Size(98, 15)
        Me.lblPntmt_12.TabIndex = 46
        Me.lblPntmt_12.Text = "kWh 12º Período:"
        '
        'txtPntmt_07
        '
        Me.txtPntmt_07.AccessibleDescription = "Perda não Técnica MT - kWh 7º Período"
        Me.txtPntmt_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_07.Location = New System.Drawing.Point(523, 6)
        Me.txtPntmt_07.MaxLength = 14
        Me.txtPntmt_07.Name = "txtPntmt_07"
        Me.txtPntmt_07.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_07.TabIndex = 7
        Me.txtPntmt_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntmt_06
        '
        Me.lblPntmt_06.AutoSize = True
        Me.lblPntmt_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_06.Location = New System.Drawing.Point(248, 68)
        Me.lblPntmt_06.Name = "lblPntmt_06"
        Me.lblPntmt_06.Size = New System.Drawing.Size(92, 15)
        Me.lblPntmt_06.TabIndex = 37
        Me.lblPntmt_06.Text = "kWh 6º Período:"
        '
        'txtPntmt_12
        '
        Me.txtPntmt_12.AccessibleDescription = "Perda não Técnica MT - kWh 12º Período"
        Me.txtPntmt_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_12.Location = New System.Drawing.Point(701, 64)
        Me.txtPntmt_12.MaxLength = 14
        Me.txtPntmt_12.Name = "txtPntmt_12"
        Me.txtPntmt_12.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_12.TabIndex = 12
        Me.txtPntmt_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntmt_02
        '
        Me.lblPntmt_02.AutoSize = True
        Me.lblPntmt_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_02.Location = New System.Drawing.Point(71, 39)
        Me.lblPntmt_02.Name = "lblPntmt_02"
        Me.lblPntmt_02.Size = New System.Drawing.Size(92, 15)
        Me.lblPntmt_02.TabIndex = 25
        Me.lblPntmt_02.Text = "kWh 2º Período:"
        '
        'txtPntmt_06
        '
        Me.txtPntmt_06.AccessibleDescription = "Perda não Técnica MT - kWh 6º Período"
        Me.txtPntmt_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntmt_06.Location = New System.Drawing.Point(346, 64)
        Me.txtPntmt_06.MaxLength = 14
        Me.txtPntmt_06.Name = "txtPntmt_06"
        Me.txtPntmt_06.Size = New System.Drawing.Size(50, 23)
        Me.txtPntmt_06.TabIndex = 6
        Me.txtPntmt_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntmt_07
        '
        Me.lblPntmt_07.AutoSize = True
        Me.lblPntmt_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntmt_07.Location = New System.Drawing.Point(425, 10)
        Me.lblPntmt_07.Name = "lblPntmt_07"
        Me.lblPntmt_07.Size = New System.Drawing.Size(92, 15)
        Me.lblPntmt_07.TabIndex = 41
        Me.lblPntmt_07.Text = "kWh 7º Período:"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.txtPntbt_01)
        Me.TabPage4.Controls.Add(Me.txtPntbt_10)
        Me.TabPage4.Controls.Add(Me.lblPntbt_09)
        Me.TabPage4.Controls.Add(Me.txtPntbt_04)
        Me.TabPage4.Controls.Add(Me.lblPntbt_08)
        Me.TabPage4.Controls.Add(Me.txtPntbt_09)
        Me.TabPage4.Controls.Add(Me.lblPntbt_04)
        Me.TabPage4.Controls.Add(Me.lblPntbt_10)
        Me.TabPage4.Controls.Add(Me.lblPntbt_05)
        Me.TabPage4.Controls.Add(Me.txtPntbt_03)
        Me.TabPage4.Controls.Add(Me.txtPntbt_08)
        Me.TabPage4.Controls.Add(Me.lblPntbt_11)
        Me.TabPage4.Controls.Add(Me.lblPntbt_03)
        Me.TabPage4.Controls.Add(Me.lblPntbt_01)
        Me.TabPage4.Controls.Add(Me.txtPntbt_11)
        Me.TabPage4.Controls.Add(Me.txtPntbt_02)
        Me.TabPage4.Controls.Add(Me.txtPntbt_05)
        Me.TabPage4.Controls.Add(Me.lblPntbt_12)
        Me.TabPage4.Controls.Add(Me.txtPntbt_07)
        Me.TabPage4.Controls.Add(Me.lblPntbt_06)
        Me.TabPage4.Controls.Add(Me.txtPntbt_12)
        Me.TabPage4.Controls.Add(Me.lblPntbt_02)
        Me.TabPage4.Controls.Add(Me.txtPntbt_06)
        Me.TabPage4.Controls.Add(Me.lblPntbt_07)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(879, 93)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Perda não Técnica Estimada BT"
        '
        'txtPntbt_01
        '
        Me.txtPntbt_01.AccessibleDescription = "Perda não Técnica BT - kWh 1º Período"
        Me.txtPntbt_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_01.Location = New System.Drawing.Point(169, 6)
        Me.txtPntbt_01.MaxLength = 14
        Me.txtPntbt_01.Name = "txtPntbt_01"
        Me.txtPntbt_01.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_01.TabIndex = 1
        Me.txtPntbt_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPntbt_10
        '
        Me.txtPntbt_10.AccessibleDescription = "Perda não Técnica BT - kWh 10º Período"
        Me.txtPntbt_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_10.Location = New System.Drawing.Point(701, 6)
        Me.txtPntbt_10.MaxLength = 14
        Me.txtPntbt_10.Name = "txtPntbt_10"
        Me.txtPntbt_10.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_10.TabIndex = 10
        Me.txtPntbt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntbt_09
        '
        Me.lblPntbt_09.AutoSize = True
        Me.lblPntbt_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_09.Location = New System.Drawing.Point(425, 68)
        Me.lblPntbt_09.Name = "lblPntbt_09"
        Me.lblPntbt_09.Size = New System.Drawing.Size(92, 15)
        Me.lblPntbt_09.TabIndex = 67
        Me.lblPntbt_09.Text = "kWh 9º Período:"
        '
        'txtPntbt_04
        '
        Me.txtPntbt_04.AccessibleDescription = "Perda não Técnica BT - kWh 4º Período"
        Me.txtPntbt_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_04.Location = New System.Drawing.Point(346, 6)
        Me.txtPntbt_04.MaxLength = 14
        Me.txtPntbt_04.Name = "txtPntbt_04"
        Me.txtPntbt_04.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_04.TabIndex = 4
        Me.txtPntbt_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntbt_08
        '
        Me.lblPntbt_08.AutoSize = True
        Me.lblPntbt_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_08.Location = New System.Drawing.Point(425, 39)
        Me.lblPntbt_08.Name = "lblPntbt_08"
        Me.lblPntbt_08.Size = New System.Drawing.Size(92, 15)
        Me.lblPntbt_08.TabIndex = 66
        Me.lblPntbt_08.Text = "kWh 8º Período:"
        '
        'txtPntbt_09
        '
        Me.txtPntbt_09.AccessibleDescription = "Perda não Técnica BT - kWh 9º Período"
        Me.txtPntbt_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_09.Location = New System.Drawing.Point(523, 64)
        Me.txtPntbt_09.MaxLength = 14
        Me.txtPntbt_09.Name = "txtPntbt_09"
        Me.txtPntbt_09.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_09.TabIndex = 9
        Me.txtPntbt_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntbt_04
        '
        Me.lblPntbt_04.AutoSize = True
        Me.lblPntbt_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_04.Location = New System.Drawing.Point(248, 10)
        Me.lblPntbt_04.Name = "lblPntbt_04"
        Me.lblPntbt_04.Size = New System.Drawing.Size(92, 15)
        Me.lblPntbt_04.TabIndex = 62
        Me.lblPntbt_04.Text = "kWh 4º Período:"
        '
        'lblPntbt_10
        '
        Me.lblPntbt_10.AutoSize = True
        Me.lblPntbt_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_10.Location = New System.Drawing.Point(597, 10)
        Me.lblPntbt_10.Name = "lblPntbt_10"
        Me.lblPntbt_10.Size = New System.Drawing.Size(98, 15)
        Me.lblPntbt_10.TabIndex = 68
        Me.lblPntbt_10.Text = "kWh 10º Período:"
        '
        'lblPntbt_05
        '
        Me.lblPntbt_05.AutoSize = True
        Me.lblPntbt_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_05.Location = New System.Drawing.Point(248, 39)
        Me.lblPntbt_05.Name = "lblPntbt_05"
        Me.lblPntbt_05.Size = New System.Drawing.Size(92, 15)
        Me.lblPntbt_05.TabIndex = 63
        Me.lblPntbt_05.Text = "kWh 5º Período:"
        '
        'txtPntbt_03
        '
        Me.txtPntbt_03.AccessibleDescription = "Perda não Técnica BT - kWh 3º Período"
        Me.txtPntbt_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_03.Location = New System.Drawing.Point(169, 64)
        Me.txtPntbt_03.MaxLength = 14
        Me.txtPntbt_03.Name = "txtPntbt_03"
        Me.txtPntbt_03.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_03.TabIndex = 3
        Me.txtPntbt_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPntbt_08
        '
        Me.txtPntbt_08.AccessibleDescription = "Perda não Técnica BT - kWh 8º Período"
        Me.txtPntbt_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_08.Location = New System.Drawing.Point(523, 35)
        Me.txtPntbt_08.MaxLength = 14
        Me.txtPntbt_08.Name = "txtPntbt_08"
        Me.txtPntbt_08.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_08.TabIndex = 8
        Me.txtPntbt_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntbt_11
        '
        Me.lblPntbt_11.AutoSize = True
        Me.lblPntbt_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_11.Location = New System.Drawing.Point(597, 39)
        Me.lblPntbt_11.Name = "lblPntbt_11"
        Me.lblPntbt_11.Size = New System.Drawing.Size(98, 15)
        Me.lblPntbt_11.TabIndex = 69
        Me.lblPntbt_11.Text = "kWh 11º Período:"
        '
        'lblPntbt_03
        '
        Me.lblPntbt_03.AutoSize = True
        Me.lblPntbt_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_03.Location = New System.Drawing.Point(71, 68)
        Me.lblPntbt_03.Name = "lblPntbt_03"
        Me.lblPntbt_03.Size = New System.Drawing.Size(92, 15)
        Me.lblPntbt_03.TabIndex = 61
        Me.lblPntbt_03.Text = "kWh 3º Período:"
        '
        'lblPntbt_01
        '
        Me.lblPntbt_01.AutoSize = True
        Me.lblPntbt_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_01.Location = New System.Drawing.Point(71, 10)
        Me.lblPntbt_01.Name = "lblPntbt_01"
        Me.lblPntbt_01.Size = New System.Drawing.Size(92, 15)
        Me.lblPntbt_01.TabIndex = 59
        Me.lblPntbt_01.Text = "kWh 1º Período:"
        '
        'txtPntbt_11
        '
        Me.txtPntbt_11.AccessibleDescription = "Perda não Técnica BT - kWh 11º Período"
        Me.txtPntbt_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_11.Location = New System.Drawing.Point(701, 35)
        Me.txtPntbt_11.MaxLength = 14
        Me.txtPntbt_11.Name = "txtPntbt_11"
        Me.txtPntbt_11.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_11.TabIndex = 11
        Me.txtPntbt_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPntbt_02
        '
        Me.txtPntbt_02.AccessibleDescription = "Perda não Técnica BT - kWh 2º Período"
        Me.txtPntbt_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_02.Location = New System.Drawing.Point(169, 35)
        Me.txtPntbt_02.MaxLength = 14
        Me.txtPntbt_02.Name = "txtPntbt_02"
        Me.txtPntbt_02.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_02.TabIndex = 2
        Me.txtPntbt_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPntbt_05
        '
        Me.txtPntbt_05.AccessibleDescription = "Perda não Técnica BT - kWh 5º Período"
        Me.txtPntbt_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_05.Location = New System.Drawing.Point(346, 35)
        Me.txtPntbt_05.MaxLength = 14
        Me.txtPntbt_05.Name = "txtPntbt_05"
        Me.txtPntbt_05.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_05.TabIndex = 5
        Me.txtPntbt_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntbt_12
        '
        Me.lblPntbt_12.AutoSize = True
        Me.lblPntbt_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_12.Location = New System.Drawing.Point(597, 68)
        Me.lblPntbt_12.Name = "lblPntbt_12"
        Me.lblPntbt_12.Size = New System.Drawing.Size(98, 15)
        Me.lblPntbt_12.TabIndex = 70
        Me.lblPntbt_12.Text = "kWh 12º Período:"
        '
        'txtPntbt_07
        '
        Me.txtPntbt_07.AccessibleDescription = "Perda não Técnica BT - kWh 7º Período"
        Me.txtPntbt_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_07.Location = New System.Drawing.Point(523, 6)
        Me.txtPntbt_07.MaxLength = 14
        Me.txtPntbt_07.Name = "txtPntbt_07"
        Me.txtPntbt_07.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_07.TabIndex = 7
        Me.txtPntbt_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntbt_06
        '
        Me.lblPntbt_06.AutoSize = True
        Me.lblPntbt_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_06.Location = New System.Drawing.Point(248, 68)
        Me.lblPntbt_06.Name = "lblPntbt_06"
        Me.lblPntbt_06.Size = New System.Drawing.Size(92, 15)
        Me.lblPntbt_06.TabIndex = 64
        Me.lblPntbt_06.Text = "kWh 6º Período:"
        '
        'txtPntbt_12
        '
        Me.txtPntbt_12.AccessibleDescription = "Perda não Técnica BT - kWh 12º Período"
        Me.txtPntbt_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_12.Location = New System.Drawing.Point(701, 64)
        Me.txtPntbt_12.MaxLength = 14
        Me.txtPntbt_12.Name = "txtPntbt_12"
        Me.txtPntbt_12.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_12.TabIndex = 12
        Me.txtPntbt_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntbt_02
        '
        Me.lblPntbt_02.AutoSize = True
        Me.lblPntbt_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_02.Location = New System.Drawing.Point(71, 39)
        Me.lblPntbt_02.Name = "lblPntbt_02"
        Me.lblPntbt_02.Size = New System.Drawing.Size(92, 15)
        Me.lblPntbt_02.TabIndex = 60
        Me.lblPntbt_02.Text = "kWh 2º Período:"
        '
        'txtPntbt_06
        '
        Me.txtPntbt_06.AccessibleDescription = "Perda não Técnica BT - kWh 6º Período"
        Me.txtPntbt_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPntbt_06.Location = New System.Drawing.Point(346, 64)
        Me.txtPntbt_06.MaxLength = 14
        Me.txtPntbt_06.Name = "txtPntbt_06"
        Me.txtPntbt_06.Size = New System.Drawing.Size(50, 23)
        Me.txtPntbt_06.TabIndex = 6
        Me.txtPntbt_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPntbt_07
        '
        Me.lblPntbt_07.AutoSize = True
        Me.lblPntbt_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPntbt_07.Location = New System.Drawing.Point(425, 10)
        Me.lblPntbt_07.Name = "lblPntbt_07"
        Me.lblPntbt_07.Size = New System.Drawing.Size(92, 15)
        Me.lblPntbt_07.TabIndex = 65
        Me.lblPntbt_07.Text = "kWh 7º Período:"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(16, 174)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(885, 1)
        Me.Panel2.TabIndex = 695
        '
        'btLimparTransfSubestacao
        '
        Me.btLimparTransfSubestacao.Image = CType(resources.GetObject("btLimparTransfSubestacao.Image"), System.Drawing.Image)
        Me.btLimparTransfSubestacao.Location = New System.Drawing.Point(285, 145)
        Me.btLimparTransfSubestacao.Name = "btLimparTransfSubestacao"
        Me.btLimparTransfSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTransfSubestacao.TabIndex = 17
        Me.btLimparTransfSubestacao.UseVisualStyleBackColor = True
        '
        'lblCodIdUntrs
        '
        Me.lblCodIdUntrs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdUntrs.AutoSize = True
        Me.lblCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdUntrs.Location = New System.Drawing.Point(32, 149)
        Me.lblCodIdUntrs.Name = "lblCodIdUntrs"
        Me.lblCodIdUntrs.Size = New System.Drawing.Size(151, 15)
        Me.lblCodIdUntrs.TabIndex = 694
        Me.lblCodIdUntrs.Text = "Código Transf. Subestação:"
        Me.lblCodIdUntrs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizaTransfSubestacao
        '
        Me.btLocalizaTransfSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTransfSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaTransfSubestacao.Location = New System.Drawing.Point(262, 145)
        Me.btLocalizaTransfSubestacao.Name = "btLocalizaTransfSubestacao"
        Me.btLocalizaTransfSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTransfSubestacao.TabIndex = 16
        Me.btLocalizaTransfSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdUntrs
        '
        Me.txtCodIdUntrs.AccessibleDescription = "Código Transf. Subestação"
        Me.txtCodIdUntrs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdUntrs.Location = New System.Drawing.Point(189, 145)
        Me.txtCodIdUntrs.MaxLength = 5
        Me.txtCodIdUntrs.Name = "txtCodIdUntrs"
        Me.txtCodIdUntrs.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdUntrs.TabIndex = 15
        '
        'chkAtip
        '
        Me.chkAtip.AutoSize = True
        Me.chkAtip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAtip.Location = New System.Drawing.Point(371, 147)
        Me.chkAtip.Name = "chkAtip"
        Me.chkAtip.Size = New System.Drawing.Size(164, 19)
        Me.chkAtip.TabIndex = 18
        Me.chkAtip.Text = "Classificado como Atípico"
        '
        'chkReconfig
        '
        Me.chkReconfig.AutoSize = True
        Me.chkReconfig.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReconfig.Location = New System.Drawing.Point(581, 147)
        Me.chkReconfig.Name = "chkReconfig"
        Me.chkReconfig.Size = New System.Drawing.Size(200, 19)
        Me.chkReconfig.TabIndex = 19
        Me.chkReconfig.Text = "Sofreu Reconfiguração Relevante"
        '
        'txtTen_ope
        '
        Me.txtTen_ope.AccessibleDescription = "Tensão Operação (p.u.)"
        Me.txtTen_ope.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTen_ope.Location = New System.Drawing.Point(833, 51)
        Me.txtTen_ope.MaxLength = 14
        Me.txtTen_ope.Name = "txtTen_ope"
        Me.txtTen_ope.Size = New System.Drawing.Size(70, 23)
        Me.txtTen_ope.TabIndex = 5
        Me.txtTen_ope.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTen_ope
        '
        Me.lblTen_ope.AutoSize = True
        Me.lblTen_ope.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTen_ope.Location = New System.Drawing.Point(726, 55)
        Me.lblTen_ope.Name = "lblTen_ope"
        Me.lblTen_ope.Size = New System.Drawing.Size(101, 15)
        Me.lblTen_ope.TabIndex = 688
        Me.lblTen_ope.Text = "Tensão Op. (p.u.):"
        '
        'txtIdTten
        '
        Me.txtIdTten.Enabled = False
        Me.txtIdTten.Location = New System.Drawing.Point(936, 116)
        Me.txtIdTten.Name = "txtIdTten"
        Me.txtIdTten.ReadOnly = True
        Me.txtIdTten.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTten.TabIndex = 686
        Me.txtIdTten.TabStop = False
        Me.txtIdTten.Visible = False
        '
        'btLimparTensao
        '
        Me.btLimparTensao.Image = CType(resources.GetObject("btLimparTensao.Image"), System.Drawing.Image)
        Me.btLimparTensao.Location = New System.Drawing.Point(285, 116)
        Me.btLimparTensao.Name = "btLimparTensao"
        Me.btLimparTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTensao.TabIndex = 14
        Me.btLimparTensao.UseVisualStyleBackColor = True
        '
        'lblDescrTten
        '
        Me.lblDescrTten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTten.AutoSize = True
        Me.lblDescrTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTten.Location = New System.Drawing.Point(578, 120)
        Me.lblDescrTten.Name = "lblDescrTten"
        Me.lblDescrTten.Size = New System.Drawing.Size(118, 15)
        Me.lblDescrTten.TabIndex = 685
        Me.lblDescrTten.Text = "Descrição da Tensão:"
        Me.lblDescrTten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTten
        '
        Me.txtDescrTten.AccessibleDescription = "Descrição da Tensão"
        Me.txtDescrTten.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTten.Enabled = False
        Me.txtDescrTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTten.Location = New System.Drawing.Point(702, 116)
        Me.txtDescrTten.MaxLength = 255
        Me.txtDescrTten.Name = "txtDescrTten"
        Me.txtDescrTten.Size = New System.Drawing.Size(201, 23)
        Me.txtDescrTten.TabIndex = 682
        '
        'lblTenTten
        '
        Me.lblTenTten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTenTten.AutoSize = True
        Me.lblTenTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTenTten.Location = New System.Drawing.Point(368, 120)
        Me.lblTenTten.Name = "lblTenTten"
        Me.lblTenTten.Size = New System.Drawing.Size(66, 15)
        Me.lblTenTten.TabIndex = 684
        Me.lblTenTten.Text = "Tensão (V):"
        Me.lblTenTten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTenTten
        '
        Me.txtTenTten.AccessibleDescription = "Tensão (V)"
        Me.txtTenTten.BackColor = System.Drawing.SystemColors.Control
        Me.txtTenTten.Enabled = False
        Me.txtTenTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTenTten.Location = New System.Drawing.Point(440, 116)
        Me.txtTenTten.MaxLength = 11
        Me.txtTenTten.Name = "txtTenTten"
        Me.txtTenTten.Size = New System.Drawing.Size(119, 23)
        Me.txtTenTten.TabIndex = 681
        '
        'btLocalizaTensao
        '
        Me.btLocalizaTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTensao.Image = My.Resources.Resources.search1
        Me.btLocalizaTensao.Location = New System.Drawing.Point(262, 116)
        Me.btLocalizaTensao.Name = "btLocalizaTensao"
        Me.btLocalizaTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTensao.TabIndex = 13
        Me.btLocalizaTensao.UseVisualStyleBackColor = True
        '
        'txtCodIdTten
        '
        Me.txtCodIdTten.AccessibleDescription = "Código Tensão Nominal"
        Me.txtCodIdTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTten.Location = New System.Drawing.Point(189, 116)
        Me.txtCodIdTten.MaxLength = 3
        Me.txtCodIdTten.Name = "txtCodIdTten"
        Me.txtCodIdTten.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTten.TabIndex = 12
        '
        'lblCodIdTten
        '
        Me.lblCodIdTten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTten.AutoSize = True
        Me.lblCodIdTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTten.Location = New System.Drawing.Point(44, 120)
        Me.lblCodIdTten.Name = "lblCodIdTten"
        Me.lblCodIdTten.Size = New System.Drawing.Size(139, 15)
        Me.lblCodIdTten.TabIndex = 683
        Me.lblCodIdTten.Text = "Código Tensão Nominal:"
        Me.lblCodIdTten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtIdSub
        '
        Me.txtIdSub.Enabled = False
        Me.txtIdSub.Location = New System.Drawing.Point(987, 88)
        Me.txtIdSub.Name = "txtIdSub"
        Me.txtIdSub.ReadOnly = True
        Me.txtIdSub.Size = New System.Drawing.Size(50, 23)
        Me.txtIdSub.TabIndex = 677
        Me.txtIdSub.TabStop = False
        Me.txtIdSub.Visible = False
        '
        'btLimparSubestacao
        '
        Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
        Me.btLimparSubestacao.Location = New System.Drawing.Point(536, 87)
        Me.btLimparSubestacao.Name = "btLimparSubestacao"
        Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubestacao.TabIndex = 11
        Me.btLimparSubestacao.UseVisualStyleBackColor = True
        '
        'lblNomSub
        '
        Me.lblNomSub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblNomSub.AutoSize = True
        Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomSub.Location = New System.Drawing.Point(574, 91)
        Me.lblNomSub.Name = "lblNomSub"
        Me.lblNomSub.Size = New System.Drawing.Size(122, 15)
        Me.lblNomSub.TabIndex = 676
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
        Me.lblCodIdSub.Location = New System.Drawing.Point(322, 91)
        Me.lblCodIdSub.Name = "lblCodIdSub"
        Me.lblCodIdSub.Size = New System.Drawing.Size(112, 15)
        Me.lblCodIdSub.TabIndex = 675
        Me.lblCodIdSub.Text = "Código Subestação:"
        Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomSub
        '
        Me.txtNomSub.AccessibleDescription = "Nome Subestação"
        Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomSub.Enabled = False
        Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomSub.Location = New System.Drawing.Point(702, 87)
        Me.txtNomSub.MaxLength = 255
        Me.txtNomSub.Name = "txtNomSub"
        Me.txtNomSub.Size = New System.Drawing.Size(201, 23)
        Me.txtNomSub.TabIndex = 674
        '
        'btLocalizaSubestacao
        '
        Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSubestacao.Location = New System.Drawing.Point(513, 87)
        Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
        Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubestacao.TabIndex = 10
        Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdSub
        '
        Me.txtCodIdSub.AccessibleDescription = "Código Subestação"
        Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSub.Location = New System.Drawing.Point(440, 87)
        Me.txtCodIdSub.MaxLength = 20
        Me.txtCodIdSub.Name = "txtCodIdSub"
        Me.txtCodIdSub.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdSub.TabIndex = 9
        '
        'txtIdBar
        '
        Me.txtIdBar.Enabled = False
        Me.txtIdBar.Location = New System.Drawing.Point(936, 87)
        Me.txtIdBar.Name = "txtIdBar"
        Me.txtIdBar.ReadOnly = True
        Me.txtIdBar.Size = New System.Drawing.Size(50, 23)
        Me.txtIdBar.TabIndex = 669
        Me.txtIdBar.TabStop = False
        Me.txtIdBar.Visible = False
        '
        'btLimparBarramento
        '
        Me.btLimparBarramento.Image = CType(resources.GetObject("btLimparBarramento.Image"), System.Drawing.Image)
        Me.btLimparBarramento.Location = New System.Drawing.Point(285, 87)
        Me.btLimparBarramento.Name = "btLimparBarramento"
        Me.btLimparBarramento.Size = New System.Drawing.Size(23, 23)
        Me.btLimparBarramento.TabIndex = 8
        Me.btLimparBarramento.UseVisualStyleBackColor = True
        '
        'lblCodidBar
        '
        Me.lblCodidBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodidBar.AutoSize = True
        Me.lblCodidBar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodidBar.Location = New System.Drawing.Point(69, 91)
        Me.lblCodidBar.Name = "lblCodidBar"
        Me.lblCodidBar.Size = New System.Drawing.Size(114, 15)
        Me.lblCodidBar.TabIndex = 668
        Me.lblCodidBar.Text = "Código Barramento:"
        Me.lblCodidBar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btLocalizaBarramento
        '
        Me.btLocalizaBarramento.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaBarramento.Image = My.Resources.Resources.search1
        Me.btLocalizaBarramento.Location = New System.Drawing.Point(262, 87)
        Me.btLocalizaBarramento.Name = "btLocalizaBarramento"
        Me.btLocalizaBarramento.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaBarramento.TabIndex = 7
        Me.btLocalizaBarramento.UseVisualStyleBackColor = True
        '
        'txtCodidBar
        '
        Me.txtCodidBar.AccessibleDescription = "Código Barramento"
        Me.txtCodidBar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodidBar.Location = New System.Drawing.Point(189, 87)
        Me.txtCodidBar.MaxLength = 5
        Me.txtCodidBar.Name = "txtCodidBar"
        Me.txtCodidBar.Size = New System.Drawing.Size(70, 23)
        Me.txtCodidBar.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(16, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(885, 1)
        Me.Panel1.TabIndex = 422
        '
        'txtNom
        '
        Me.txtNom.AccessibleDescription = "Circuito Média Tensão"
        Me.txtNom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNom.Location = New System.Drawing.Point(440, 22)
        Me.txtNom.MaxLength = 255
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(463, 23)
        Me.txtNom.TabIndex = 2
        '
        'lblNom
        '
        Me.lblNom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblNom.AutoSize = True
        Me.lblNom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNom.Location = New System.Drawing.Point(305, 26)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(129, 15)
        Me.lblNom.TabIndex = 421
        Me.lblNom.Text = "Circuito Média Tensão:"
        Me.lblNom.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac
        '
        Me.txtPac.AccessibleDescription = "Ponto Acopl. Comum Elétrico"
        Me.txtPac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac.Location = New System.Drawing.Point(189, 51)
        Me.txtPac.MaxLength = 20
        Me.txtPac.Name = "txtPac"
        Me.txtPac.Size = New System.Drawing.Size(70, 23)
        Me.txtPac.TabIndex = 3
        '
        'lblPac
        '
        Me.lblPac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPac.AutoSize = True
        Me.lblPac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac.Location = New System.Drawing.Point(15, 55)
        Me.lblPac.Name = "lblPac"
        Me.lblPac.Size = New System.Drawing.Size(168, 15)
        Me.lblPac.TabIndex = 419
        Me.lblPac.Text = "Ponto Acopl. Comum Elétrico:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblPac.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(440, 51)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(280, 23)
        Me.txtDist.TabIndex = 4
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(301, 55)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 418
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
        Me.lblCod_id.Location = New System.Drawing.Point(64, 26)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
        Me.lblCod_id.TabIndex = 417
        Me.lblCod_id.Text = "Código Identificador:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código Identificador"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(189, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(865, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 585
        Me.txtId.TabStop = False
        '
        'frmCadastroCircuitoMediaTensao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(938, 418)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroCircuitoMediaTensao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro - Circuito de Média Tensão"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
