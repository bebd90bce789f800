Partial Class frmCadastroIndicadoresGerenciais
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblNimp = New System.Windows.Forms.Label()
        Me.txtNimp = New System.Windows.Forms.TextBox()
        Me.lblNfear = New System.Windows.Forms.Label()
        Me.txtNfear = New System.Windows.Forms.TextBox()
        Me.lblNfeau = New System.Windows.Forms.Label()
        Me.txtNfeau = New System.Windows.Forms.TextBox()
        Me.lblNfe = New System.Windows.Forms.Label()
        Me.txtNfe = New System.Windows.Forms.TextBox()
        Me.lblNfecdsl = New System.Windows.Forms.Label()
        Me.txtNfecdsl = New System.Windows.Forms.TextBox()
        Me.lblNfecdcl = New System.Windows.Forms.Label()
        Me.txtNfecdcl = New System.Windows.Forms.TextBox()
        Me.lblNfemc = New System.Windows.Forms.Label()
        Me.txtNfemc = New System.Windows.Forms.TextBox()
        Me.lblNcm = New System.Windows.Forms.Label()
        Me.txtNcm = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblNcco = New System.Windows.Forms.Label()
        Me.txtNcco = New System.Windows.Forms.TextBox()
        Me.lblNcip = New System.Windows.Forms.Label()
        Me.txtNcip = New System.Windows.Forms.TextBox()
        Me.lblNcpp = New System.Windows.Forms.Label()
        Me.txtNcpp = New System.Windows.Forms.TextBox()
        Me.lblNccp = New System.Windows.Forms.Label()
        Me.txtNccp = New System.Windows.Forms.TextBox()
        Me.lblNcsp = New System.Windows.Forms.Label()
        Me.txtNcsp = New System.Windows.Forms.TextBox()
        Me.lblNcind = New System.Windows.Forms.Label()
        Me.txtNcind = New System.Windows.Forms.TextBox()
        Me.lblNcres = New System.Windows.Forms.Label()
        Me.txtNcres = New System.Windows.Forms.TextBox()
        Me.lblNcr = New System.Windows.Forms.Label()
        Me.txtNcr = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblNtoi = New System.Windows.Forms.Label()
        Me.txtNtoi = New System.Windows.Forms.TextBox()
        Me.lblNii = New System.Windows.Forms.Label()
        Me.txtNii = New System.Windows.Forms.TextBox()
        Me.lblNsm = New System.Windows.Forms.Label()
        Me.txtNsm = New System.Windows.Forms.TextBox()
        Me.lblNea = New System.Windows.Forms.Label()
        Me.txtNea = New System.Windows.Forms.TextBox()
        Me.lblNsa = New System.Windows.Forms.Label()
        Me.txtNsa = New System.Windows.Forms.TextBox()
        Me.lblVtp = New System.Windows.Forms.Label()
        Me.txtVtp = New System.Windows.Forms.TextBox()
        Me.lblVmc = New System.Windows.Forms.Label()
        Me.txtVmc = New System.Windows.Forms.TextBox()
        Me.lblMaxvc = New System.Windows.Forms.Label()
        Me.txtMaxvc = New System.Windows.Forms.TextBox()
        Me.lblMinvc = New System.Windows.Forms.Label()
        Me.txtMinvc = New System.Windows.Forms.TextBox()
        Me.lblNcrde = New System.Windows.Forms.Label()
        Me.txtNcrde = New System.Windows.Forms.TextBox()
        Me.lblNcsde = New System.Windows.Forms.Label()
        Me.txtNcsde = New System.Windows.Forms.TextBox()
        Me.lblNrnedpau = New System.Windows.Forms.Label()
        Me.txtNrnedpau = New System.Windows.Forms.TextBox()
        Me.lblNrnsau = New System.Windows.Forms.Label()
        Me.txtNrnsau = New System.Windows.Forms.TextBox()
        Me.lblNrnedpar = New System.Windows.Forms.Label()
        Me.txtNrnedpar = New System.Windows.Forms.TextBox()
        Me.lblNrnsar = New System.Windows.Forms.Label()
        Me.txtNrnsar = New System.Windows.Forms.TextBox()
        Me.lblNruedpau = New System.Windows.Forms.Label()
        Me.txtNruedpau = New System.Windows.Forms.TextBox()
        Me.lblNrusau = New System.Windows.Forms.Label()
        Me.txtNrusau = New System.Windows.Forms.TextBox()
        Me.lblNruedpar = New System.Windows.Forms.Label()
        Me.txtNruedpar = New System.Windows.Forms.TextBox()
        Me.lblNrusar = New System.Windows.Forms.Label()
        Me.txtNrusar = New System.Windows.Forms.TextBox()
        Me.lblNvlbrp = New System.Windows.Forms.Label()
        Me.txtNvlbrp = New System.Windows.Forms.TextBox()
        Me.lblNvlbup = New System.Windows.Forms.Label()
        Me.txtNvlbup = New System.Windows.Forms.TextBox()
        Me.lblNvlbr = New System.Windows.Forms.Label()
        Me.txtNvlbr = New System.Windows.Forms.TextBox()
        Me.lblNvlbu = New System.Windows.Forms.Label()
        Me.txtNvlbu = New System.Windows.Forms.TextBox()
        Me.lblNlega = New System.Windows.Forms.Label()
        Me.txtNlega = New System.Windows.Forms.TextBox()
        Me.lblNlsga = New System.Windows.Forms.Label()
        Me.txtNlsga = New System.Windows.Forms.TextBox()
        Me.lblNlebu = New System.Windows.Forms.Label()
        Me.txtNlebu = New System.Windows.Forms.TextBox()
        Me.lblNlsbu = New System.Windows.Forms.Label()
        Me.txtNlsbu = New System.Windows.Forms.TextBox()
        Me.lblNlebr = New System.Windows.Forms.Label()
        Me.txtNlebr = New System.Windows.Forms.TextBox()
        Me.lblNlsbr = New System.Windows.Forms.Label()
        Me.txtNlsbr = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.lblNmorpop = New System.Windows.Forms.Label()
        Me.txtNmorpop = New System.Windows.Forms.TextBox()
        Me.lblNacdpop = New System.Windows.Forms.Label()
        Me.txtNacdpop = New System.Windows.Forms.TextBox()
        Me.lblNmorftr = New System.Windows.Forms.Label()
        Me.txtNmorftr = New System.Windows.Forms.TextBox()
        Me.lblNacdftr = New System.Windows.Forms.Label()
        Me.txtNacdftr = New System.Windows.Forms.TextBox()
        Me.lblNmorfpr = New System.Windows.Forms.Label()
        Me.txtNmorfpr = New System.Windows.Forms.TextBox()
        Me.lblNacdfpr = New System.Windows.Forms.Label()
        Me.txtNacdfpr = New System.Windows.Forms.TextBox()
        Me.lblNpad = New System.Windows.Forms.Label()
        Me.txtNpad = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblAno = New System.Windows.Forms.Label()
        Me.txtAno = New System.Windows.Forms.TextBox()
        Me.lblMes = New System.Windows.Forms.Label()
        Me.txtMes = New System.Windows.Forms.TextBox()
        Me.lblMun = New System.Windows.Forms.Label()
        Me.txtMun = New System.Windows.Forms.TextBox()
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
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 54)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btNovo
        '
        Me.btNovo.Image = Global.LanvoVex.My.Resources.Resources.add
        Me.btNovo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btNovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btNovo.Name = "btNovo"
        Me.btNovo.Size = New System.Drawing.Size(40, 51)
        Me.btNovo.Text = "&Novo"
        Me.btNovo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btSalvar
        '
        Me.btSalvar.Image = Global.LanvoVex.My.Resources.Resources.accept
        Me.btSalvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btSalvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btSalvar.Name = "btSalvar"
        Me.btSalvar.Size = New System.Drawing.Size(42, 51)
        Me.btSalvar.Text = "&Salvar"
        Me.btSalvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btExcluir
        '
        Me.btExcluir.Image = Global.LanvoVex.My.Resources.Resources.remove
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
        Me.btPesquisar.Image = Global.LanvoVex.My.Resources.Resources.search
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
        Me.btFechar.Image = Global.LanvoVex.My.Resources.Resources.home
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
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblAno)
        Me.GroupBox1.Controls.Add(Me.txtAno)
        Me.GroupBox1.Controls.Add(Me.lblMes)
        Me.GroupBox1.Controls.Add(Me.txtMes)
        Me.GroupBox1.Controls.Add(Me.lblMun)
        Me.GroupBox1.Controls.Add(Me.txtMun)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(1004, 614)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados Indicadores Gerenciais"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(22, 80)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(971, 481)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.lblNimp)
        Me.TabPage1.Controls.Add(Me.txtNimp)
        Me.TabPage1.Controls.Add(Me.lblNfear)
        Me.TabPage1.Controls.Add(Me.txtNfear)
        Me.TabPage1.Controls.Add(Me.lblNfeau)
        Me.TabPage1.Controls.Add(Me.txtNfeau)
        Me.TabPage1.Controls.Add(Me.lblNfe)
        Me.TabPage1.Controls.Add(Me.txtNfe)
        Me.TabPage1.Controls.Add(Me.lblNfecdsl)
        Me.TabPage1.Controls.Add(Me.txtNfecdsl)
        Me.TabPage1.Controls.Add(Me.lblNfecdcl)
        Me.TabPage1.Controls.Add(Me.txtNfecdcl)
        Me.TabPage1.Controls.Add(Me.lblNfemc)
        Me.TabPage1.Controls.Add(Me.txtNfemc)
        Me.TabPage1.Controls.Add(Me.lblNcm)
        Me.TabPage1.Controls.Add(Me.txtNcm)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(963, 453)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Faturas"
        '
        'lblNimp
        '
        Me.lblNimp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNimp.AutoSize = True
        Me.lblNimp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNimp.Location = New System.Drawing.Point(317, 72)
        Me.lblNimp.Name = "lblNimp"
        Me.lblNimp.Size = New System.Drawing.Size(282, 15)
        Me.lblNimp.TabIndex = 157
        Me.lblNimp.Text = "Nº Fat. Emit. p/ Média Impedim. Acesso no Período:"
        Me.lblNimp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNimp
        '
        Me.txtNimp.AccessibleDescription = "Nº Fat. Emit. p/ Média Impedim. Acesso no Período"
        Me.txtNimp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNimp.Location = New System.Drawing.Point(605, 64)
        Me.txtNimp.MaxLength = 11
        Me.txtNimp.Name = "txtNimp"
        Me.txtNimp.Size = New System.Drawing.Size(70, 23)
        Me.txtNimp.TabIndex = 6
        '
        'lblNfear
        '
        Me.lblNfear.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNfear.AutoSize = True
        Me.lblNfear.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNfear.Location = New System.Drawing.Point(477, 96)
        Me.lblNfear.Name = "lblNfear"
        Me.lblNfear.Size = New System.Drawing.Size(122, 15)
        Me.lblNfear.TabIndex = 44
        Me.lblNfear.Text = "Nº Faturas Área Rural:"
        Me.lblNfear.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNfear
        '
        Me.txtNfear.AccessibleDescription = "Nº Faturas Àrea Rural"
        Me.txtNfear.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNfear.Location = New System.Drawing.Point(605, 93)
        Me.txtNfear.MaxLength = 11
        Me.txtNfear.Name = "txtNfear"
        Me.txtNfear.Size = New System.Drawing.Size(70, 23)
        Me.txtNfear.TabIndex = 8
        '
        'lblNfeau
        '
        Me.lblNfeau.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNfeau.AutoSize = True
        Me.lblNfeau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNfeau.Location = New System.Drawing.Point(71, 96)
        Me.lblNfeau.Name = "lblNfeau"
        Me.lblNfeau.Size = New System.Drawing.Size(137, 15)
        Me.lblNfeau.TabIndex = 43
        Me.lblNfeau.Text = "Nº Faturars Área Urbana:"
        Me.lblNfeau.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNfeau
        '
        Me.txtNfeau.AccessibleDescription = "Nº Faturas Àrea Urbana"
        Me.txtNfeau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNfeau.Location = New System.Drawing.Point(212, 93)
        Me.txtNfeau.MaxLength = 11
        Me.txtNfeau.Name = "txtNfeau"
        Me.txtNfeau.Size = New System.Drawing.Size(70, 23)
        Me.txtNfeau.TabIndex = 7
        '
        'lblNfe
        '
        Me.lblNfe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNfe.AutoSize = True
        Me.lblNfe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNfe.Location = New System.Drawing.Point(71, 68)
        Me.lblNfe.Name = "lblNfe"
        Me.lblNfe.Size = New System.Drawing.Size(135, 15)
        Me.lblNfe.TabIndex = 40
        Me.lblNfe.Text = "Nº Total Fatur. Emitidas:"
        Me.lblNfe.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNfe
        '
        Me.txtNfe.AccessibleDescription = "Nº Total Fatur. Emitidas"
        Me.txtNfe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNfe.Location = New System.Drawing.Point(212, 64)
        Me.txtNfe.MaxLength = 11
        Me.txtNfe.Name = "txtNfe"
        Me.txtNfe.Size = New System.Drawing.Size(70, 23)
        Me.txtNfe.TabIndex = 5
        '
        'lblNfecdsl
        '
        Me.lblNfecdsl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNfecdsl.AutoSize = True
        Me.lblNfecdsl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNfecdsl.Location = New System.Drawing.Point(404, 39)
        Me.lblNfecdsl.Name = "lblNfecdsl"
        Me.lblNfecdsl.Size = New System.Drawing.Size(195, 15)
        Me.lblNfecdsl.TabIndex = 38
        Me.lblNfecdsl.Text = "Nº Fatur. Custo s/ Leitura Realizada:"
        Me.lblNfecdsl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNfecdsl
        '
        Me.txtNfecdsl.AccessibleDescription = "Número Fatur. p/ Custo sem Leitura Realizada"
        Me.txtNfecdsl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNfecdsl.Location = New System.Drawing.Point(605, 35)
        Me.txtNfecdsl.MaxLength = 11
        Me.txtNfecdsl.Name = "txtNfecdsl"
        Me.txtNfecdsl.Size = New System.Drawing.Size(70, 23)
        Me.txtNfecdsl.TabIndex = 4
        '
        'lblNfecdcl
        '
        Me.lblNfecdcl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNfecdcl.AutoSize = True
        Me.lblNfecdcl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNfecdcl.Location = New System.Drawing.Point(10, 38)
        Me.lblNfecdcl.Name = "lblNfecdcl"
        Me.lblNfecdcl.Size = New System.Drawing.Size(196, 15)
        Me.lblNfecdcl.TabIndex = 36
        Me.lblNfecdcl.Text = "Nº Fatur. Custo c/ Leitura Realizada:"
        Me.lblNfecdcl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNfecdcl
        '
        Me.txtNfecdcl.AccessibleDescription = "Nº Fatur. Custo c/ Leitura Realizada"
        Me.txtNfecdcl.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNfecdcl.Location = New System.Drawing.Point(212, 35)
        Me.txtNfecdcl.MaxLength = 11
        Me.txtNfecdcl.Name = "txtNfecdcl"
        Me.txtNfecdcl.Size = New System.Drawing.Size(70, 23)
        Me.txtNfecdcl.TabIndex = 3
        '
        'lblNfemc
        '
        Me.lblNfemc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNfemc.AutoSize = True
        Me.lblNfemc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNfemc.Location = New System.Drawing.Point(423, 10)
        Me.lblNfemc.Name = "lblNfemc"
        Me.lblNfemc.Size = New System.Drawing.Size(176, 15)
        Me.lblNfemc.TabIndex = 34
        Me.lblNfemc.Text = "Nº Fatur. Média Falta de Leitura:"
        Me.lblNfemc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNfemc
        '
        Me.txtNfemc.AccessibleDescription = "Nº Fatur. Média Falta de Leitura"
        Me.txtNfemc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNfemc.Location = New System.Drawing.Point(605, 6)
        Me.txtNfemc.MaxLength = 11
        Me.txtNfemc.Name = "txtNfemc"
        Me.txtNfemc.Size = New System.Drawing.Size(70, 23)
        Me.txtNfemc.TabIndex = 2
        '
        'lblNcm
        '
        Me.lblNcm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcm.AutoSize = True
        Me.lblNcm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcm.Location = New System.Drawing.Point(66, 10)
        Me.lblNcm.Name = "lblNcm"
        Me.lblNcm.Size = New System.Drawing.Size(140, 15)
        Me.lblNcm.TabIndex = 32
        Me.lblNcm.Text = "Nº Consumidores Ativos:"
        Me.lblNcm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcm
        '
        Me.txtNcm.AccessibleDescription = "Nº Consumidores Ativos"
        Me.txtNcm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcm.Location = New System.Drawing.Point(212, 6)
        Me.txtNcm.MaxLength = 11
        Me.txtNcm.Name = "txtNcm"
        Me.txtNcm.Size = New System.Drawing.Size(70, 23)
        Me.txtNcm.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.lblNcco)
        Me.TabPage2.Controls.Add(Me.txtNcco)
        Me.TabPage2.Controls.Add(Me.lblNcip)
        Me.TabPage2.Controls.Add(Me.txtNcip)
        Me.TabPage2.Controls.Add(Me.lblNcpp)
        Me.TabPage2.Controls.Add(Me.txtNcpp)
        Me.TabPage2.Controls.Add(Me.lblNccp)
        Me.TabPage2.Controls.Add(Me.txtNccp)
        Me.TabPage2.Controls.Add(Me.lblNcsp)
        Me.TabPage2.Controls.Add(Me.txtNcsp)
        Me.TabPage2.Controls.Add(Me.lblNcind)
        Me.TabPage2.Controls.Add(Me.txtNcind)
        Me.TabPage2.Controls.Add(Me.lblNcres)
        Me.TabPage2.Controls.Add(Me.txtNcres)
        Me.TabPage2.Controls.Add(Me.lblNcr)
        Me.TabPage2.Controls.Add(Me.txtNcr)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(963, 453)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Unidades Consumidoras"
        '
        'lblNcco
        '
        Me.lblNcco.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcco.AutoSize = True
        Me.lblNcco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcco.Location = New System.Drawing.Point(385, 68)
        Me.lblNcco.Name = "lblNcco"
        Me.lblNcco.Size = New System.Drawing.Size(169, 15)
        Me.lblNcco.TabIndex = 146
        Me.lblNcco.Text = "Nº Unidades Classe Comercial:"
        Me.lblNcco.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcco
        '
        Me.txtNcco.AccessibleDescription = "Nº Unidades Classe Comercial"
        Me.txtNcco.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcco.Location = New System.Drawing.Point(560, 64)
        Me.txtNcco.MaxLength = 11
        Me.txtNcco.Name = "txtNcco"
        Me.txtNcco.Size = New System.Drawing.Size(70, 23)
        Me.txtNcco.TabIndex = 6
        '
        'lblNcip
        '
        Me.lblNcip.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcip.AutoSize = True
        Me.lblNcip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcip.Location = New System.Drawing.Point(338, 39)
        Me.lblNcip.Name = "lblNcip"
        Me.lblNcip.Size = New System.Drawing.Size(216, 15)
        Me.lblNcip.TabIndex = 144
        Me.lblNcip.Text = "Nº Unidades Classe Iluminação Pública:"
        Me.lblNcip.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcip
        '
        Me.txtNcip.AccessibleDescription = "Nº Unidades Classe Iluminação Pública"
        Me.txtNcip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcip.Location = New System.Drawing.Point(560, 35)
        Me.txtNcip.MaxLength = 11
        Me.txtNcip.Name = "txtNcip"
        Me.txtNcip.Size = New System.Drawing.Size(70, 23)
        Me.txtNcip.TabIndex = 4
        '
        'lblNcpp
        '
        Me.lblNcpp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcpp.AutoSize = True
        Me.lblNcpp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcpp.Location = New System.Drawing.Point(17, 39)
        Me.lblNcpp.Name = "lblNcpp"
        Me.lblNcpp.Size = New System.Drawing.Size(189, 15)
        Me.lblNcpp.TabIndex = 142
        Me.lblNcpp.Text = "Nº Unidades Classe Poder Público:"
        Me.lblNcpp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcpp
        '
        Me.txtNcpp.AccessibleDescription = "Nº Unidades Classe Poder Público"
        Me.txtNcpp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcpp.Location = New System.Drawing.Point(212, 35)
        Me.txtNcpp.MaxLength = 11
        Me.txtNcpp.Name = "txtNcpp"
        Me.txtNcpp.Size = New System.Drawing.Size(70, 23)
        Me.txtNcpp.TabIndex = 3
        '
        'lblNccp
        '
        Me.lblNccp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNccp.AutoSize = True
        Me.lblNccp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNccp.Location = New System.Drawing.Point(345, 97)
        Me.lblNccp.Name = "lblNccp"
        Me.lblNccp.Size = New System.Drawing.Size(209, 15)
        Me.lblNccp.TabIndex = 140
        Me.lblNccp.Text = "Nº Unidades Classe Consumo Próprio:"
        Me.lblNccp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNccp
        '
        Me.txtNccp.AccessibleDescription = "Nº Unidades Classe Consumo Próprio"
        Me.txtNccp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNccp.Location = New System.Drawing.Point(560, 93)
        Me.txtNccp.MaxLength = 11
        Me.txtNccp.Name = "txtNccp"
        Me.txtNccp.Size = New System.Drawing.Size(70, 23)
        Me.txtNccp.TabIndex = 8
        '
        'lblNcsp
        '
        Me.lblNcsp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcsp.AutoSize = True
        Me.lblNcsp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcsp.Location = New System.Drawing.Point(14, 97)
        Me.lblNcsp.Name = "lblNcsp"
        Me.lblNcsp.Size = New System.Drawing.Size(191, 15)
        Me.lblNcsp.TabIndex = 139
        Me.lblNcsp.Text = "Nº Unidade Classe Serviço Público:"
        Me.lblNcsp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcsp
        '
        Me.txtNcsp.AccessibleDescription = "Nº Unidade Classe Serviço Público"
        Me.txtNcsp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcsp.Location = New System.Drawing.Point(212, 93)
        Me.txtNcsp.MaxLength = 11
        Me.txtNcsp.Name = "txtNcsp"
        Me.txtNcsp.Size = New System.Drawing.Size(70, 23)
        Me.txtNcsp.TabIndex = 7
        '
        'lblNcind
        '
        Me.lblNcind.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcind.AutoSize = True
        Me.lblNcind.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcind.Location = New System.Drawing.Point(47, 68)
        Me.lblNcind.Name = "lblNcind"
        Me.lblNcind.Size = New System.Drawing.Size(159, 15)
        Me.lblNcind.TabIndex = 130
        Me.lblNcind.Text = "Nº Unidade Classe Industrial:"
        Me.lblNcind.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcind
        '
        Me.txtNcind.AccessibleDescription = "Nº Unidade Classe Industrial"
        Me.txtNcind.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcind.Location = New System.Drawing.Point(212, 64)
        Me.txtNcind.MaxLength = 11
        Me.txtNcind.Name = "txtNcind"
        Me.txtNcind.Size = New System.Drawing.Size(70, 23)
        Me.txtNcind.TabIndex = 5
        '
        'lblNcres
        '
        Me.lblNcres.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcres.AutoSize = True
        Me.lblNcres.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcres.Location = New System.Drawing.Point(385, 10)
        Me.lblNcres.Name = "lblNcres"
        Me.lblNcres.Size = New System.Drawing.Size(169, 15)
        Me.lblNcres.TabIndex = 129
        Me.lblNcres.Text = "Nº Unidade Classe Residencial:"
        Me.lblNcres.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcres
        '
        Me.txtNcres.AccessibleDescription = "Nº Unidade Classe Residencial"
        Me.txtNcres.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcres.Location = New System.Drawing.Point(560, 6)
        Me.txtNcres.MaxLength = 11
        Me.txtNcres.Name = "txtNcres"
        Me.txtNcres.Size = New System.Drawing.Size(70, 23)
        Me.txtNcres.TabIndex = 2
        '
        'lblNcr
        '
        Me.lblNcr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcr.AutoSize = True
        Me.lblNcr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcr.Location = New System.Drawing.Point(64, 10)
        Me.lblNcr.Name = "lblNcr"
        Me.lblNcr.Size = New System.Drawing.Size(142, 15)
        Me.lblNcr.TabIndex = 124
        Me.lblNcr.Text = "Nº Unidades Classe Rural:"
        Me.lblNcr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcr
        '
        Me.txtNcr.AccessibleDescription = "Nº Unidades Classe Rural"
        Me.txtNcr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcr.Location = New System.Drawing.Point(212, 6)
        Me.txtNcr.MaxLength = 11
        Me.txtNcr.Name = "txtNcr"
        Me.txtNcr.Size = New System.Drawing.Size(70, 23)
        Me.txtNcr.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.lblNtoi)
        Me.TabPage3.Controls.Add(Me.txtNtoi)
        Me.TabPage3.Controls.Add(Me.lblNii)
        Me.TabPage3.Controls.Add(Me.txtNii)
        Me.TabPage3.Controls.Add(Me.lblNsm)
        Me.TabPage3.Controls.Add(Me.txtNsm)
        Me.TabPage3.Controls.Add(Me.lblNea)
        Me.TabPage3.Controls.Add(Me.txtNea)
        Me.TabPage3.Controls.Add(Me.lblNsa)
        Me.TabPage3.Controls.Add(Me.txtNsa)
        Me.TabPage3.Controls.Add(Me.lblVtp)
        Me.TabPage3.Controls.Add(Me.txtVtp)
        Me.TabPage3.Controls.Add(Me.lblVmc)
        Me.TabPage3.Controls.Add(Me.txtVmc)
        Me.TabPage3.Controls.Add(Me.lblMaxvc)
        Me.TabPage3.Controls.Add(Me.txtMaxvc)
        Me.TabPage3.Controls.Add(Me.lblMinvc)
        Me.TabPage3.Controls.Add(Me.txtMinvc)
        Me.TabPage3.Controls.Add(Me.lblNcrde)
        Me.TabPage3.Controls.Add(Me.txtNcrde)
        Me.TabPage3.Controls.Add(Me.lblNcsde)
        Me.TabPage3.Controls.Add(Me.txtNcsde)
        Me.TabPage3.Controls.Add(Me.lblNrnedpau)
        Me.TabPage3.Controls.Add(Me.txtNrnedpau)
        Me.TabPage3.Controls.Add(Me.lblNrnsau)
        Me.TabPage3.Controls.Add(Me.txtNrnsau)
        Me.TabPage3.Controls.Add(Me.lblNrnedpar)
        Me.TabPage3.Controls.Add(Me.txtNrnedpar)
        Me.TabPage3.Controls.Add(Me.lblNrnsar)
        Me.TabPage3.Controls.Add(Me.txtNrnsar)
        Me.TabPage3.Controls.Add(Me.lblNruedpau)
        Me.TabPage3.Controls.Add(Me.txtNruedpau)
        Me.TabPage3.Controls.Add(Me.lblNrusau)
        Me.TabPage3.Controls.Add(Me.txtNrusau)
        Me.TabPage3.Controls.Add(Me.lblNruedpar)
        Me.TabPage3.Controls.Add(Me.txtNruedpar)
        Me.TabPage3.Controls.Add(Me.lblNrusar)
        Me.TabPage3.Controls.Add(Me.txtNrusar)
        Me.TabPage3.Controls.Add(Me.lblNvlbrp)
        Me.TabPage3.Controls.Add(Me.txtNvlbrp)
        Me.TabPage3.Controls.Add(Me.lblNvlbup)
        Me.TabPage3.Controls.Add(Me.txtNvlbup)
        Me.TabPage3.Controls.Add(Me.lblNvlbr)
        Me.TabPage3.Controls.Add(Me.txtNvlbr)
        Me.TabPage3.Controls.Add(Me.lblNvlbu)
        Me.TabPage3.Controls.Add(Me.txtNvlbu)
        Me.TabPage3.Controls.Add(Me.lblNlega)
        Me.TabPage3.Controls.Add(Me.txtNlega)
        Me.TabPage3.Controls.Add(Me.lblNlsga)
        Me.TabPage3.Controls.Add(Me.txtNlsga)
        Me.TabPage3.Controls.Add(Me.lblNlebu)
        Me.TabPage3.Controls.Add(Me.txtNlebu)
        Me.TabPage3.Controls.Add(Me.lblNlsbu)
        Me.TabPage3.Controls.Add(Me.txtNlsbu)
        Me.TabPage3.Controls.Add(Me.lblNlebr)
        Me.TabPage3.Controls.Add(Me.txtNlebr)
        Me.TabPage3.Controls.Add(Me.lblNlsbr)
        Me.TabPage3.Controls.Add(Me.txtNlsbr)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(963, 453)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Comercial"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Location = New System.Drawing.Point(13, 324)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(942, 1)
        Me.Panel5.TabIndex = 324
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(13, 259)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(942, 1)
        Me.Panel4.TabIndex = 323
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(13, 194)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(942, 1)
        Me.Panel3.TabIndex = 322
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(13, 129)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(942, 1)
        Me.Panel2.TabIndex = 321
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(13, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(942, 1)
        Me.Panel1.TabIndex = 320
        '
        'lblNtoi
        '
        Me.lblNtoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNtoi.AutoSize = True
        Me.lblNtoi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNtoi.Location = New System.Drawing.Point(148, 421)
        Me.lblNtoi.Name = "lblNtoi"
        Me.lblNtoi.Size = New System.Drawing.Size(187, 15)
        Me.lblNtoi.TabIndex = 165
        Me.lblNtoi.Text = "Nº Termo Ocorr. e Inspeção Emit.:"
        Me.lblNtoi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNtoi
        '
        Me.txtNtoi.AccessibleDescription = "Nº Termo Ocorr. e Inspeção Emit."
        Me.txtNtoi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNtoi.Location = New System.Drawing.Point(341, 418)
        Me.txtNtoi.MaxLength = 11
        Me.txtNtoi.Name = "txtNtoi"
        Me.txtNtoi.Size = New System.Drawing.Size(70, 23)
        Me.txtNtoi.TabIndex = 29
        '
        'lblNii
        '
        Me.lblNii.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNii.AutoSize = True
        Me.lblNii.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNii.Location = New System.Drawing.Point(521, 392)
        Me.lblNii.Name = "lblNii"
        Me.lblNii.Size = New System.Drawing.Size(285, 15)
        Me.lblNii.TabIndex = 163
        Me.lblNii.Text = "Nº Inspeções Realiz. p/ Fins Verif. Proced. Irregulares:"
        Me.lblNii.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNii
        '
        Me.txtNii.AccessibleDescription = "Nº Inspeções Realiz. p/ Fins Verif. Proced. Irregulares"
        Me.txtNii.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNii.Location = New System.Drawing.Point(812, 389)
        Me.txtNii.MaxLength = 11
        Me.txtNii.Name = "txtNii"
        Me.txtNii.Size = New System.Drawing.Size(70, 23)
        Me.txtNii.TabIndex = 28
        '
        'lblNsm
        '
        Me.lblNsm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNsm.AutoSize = True
        Me.lblNsm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNsm.Location = New System.Drawing.Point(41, 392)
        Me.lblNsm.Name = "lblNsm"
        Me.lblNsm.Size = New System.Drawing.Size(294, 15)
        Me.lblNsm.TabIndex = 159
        Me.lblNsm.Text = "Nº Unid. Cons. nas Quais Realiz. Substituição Medidor:"
        Me.lblNsm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNsm
        '
        Me.txtNsm.AccessibleDescription = "Nº Unid. Cons. nas Quais Realiz. Substituição Medidor"
        Me.txtNsm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNsm.Location = New System.Drawing.Point(341, 389)
        Me.txtNsm.MaxLength = 11
        Me.txtNsm.Name = "txtNsm"
        Me.txtNsm.Size = New System.Drawing.Size(70, 23)
        Me.txtNsm.TabIndex = 27
        '
        'lblNea
        '
        Me.lblNea.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNea.AutoSize = True
        Me.lblNea.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNea.Location = New System.Drawing.Point(378, 298)
        Me.lblNea.Name = "lblNea"
        Me.lblNea.Size = New System.Drawing.Size(205, 15)
        Me.lblNea.TabIndex = 157
        Me.lblNea.Text = "Nº Equip. Medição Aferidos no Prazo:"
        Me.lblNea.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNea
        '
        Me.txtNea.AccessibleDescription = "Nº Equip. Medição Aferidos no Prazo"
        Me.txtNea.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNea.Location = New System.Drawing.Point(589, 295)
        Me.txtNea.MaxLength = 11
        Me.txtNea.Name = "txtNea"
        Me.txtNea.Size = New System.Drawing.Size(70, 23)
        Me.txtNea.TabIndex = 22
        '
        'lblNsa
        '
        Me.lblNsa.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNsa.AutoSize = True
        Me.lblNsa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNsa.Location = New System.Drawing.Point(43, 298)
        Me.lblNsa.Name = "lblNsa"
        Me.lblNsa.Size = New System.Drawing.Size(187, 15)
        Me.lblNsa.TabIndex = 156
        Me.lblNsa.Text = "Nº Solic. Aferição Equip. Medição:"
        Me.lblNsa.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNsa
        '
        Me.txtNsa.AccessibleDescription = "Nº Solic. Aferição Equip. Medição"
        Me.txtNsa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNsa.Location = New System.Drawing.Point(236, 295)
        Me.txtNsa.MaxLength = 11
        Me.txtNsa.Name = "txtNsa"
        Me.txtNsa.Size = New System.Drawing.Size(70, 23)
        Me.txtNsa.TabIndex = 21
        '
        'lblVtp
        '
        Me.lblVtp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVtp.AutoSize = True
        Me.lblVtp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtp.Location = New System.Drawing.Point(561, 363)
        Me.lblVtp.Name = "lblVtp"
        Me.lblVtp.Size = New System.Drawing.Size(249, 15)
        Me.lblVtp.TabIndex = 153
        Me.lblVtp.Text = "Valor Total Pago Ressarc. Danos Elétricos (R$):"
        Me.lblVtp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVtp
        '
        Me.txtVtp.AccessibleDescription = "Valor Total Pago Ressarc. Danos Elétricos (R$)"
        Me.txtVtp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVtp.Location = New System.Drawing.Point(811, 360)
        Me.txtVtp.MaxLength = 11
        Me.txtVtp.Name = "txtVtp"
        Me.txtVtp.Size = New System.Drawing.Size(70, 23)
        Me.txtVtp.TabIndex = 26
        '
        'lblVmc
        '
        Me.lblVmc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVmc.AutoSize = True
        Me.lblVmc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVmc.Location = New System.Drawing.Point(79, 363)
        Me.lblVmc.Name = "lblVmc"
        Me.lblVmc.Size = New System.Drawing.Size(256, 15)
        Me.lblVmc.TabIndex = 152
        Me.lblVmc.Text = "Valor Médio Pago Ressarc. Danos Elétricos (R$):"
        Me.lblVmc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVmc
        '
        Me.txtVmc.AccessibleDescription = "Valor Médio Pago Ressarc. Danos Elétricos (R$)"
        Me.txtVmc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVmc.Location = New System.Drawing.Point(341, 360)
        Me.txtVmc.MaxLength = 11
        Me.txtVmc.Name = "txtVmc"
        Me.txtVmc.Size = New System.Drawing.Size(70, 23)
        Me.txtVmc.TabIndex = 25
        '
        'lblMaxvc
        '
        Me.lblMaxvc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMaxvc.AutoSize = True
        Me.lblMaxvc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxvc.Location = New System.Drawing.Point(73, 334)
        Me.lblMaxvc.Name = "lblMaxvc"
        Me.lblMaxvc.Size = New System.Drawing.Size(262, 15)
        Me.lblMaxvc.TabIndex = 149
        Me.lblMaxvc.Text = "Maior Valor Comp. Ressarc. Danos Elétricos (R$):"
        Me.lblMaxvc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMaxvc
        '
        Me.txtMaxvc.AccessibleDescription = "Maior Valor Comp. Ressarc. Danos Elétricos (R$)"
        Me.txtMaxvc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaxvc.Location = New System.Drawing.Point(341, 331)
        Me.txtMaxvc.MaxLength = 11
        Me.txtMaxvc.Name = "txtMaxvc"
        Me.txtMaxvc.Size = New System.Drawing.Size(70, 23)
        Me.txtMaxvc.TabIndex = 23
        '
        'lblMinvc
        '
        Me.lblMinvc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMinvc.AutoSize = True
        Me.lblMinvc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinvc.Location = New System.Drawing.Point(550, 334)
        Me.lblMinvc.Name = "lblMinvc"
        Me.lblMinvc.Size = New System.Drawing.Size(260, 15)
        Me.lblMinvc.TabIndex = 148
        Me.lblMinvc.Text = "Menor Valor Comp. Ressar. Danos Elétricos (R$):"
        Me.lblMinvc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMinvc
        '
        Me.txtMinvc.AccessibleDescription = "Menor Valor Comp. Ressar. Danos Elétricos (R$)"
        Me.txtMinvc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinvc.Location = New System.Drawing.Point(812, 331)
        Me.txtMinvc.MaxLength = 11
        Me.txtMinvc.Name = "txtMinvc"
        Me.txtMinvc.Size = New System.Drawing.Size(70, 23)
        Me.txtMinvc.TabIndex = 24
        '
        'lblNcrde
        '
        Me.lblNcrde.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcrde.AutoSize = True
        Me.lblNcrde.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcrde.Location = New System.Drawing.Point(378, 269)
        Me.lblNcrde.Name = "lblNcrde"
        Me.lblNcrde.Size = New System.Drawing.Size(205, 15)
        Me.lblNcrde.TabIndex = 145
        Me.lblNcrde.Text = "Nº Ressarc. Danos Elétricos Realizado:"
        Me.lblNcrde.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcrde
        '
        Me.txtNcrde.AccessibleDescription = "Nº Ressarc. Danos Elétricos Realizado"
        Me.txtNcrde.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcrde.Location = New System.Drawing.Point(589, 266)
        Me.txtNcrde.MaxLength = 11
        Me.txtNcrde.Name = "txtNcrde"
        Me.txtNcrde.Size = New System.Drawing.Size(70, 23)
        Me.txtNcrde.TabIndex = 20
        '
        'lblNcsde
        '
        Me.lblNcsde.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNcsde.AutoSize = True
        Me.lblNcsde.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNcsde.Location = New System.Drawing.Point(47, 269)
        Me.lblNcsde.Name = "lblNcsde"
        Me.lblNcsde.Size = New System.Drawing.Size(183, 15)
        Me.lblNcsde.TabIndex = 144
        Me.lblNcsde.Text = "Nº Solic. Ressarc. Danos Elétricos:"
        Me.lblNcsde.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNcsde
        '
        Me.txtNcsde.AccessibleDescription = "Nº Solic. Ressarc. Danos Elétricos"
        Me.txtNcsde.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcsde.Location = New System.Drawing.Point(236, 266)
        Me.txtNcsde.MaxLength = 11
        Me.txtNcsde.Name = "txtNcsde"
        Me.txtNcsde.Size = New System.Drawing.Size(70, 23)
        Me.txtNcsde.TabIndex = 19
        '
        'lblNrnedpau
        '
        Me.lblNrnedpau.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNrnedpau.AutoSize = True
        Me.lblNrnedpau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNrnedpau.Location = New System.Drawing.Point(333, 234)
        Me.lblNrnedpau.Name = "lblNrnedpau"
        Me.lblNrnedpau.Size = New System.Drawing.Size(250, 15)
        Me.lblNrnedpau.TabIndex = 123
        Me.lblNrnedpau.Text = "Nº Relig. Normais Exec. Área Urbana no Prazo:"
        Me.lblNrnedpau.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNrnedpau
        '
        Me.txtNrnedpau.AccessibleDescription = "Nº Relig. Normais Exec. Área Urbana no Prazo"
        Me.txtNrnedpau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrnedpau.Location = New System.Drawing.Point(589, 230)
        Me.txtNrnedpau.MaxLength = 11
        Me.txtNrnedpau.Name = "txtNrnedpau"
        Me.txtNrnedpau.Size = New System.Drawing.Size(70, 23)
        Me.txtNrnedpau.TabIndex = 18
        '
        'lblNrnsau
        '
        Me.lblNrnsau.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNrnsau.AutoSize = True
        Me.lblNrnsau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNrnsau.Location = New System.Drawing.Point(27, 234)
        Me.lblNrnsau.Name = "lblNrnsau"
        Me.lblNrnsau.Size = New System.Drawing.Size(203, 15)
        Me.lblNrnsau.TabIndex = 122
        Me.lblNrnsau.Text = "Nº Relig. Normais Solic. Área Urbana:"
        Me.lblNrnsau.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNrnsau
        '
        Me.txtNrnsau.AccessibleDescription = "Nº Relig. Normais Solic. Área Urbana"
        Me.txtNrnsau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrnsau.Location = New System.Drawing.Point(236, 230)
        Me.txtNrnsau.MaxLength = 11
        Me.txtNrnsau.Name = "txtNrnsau"
        Me.txtNrnsau.Size = New System.Drawing.Size(70, 23)
        Me.txtNrnsau.TabIndex = 17
        '
        'lblNrnedpar
        '
        Me.lblNrnedpar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNrnedpar.AutoSize = True
        Me.lblNrnedpar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNrnedpar.Location = New System.Drawing.Point(344, 205)
        Me.lblNrnedpar.Name = "lblNrnedpar"
        Me.lblNrnedpar.Size = New System.Drawing.Size(239, 15)
        Me.lblNrnedpar.TabIndex = 119
        Me.lblNrnedpar.Text = "Nº Relig. Normais Exec. Área Rural no Prazo:"
        Me.lblNrnedpar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNrnedpar
        '
        Me.txtNrnedpar.AccessibleDescription = "Nº Relig. Normais Exec. Área Rural no Prazo:"
        Me.txtNrnedpar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrnedpar.Location = New System.Drawing.Point(589, 201)
        Me.txtNrnedpar.MaxLength = 11
        Me.txtNrnedpar.Name = "txtNrnedpar"
        Me.txtNrnedpar.Size = New System.Drawing.Size(70, 23)
        Me.txtNrnedpar.TabIndex = 16
        '
        'lblNrnsar
        '
        Me.lblNrnsar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNrnsar.AutoSize = True
        Me.lblNrnsar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNrnsar.Location = New System.Drawing.Point(38, 205)
        Me.lblNrnsar.Name = "lblNrnsar"
        Me.lblNrnsar.Size = New System.Drawing.Size(192, 15)
        Me.lblNrnsar.TabIndex = 118
        Me.lblNrnsar.Text = "Nº Relig. Normais Solic. Área Rural:"
        Me.lblNrnsar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNrnsar
        '
        Me.txtNrnsar.AccessibleDescription = "Nº Relig. Normais Solic. Área Rural"
        Me.txtNrnsar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrnsar.Location = New System.Drawing.Point(236, 201)
        Me.txtNrnsar.MaxLength = 11
        Me.txtNrnsar.Name = "txtNrnsar"
        Me.txtNrnsar.Size = New System.Drawing.Size(70, 23)
        Me.txtNrnsar.TabIndex = 15
        '
        'lblNruedpau
        '
        Me.lblNruedpau.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNruedpau.AutoSize = True
        Me.lblNruedpau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNruedpau.Location = New System.Drawing.Point(337, 169)
        Me.lblNruedpau.Name = "lblNruedpau"
        Me.lblNruedpau.Size = New System.Drawing.Size(246, 15)
        Me.lblNruedpau.TabIndex = 114
        Me.lblNruedpau.Text = "Nº Relig. Urgênc. Exec. Área Urbana no Prazo:"
        Me.lblNruedpau.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNruedpau
        '
        Me.txtNruedpau.AccessibleDescription = "Número Relig. Urgênc. Exec. Área Urbana no Prazo"
        Me.txtNruedpau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNruedpau.Location = New System.Drawing.Point(589, 165)
        Me.txtNruedpau.MaxLength = 11
        Me.txtNruedpau.Name = "txtNruedpau"
        Me.txtNruedpau.Size = New System.Drawing.Size(70, 23)
        Me.txtNruedpau.TabIndex = 14
        '
        'lblNrusau
        '
        Me.lblNrusau.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNrusau.AutoSize = True
        Me.lblNrusau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNrusau.Location = New System.Drawing.Point(31, 169)
        Me.lblNrusau.Name = "lblNrusau"
        Me.lblNrusau.Size = New System.Drawing.Size(199, 15)
        Me.lblNrusau.TabIndex = 113
        Me.lblNrusau.Text = "Nº Relig. Urgênc. Solic. Área Urbana:"
        Me.lblNrusau.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNrusau
        '
        Me.txtNrusau.AccessibleDescription = "Nº Relig. Urgênc. Solic. Área Urbana"
        Me.txtNrusau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrusau.Location = New System.Drawing.Point(236, 165)
        Me.txtNrusau.MaxLength = 11
        Me.txtNrusau.Name = "txtNrusau"
        Me.txtNrusau.Size = New System.Drawing.Size(70, 23)
        Me.txtNrusau.TabIndex = 13
        '
        'lblNruedpar
        '
        Me.lblNruedpar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNruedpar.AutoSize = True
        Me.lblNruedpar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNruedpar.Location = New System.Drawing.Point(348, 139)
        Me.lblNruedpar.Name = "lblNruedpar"
        Me.lblNruedpar.Size = New System.Drawing.Size(235, 15)
        Me.lblNruedpar.TabIndex = 109
        Me.lblNruedpar.Text = "Nº Relig. Urgênc. Exec. Área Rural no Prazo:"
        Me.lblNruedpar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNruedpar
        '
        Me.txtNruedpar.AccessibleDescription = "Nº Relig. Urgênc. Exec. Área Rural no Prazo"
        Me.txtNruedpar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNruedpar.Location = New System.Drawing.Point(589, 136)
        Me.txtNruedpar.MaxLength = 11
        Me.txtNruedpar.Name = "txtNruedpar"
        Me.txtNruedpar.Size = New System.Drawing.Size(70, 23)
        Me.txtNruedpar.TabIndex = 12
        '
        'lblNrusar
        '
        Me.lblNrusar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNrusar.AutoSize = True
        Me.lblNrusar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNrusar.Location = New System.Drawing.Point(42, 139)
        Me.lblNrusar.Name = "lblNrusar"
        Me.lblNrusar.Size = New System.Drawing.Size(188, 15)
        Me.lblNrusar.TabIndex = 108
        Me.lblNrusar.Text = "Nº Relig. Urgênc. Solic. Área Rural:"
        Me.lblNrusar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNrusar
        '
        Me.txtNrusar.AccessibleDescription = "Nº Relig. Urgênc. Solic. Área Rural"
        Me.txtNrusar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNrusar.Location = New System.Drawing.Point(236, 136)
        Me.txtNrusar.MaxLength = 11
        Me.txtNrusar.Name = "txtNrusar"
        Me.txtNrusar.Size = New System.Drawing.Size(70, 23)
        Me.txtNrusar.TabIndex = 11
        '
        'lblNvlbrp
        '
        Me.lblNvlbrp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNvlbrp.AutoSize = True
        Me.lblNvlbrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvlbrp.Location = New System.Drawing.Point(443, 104)
        Me.lblNvlbrp.Name = "lblNvlbrp"
        Me.lblNvlbrp.Size = New System.Drawing.Size(367, 15)
        Me.lblNvlbrp.TabIndex = 105
        Me.lblNvlbrp.Text = "Nº Vistorias Realiz. Ligação Unid. Cons. Grupo B Área Rural no Prazo:"
        Me.lblNvlbrp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNvlbrp
        '
        Me.txtNvlbrp.AccessibleDescription = "Nº Vistorias Realiz. Ligação Unid. Cons. Grupo B Área Rural no Prazo"
        Me.txtNvlbrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNvlbrp.Location = New System.Drawing.Point(812, 100)
        Me.txtNvlbrp.MaxLength = 11
        Me.txtNvlbrp.Name = "txtNvlbrp"
        Me.txtNvlbrp.Size = New System.Drawing.Size(70, 23)
        Me.txtNvlbrp.TabIndex = 10
        '
        'lblNvlbup
        '
        Me.lblNvlbup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNvlbup.AutoSize = True
        Me.lblNvlbup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvlbup.Location = New System.Drawing.Point(432, 75)
        Me.lblNvlbup.Name = "lblNvlbup"
        Me.lblNvlbup.Size = New System.Drawing.Size(378, 15)
        Me.lblNvlbup.TabIndex = 104
        Me.lblNvlbup.Text = "Nº Vistorias Realiz. Ligação Unid. Cons. Grupo B Área Urbana no Prazo:"
        Me.lblNvlbup.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNvlbup
        '
        Me.txtNvlbup.AccessibleDescription = "Nº Vistorias Realiz. Ligação Unid. Cons. Grupo B Área Urbana no Prazo"
        Me.txtNvlbup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNvlbup.Location = New System.Drawing.Point(812, 71)
        Me.txtNvlbup.MaxLength = 11
        Me.txtNvlbup.Name = "txtNvlbup"
        Me.txtNvlbup.Size = New System.Drawing.Size(70, 23)
        Me.txtNvlbup.TabIndex = 8
        '
        'lblNvlbr
        '
        Me.lblNvlbr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNvlbr.AutoSize = True
        Me.lblNvlbr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvlbr.Location = New System.Drawing.Point(17, 103)
        Me.lblNvlbr.Name = "lblNvlbr"
        Me.lblNvlbr.Size = New System.Drawing.Size(318, 15)
        Me.lblNvlbr.TabIndex = 60
        Me.lblNvlbr.Text = "Nº Vistorias Realiz. Ligação Unid. Cons. Grupo B Área Rural:"
        Me.lblNvlbr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNvlbr
        '
        Me.txtNvlbr.AccessibleDescription = "Nº Vistorias Realiz. Ligação Unid. Con. Grupo B Área Rural"
        Me.txtNvlbr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNvlbr.Location = New System.Drawing.Point(341, 100)
        Me.txtNvlbr.MaxLength = 11
        Me.txtNvlbr.Name = "txtNvlbr"
        Me.txtNvlbr.Size = New System.Drawing.Size(70, 23)
        Me.txtNvlbr.TabIndex = 9
        '
        'lblNvlbu
        '
        Me.lblNvlbu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNvlbu.AutoSize = True
        Me.lblNvlbu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvlbu.Location = New System.Drawing.Point(6, 75)
        Me.lblNvlbu.Name = "lblNvlbu"
        Me.lblNvlbu.Size = New System.Drawing.Size(329, 15)
        Me.lblNvlbu.TabIndex = 59
        Me.lblNvlbu.Text = "Nº Vistorias Realiz. Ligação Unid. Cons. Grupo B Área Urbana:"
        Me.lblNvlbu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNvlbu
        '
        Me.txtNvlbu.AccessibleDescription = "Nº Vistorias Realiz. Ligação Unid. Cons. Grupo B Área Urbana"
        Me.txtNvlbu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNvlbu.Location = New System.Drawing.Point(341, 71)
        Me.txtNvlbu.MaxLength = 11
        Me.txtNvlbu.Name = "txtNvlbu"
        Me.txtNvlbu.Size = New System.Drawing.Size(70, 23)
        Me.txtNvlbu.TabIndex = 7
        '
        'lblNlega
        '
        Me.lblNlega.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNlega.AutoSize = True
        Me.lblNlega.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNlega.Location = New System.Drawing.Point(679, 39)
        Me.lblNlega.Name = "lblNlega"
        Me.lblNlega.Size = New System.Drawing.Size(198, 15)
        Me.lblNlega.TabIndex = 56
        Me.lblNlega.Text = "Nº Ligações Exec. Grupo A no Prazo:"
        Me.lblNlega.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNlega
        '
        Me.txtNlega.AccessibleDescription = "Nº Ligações Exec. Grupo A no Prazo"
        Me.txtNlega.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNlega.Location = New System.Drawing.Point(883, 35)
        Me.txtNlega.MaxLength = 11
        Me.txtNlega.Name = "txtNlega"
        Me.txtNlega.Size = New System.Drawing.Size(70, 23)
        Me.txtNlega.TabIndex = 6
        '
        'lblNlsga
        '
        Me.lblNlsga.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNlsga.AutoSize = True
        Me.lblNlsga.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNlsga.Location = New System.Drawing.Point(726, 10)
        Me.lblNlsga.Name = "lblNlsga"
        Me.lblNlsga.Size = New System.Drawing.Size(151, 15)
        Me.lblNlsga.TabIndex = 55
        Me.lblNlsga.Text = "Nº Ligações Solic. Grupo A:"
        Me.lblNlsga.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNlsga
        '
        Me.txtNlsga.AccessibleDescription = "Nº Ligações Solic. Grupo A"
        Me.txtNlsga.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNlsga.Location = New System.Drawing.Point(882, 6)
        Me.txtNlsga.MaxLength = 11
        Me.txtNlsga.Name = "txtNlsga"
        Me.txtNlsga.Size = New System.Drawing.Size(70, 23)
        Me.txtNlsga.TabIndex = 3
        '
        'lblNlebu
        '
        Me.lblNlebu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNlebu.AutoSize = True
        Me.lblNlebu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNlebu.Location = New System.Drawing.Point(318, 39)
        Me.lblNlebu.Name = "lblNlebu"
        Me.lblNlebu.Size = New System.Drawing.Size(265, 15)
        Me.lblNlebu.TabIndex = 52
        Me.lblNlebu.Text = "Nº Ligações Exec. Grupo B Área Urbana no Prazo:"
        Me.lblNlebu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNlebu
        '
        Me.txtNlebu.AccessibleDescription = "Nº Ligações Executada Grupo B Área Urbana no Prazo"
        Me.txtNlebu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNlebu.Location = New System.Drawing.Point(589, 35)
        Me.txtNlebu.MaxLength = 11
        Me.txtNlebu.Name = "txtNlebu"
        Me.txtNlebu.Size = New System.Drawing.Size(70, 23)
        Me.txtNlebu.TabIndex = 5
        '
        'lblNlsbu
        '
        Me.lblNlsbu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNlsbu.AutoSize = True
        Me.lblNlsbu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNlsbu.Location = New System.Drawing.Point(12, 39)
        Me.lblNlsbu.Name = "lblNlsbu"
        Me.lblNlsbu.Size = New System.Drawing.Size(218, 15)
        Me.lblNlsbu.TabIndex = 51
        Me.lblNlsbu.Text = "Nº Ligações Solic. Grupo B Área Urbana:"
        Me.lblNlsbu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNlsbu
        '
        Me.txtNlsbu.AccessibleDescription = "Nº Ligações Solic. Grupo B Área Urbana"
        Me.txtNlsbu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNlsbu.Location = New System.Drawing.Point(236, 35)
        Me.txtNlsbu.MaxLength = 11
        Me.txtNlsbu.Name = "txtNlsbu"
        Me.txtNlsbu.Size = New System.Drawing.Size(70, 23)
        Me.txtNlsbu.TabIndex = 4
        '
        'lblNlebr
        '
        Me.lblNlebr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNlebr.AutoSize = True
        Me.lblNlebr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNlebr.Location = New System.Drawing.Point(329, 10)
        Me.lblNlebr.Name = "lblNlebr"
        Me.lblNlebr.Size = New System.Drawing.Size(254, 15)
        Me.lblNlebr.TabIndex = 48
        Me.lblNlebr.Text = "Nº Ligações Exec. Grupo B Área Rural no Prazo:"
        Me.lblNlebr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNlebr
        '
        Me.txtNlebr.AccessibleDescription = "Nº Ligações Exec. Grupo B Área Rural no Prazo"
        Me.txtNlebr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNlebr.Location = New System.Drawing.Point(589, 6)
        Me.txtNlebr.MaxLength = 11
        Me.txtNlebr.Name = "txtNlebr"
        Me.txtNlebr.Size = New System.Drawing.Size(70, 23)
        Me.txtNlebr.TabIndex = 2
        '
        'lblNlsbr
        '
        Me.lblNlsbr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNlsbr.AutoSize = True
        Me.lblNlsbr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNlsbr.Location = New System.Drawing.Point(23, 10)
        Me.lblNlsbr.Name = "lblNlsbr"
        Me.lblNlsbr.Size = New System.Drawing.Size(207, 15)
        Me.lblNlsbr.TabIndex = 47
        Me.lblNlsbr.Text = "Nº Ligações Solic. Grupo B Área Rural:"
        Me.lblNlsbr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNlsbr
        '
        Me.txtNlsbr.AccessibleDescription = "Nº Ligações Solic. Grupo B Área Rural"
        Me.txtNlsbr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNlsbr.Location = New System.Drawing.Point(236, 6)
        Me.txtNlsbr.MaxLength = 11
        Me.txtNlsbr.Name = "txtNlsbr"
        Me.txtNlsbr.Size = New System.Drawing.Size(70, 23)
        Me.txtNlsbr.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.lblNmorpop)
        Me.TabPage4.Controls.Add(Me.txtNmorpop)
        Me.TabPage4.Controls.Add(Me.lblNacdpop)
        Me.TabPage4.Controls.Add(Me.txtNacdpop)
        Me.TabPage4.Controls.Add(Me.lblNmorftr)
        Me.TabPage4.Controls.Add(Me.txtNmorftr)
        Me.TabPage4.Controls.Add(Me.lblNacdftr)
        Me.TabPage4.Controls.Add(Me.txtNacdftr)
        Me.TabPage4.Controls.Add(Me.lblNmorfpr)
        Me.TabPage4.Controls.Add(Me.txtNmorfpr)
        Me.TabPage4.Controls.Add(Me.lblNacdfpr)
        Me.TabPage4.Controls.Add(Me.txtNacdfpr)
        Me.TabPage4.Controls.Add(Me.lblNpad)
        Me.TabPage4.Controls.Add(Me.txtNpad)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(963, 453)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Administrativo"
        '
        'lblNmorpop
        '
        Me.lblNmorpop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNmorpop.AutoSize = True
        Me.lblNmorpop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNmorpop.Location = New System.Drawing.Point(529, 97)
        Me.lblNmorpop.Name = "lblNmorpop"
        Me.lblNmorpop.Size = New System.Drawing.Size(146, 15)
        Me.lblNmorpop.TabIndex = 179
        Me.lblNmorpop.Text = "Nº Mortes c/ a População:"
        Me.lblNmorpop.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNmorpop
        '
        Me.txtNmorpop.AccessibleDescription = "Nº Mortes c/ a População"
        Me.txtNmorpop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNmorpop.Location = New System.Drawing.Point(681, 93)
        Me.txtNmorpop.MaxLength = 11
        Me.txtNmorpop.Name = "txtNmorpop"
        Me.txtNmorpop.Size = New System.Drawing.Size(70, 23)
        Me.txtNmorpop.TabIndex = 177
        '
        'lblNacdpop
        '
        Me.lblNacdpop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNacdpop.AutoSize = True
        Me.lblNacdpop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNacdpop.Location = New System.Drawing.Point(113, 97)
        Me.lblNacdpop.Name = "lblNacdpop"
        Me.lblNacdpop.Size = New System.Drawing.Size(161, 15)
        Me.lblNacdpop.TabIndex = 178
        Me.lblNacdpop.Text = "Nº Acidentes c/ a População:"
        Me.lblNacdpop.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNacdpop
        '
        Me.txtNacdpop.AccessibleDescription = "Nº Acidentes c/ a População"
        Me.txtNacdpop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNacdpop.Location = New System.Drawing.Point(280, 93)
        Me.txtNacdpop.MaxLength = 11
        Me.txtNacdpop.Name = "txtNacdpop"
        Me.txtNacdpop.Size = New System.Drawing.Size(70, 23)
        Me.txtNacdpop.TabIndex = 176
        '
        'lblNmorftr
        '
        Me.lblNmorftr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNmorftr.AutoSize = True
        Me.lblNmorftr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNmorftr.Location = New System.Drawing.Point(369, 68)
        Me.lblNmorftr.Name = "lblNmorftr"
        Me.lblNmorftr.Size = New System.Drawing.Size(306, 15)
        Me.lblNmorftr.TabIndex = 175
        Me.lblNmorftr.Text = "Nº Mortes Decorr. Acidentes Trabalho c/ Func. Terceiriz.:"
        Me.lblNmorftr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNmorftr
        '
        Me.txtNmorftr.AccessibleDescription = "Nº Mortes Decorr. Acidentes Trabalho c/ Func. Terceiriz."
        Me.txtNmorftr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNmorftr.Location = New System.Drawing.Point(681, 64)
        Me.txtNmorftr.MaxLength = 11
        Me.txtNmorftr.Name = "txtNmorftr"
        Me.txtNmorftr.Size = New System.Drawing.Size(70, 23)
        Me.txtNmorftr.TabIndex = 173
        '
        'lblNacdftr
        '
        Me.lblNacdftr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNacdftr.AutoSize = True
        Me.lblNacdftr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNacdftr.Location = New System.Drawing.Point(49, 68)
        Me.lblNacdftr.Name = "lblNacdftr"
        Me.lblNacdftr.Size = New System.Drawing.Size(225, 15)
        Me.lblNacdftr.TabIndex = 174
        Me.lblNacdftr.Text = "Nº Acidentes Trabalho c/ Func. Terceiriz.:"
        Me.lblNacdftr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNacdftr
        '
        Me.txtNacdftr.AccessibleDescription = "Nº Acidentes Trabalho c/ Func. Terceiriz."
        Me.txtNacdftr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNacdftr.Location = New System.Drawing.Point(280, 64)
        Me.txtNacdftr.MaxLength = 11
        Me.txtNacdftr.Name = "txtNacdftr"
        Me.txtNacdftr.Size = New System.Drawing.Size(70, 23)
        Me.txtNacdftr.TabIndex = 172
        '
        'lblNmorfpr
        '
        Me.lblNmorfpr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNmorfpr.AutoSize = True
        Me.lblNmorfpr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNmorfpr.Location = New System.Drawing.Point(372, 39)
        Me.lblNmorfpr.Name = "lblNmorfpr"
        Me.lblNmorfpr.Size = New System.Drawing.Size(303, 15)
        Me.lblNmorfpr.TabIndex = 171
        Me.lblNmorfpr.Text = "Nº Mortes Decorr. Acidentes Trabalho c/ Func. Próprios:"
        Me.lblNmorfpr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNmorfpr
        '
        Me.txtNmorfpr.AccessibleDescription = "Nº Mortes Decorr. Acidentes Trabalho c/ Func. Próprios"
        Me.txtNmorfpr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNmorfpr.Location = New System.Drawing.Point(681, 35)
        Me.txtNmorfpr.MaxLength = 11
        Me.txtNmorfpr.Name = "txtNmorfpr"
        Me.txtNmorfpr.Size = New System.Drawing.Size(70, 23)
        Me.txtNmorfpr.TabIndex = 169
        '
        'lblNacdfpr
        '
        Me.lblNacdfpr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNacdfpr.AutoSize = True
        Me.lblNacdfpr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNacdfpr.Location = New System.Drawing.Point(52, 39)
        Me.lblNacdfpr.Name = "lblNacdfpr"
        Me.lblNacdfpr.Size = New System.Drawing.Size(222, 15)
        Me.lblNacdfpr.TabIndex = 170
        Me.lblNacdfpr.Text = "Nº Acidentes Trabalho c/ Func. Próprios:"
        Me.lblNacdfpr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNacdfpr
        '
        Me.txtNacdfpr.AccessibleDescription = "Nº Acidentes Trabalho c/ Func. Próprios"
        Me.txtNacdfpr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNacdfpr.Location = New System.Drawing.Point(280, 35)
        Me.txtNacdfpr.MaxLength = 11
        Me.txtNacdfpr.Name = "txtNacdfpr"
        Me.txtNacdfpr.Size = New System.Drawing.Size(70, 23)
        Me.txtNacdfpr.TabIndex = 168
        '
        'lblNpad
        '
        Me.lblNpad.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNpad.AutoSize = True
        Me.lblNpad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNpad.Location = New System.Drawing.Point(75, 9)
        Me.lblNpad.Name = "lblNpad"
        Me.lblNpad.Size = New System.Drawing.Size(199, 15)
        Me.lblNpad.TabIndex = 161
        Me.lblNpad.Text = "Nº Postos Atend. Presencial Dispon.:"
        Me.lblNpad.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNpad
        '
        Me.txtNpad.AccessibleDescription = "Nº Postos Atend. Presencial Dispon."
        Me.txtNpad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNpad.Location = New System.Drawing.Point(280, 6)
        Me.txtNpad.MaxLength = 11
        Me.txtNpad.Name = "txtNpad"
        Me.txtNpad.Size = New System.Drawing.Size(70, 23)
        Me.txtNpad.TabIndex = 160
        '
        'lblDescr
        '
        Me.lblDescr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescr.AutoSize = True
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(19, 570)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 177
        Me.lblDescr.Text = "Descrição Livre:"
        Me.lblDescr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(114, 567)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(875, 23)
        Me.txtDescr.TabIndex = 7
        '
        'lblAno
        '
        Me.lblAno.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAno.AutoSize = True
        Me.lblAno.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAno.Location = New System.Drawing.Point(474, 55)
        Me.lblAno.Name = "lblAno"
        Me.lblAno.Size = New System.Drawing.Size(106, 15)
        Me.lblAno.TabIndex = 26
        Me.lblAno.Text = "Ano de Referência:"
        Me.lblAno.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAno
        '
        Me.txtAno.AccessibleDescription = "Ano de Referência"
        Me.txtAno.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAno.Location = New System.Drawing.Point(586, 51)
        Me.txtAno.MaxLength = 4
        Me.txtAno.Name = "txtAno"
        Me.txtAno.Size = New System.Drawing.Size(70, 23)
        Me.txtAno.TabIndex = 5
        '
        'lblMes
        '
        Me.lblMes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMes.AutoSize = True
        Me.lblMes.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMes.Location = New System.Drawing.Point(280, 55)
        Me.lblMes.Name = "lblMes"
        Me.lblMes.Size = New System.Drawing.Size(106, 15)
        Me.lblMes.TabIndex = 24
        Me.lblMes.Text = "Mês de Referência:"
        Me.lblMes.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMes
        '
        Me.txtMes.AccessibleDescription = "Mês de Referência"
        Me.txtMes.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMes.Location = New System.Drawing.Point(392, 51)
        Me.txtMes.MaxLength = 2
        Me.txtMes.Name = "txtMes"
        Me.txtMes.Size = New System.Drawing.Size(70, 23)
        Me.txtMes.TabIndex = 4
        '
        'lblMun
        '
        Me.lblMun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMun.AutoSize = True
        Me.lblMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMun.Location = New System.Drawing.Point(31, 55)
        Me.lblMun.Name = "lblMun"
        Me.lblMun.Size = New System.Drawing.Size(142, 15)
        Me.lblMun.TabIndex = 22
        Me.lblMun.Text = "Código Municipal Digital:"
        Me.lblMun.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMun
        '
        Me.txtMun.AccessibleDescription = "Código Municipal Digital"
        Me.txtMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMun.Location = New System.Drawing.Point(177, 51)
        Me.txtMun.MaxLength = 11
        Me.txtMun.Name = "txtMun"
        Me.txtMun.Size = New System.Drawing.Size(70, 23)
        Me.txtMun.TabIndex = 3
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(392, 22)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(597, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(253, 26)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 20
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
        Me.lblCod_id.Location = New System.Drawing.Point(19, 26)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(154, 15)
        Me.lblCod_id.TabIndex = 18
        Me.lblCod_id.Text = "Código Indicador Gerencial:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código Indicador Gerencial"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(177, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(951, 31)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 16
        Me.txtId.TabStop = False
        '
        'frmCadastroIndicadoresGerenciais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 683)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroIndicadoresGerenciais"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Indicadores Gerenciais"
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
