<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroEquipCompReativo
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroEquipCompReativo))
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
        Me.txtIdSub = New System.Windows.Forms.TextBox()
        Me.btLimparSituacaoContabil = New System.Windows.Forms.Button()
        Me.btLimparSubestacao = New System.Windows.Forms.Button()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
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
        Me.lblNomSub = New System.Windows.Forms.Label()
        Me.lblCodIdSub = New System.Windows.Forms.Label()
        Me.txtNomSub = New System.Windows.Forms.TextBox()
        Me.btLocalizaSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdSub = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(997, 54)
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
        Me.GroupBox1.Controls.Add(Me.txtIdTsitcont)
        Me.GroupBox1.Controls.Add(Me.txtIdSub)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoContabil)
        Me.GroupBox1.Controls.Add(Me.btLimparSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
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
        Me.GroupBox1.Controls.Add(Me.lblNomSub)
        Me.GroupBox1.Controls.Add(Me.lblCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtNomSub)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdSub)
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
        Me.GroupBox1.Size = New System.Drawing.Size(973, 228)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Equipamento Compensador de Reativo"
        '
        'txtIdTsitcont
        '
        Me.txtIdTsitcont.Enabled = False
        Me.txtIdTsitcont.Location = New System.Drawing.Point(986, 167)
        Me.txtIdTsitcont.Name = "txtIdTsitcont"
        Me.txtIdTsitcont.ReadOnly = True
        Me.txtIdTsitcont.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitcont.TabIndex = 296
        Me.txtIdTsitcont.TabStop = False
        Me.txtIdTsitcont.Visible = False
        '
        'txtIdSub
        '
        Me.txtIdSub.Enabled = False
        Me.txtIdSub.Location = New System.Drawing.Point(986, 51)
        Me.txtIdSub.Name = "txtIdSub"
        Me.txtIdSub.ReadOnly = True
        Me.txtIdSub.Size = New System.Drawing.Size(50, 23)
        Me.txtIdSub.TabIndex = 295
        Me.txtIdSub.TabStop = False
        Me.txtIdSub.Visible = False
        '
        'btLimparSituacaoContabil
        '
        Me.btLimparSituacaoContabil.Image = CType(resources.GetObject("btLimparSituacaoContabil.Image"), System.Drawing.Image)
        Me.btLimparSituacaoContabil.Location = New System.Drawing.Point(283, 166)
        Me.btLimparSituacaoContabil.Name = "btLimparSituacaoContabil"
        Me.btLimparSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoContabil.TabIndex = 22
        Me.btLimparSituacaoContabil.UseVisualStyleBackColor = True
        '
        'btLimparSubestacao
        '
        Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
        Me.btLimparSubestacao.Location = New System.Drawing.Point(283, 50)
        Me.btLimparSubestacao.Name = "btLimparSubestacao"
        Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubestacao.TabIndex = 6
        Me.btLimparSubestacao.UseVisualStyleBackColor = True
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(189, 194)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(770, 22)
        Me.txtDescr.TabIndex = 23
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(94, 198)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 294
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'lblDat_imo
        '
        Me.lblDat_imo.AutoSize = True
        Me.lblDat_imo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDat_imo.Location = New System.Drawing.Point(754, 141)
        Me.lblDat_imo.Name = "lblDat_imo"
        Me.lblDat_imo.Size = New System.Drawing.Size(104, 15)
        Me.lblDat_imo.TabIndex = 292
        Me.lblDat_imo.Text = "Data Imobilização:"
        '
        'dtpDat_imo
        '
        Me.dtpDat_imo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDat_imo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDat_imo.Location = New System.Drawing.Point(864, 137)
        Me.dtpDat_imo.Name = "dtpDat_imo"
        Me.dtpDat_imo.Size = New System.Drawing.Size(95, 23)
        Me.dtpDat_imo.TabIndex = 19
        '
        'lblDescrTsitcont
        '
        Me.lblDescrTsitcont.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitcont.AutoSize = True
        Me.lblDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitcont.Location = New System.Drawing.Point(312, 170)
        Me.lblDescrTsitcont.Name = "lblDescrTsitcont"
        Me.lblDescrTsitcont.Size = New System.Drawing.Size(157, 15)
        Me.lblDescrTsitcont.TabIndex = 291
        Me.lblDescrTsitcont.Text = "Descrição Situação Contábil:"
        Me.lblDescrTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitcont
        '
        Me.txtDescrTsitcont.AccessibleDescription = "Descrição Situação Contábil"
        Me.txtDescrTsitcont.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitcont.Enabled = False
        Me.txtDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitcont.Location = New System.Drawing.Point(475, 166)
        Me.txtDescrTsitcont.Name = "txtDescrTsitcont"
        Me.txtDescrTsitcont.Size = New System.Drawing.Size(484, 23)
        Me.txtDescrTsitcont.TabIndex = 289
        '
        'btLocalizaSituacaoContabil
        '
        Me.btLocalizaSituacaoContabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoContabil.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoContabil.Location = New System.Drawing.Point(260, 166)
        Me.btLocalizaSituacaoContabil.Name = "btLocalizaSituacaoContabil"
        Me.btLocalizaSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoContabil.TabIndex = 21
        Me.btLocalizaSituacaoContabil.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitcont
        '
        Me.txtCodIdTsitcont.AccessibleDescription = "Código Ref. Situação Contábil"
        Me.txtCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitcont.Location = New System.Drawing.Point(189, 166)
        Me.txtCodIdTsitcont.Name = "txtCodIdTsitcont"
        Me.txtCodIdTsitcont.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitcont.TabIndex = 20
        '
        'lblCodIdTsitcont
        '
        Me.lblCodIdTsitcont.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitcont.AutoSize = True
        Me.lblCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitcont.Location = New System.Drawing.Point(15, 170)
        Me.lblCodIdTsitcont.Name = "lblCodIdTsitcont"
        Me.lblCodIdTsitcont.Size = New System.Drawing.Size(168, 15)
        Me.lblCodIdTsitcont.TabIndex = 290
        Me.lblCodIdTsitcont.Text = "Código Ref. Situação Contábil:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIduc
        '
        Me.lblIduc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIduc.AutoSize = True
        Me.lblIduc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIduc.Location = New System.Drawing.Point(248, 141)
        Me.lblIduc.Name = "lblIduc"
        Me.lblIduc.Size = New System.Drawing.Size(136, 15)
        Me.lblIduc.TabIndex = 285
        Me.lblIduc.Text = "Código Individualizador:"
        Me.lblIduc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtIduc
        '
        Me.txtIduc.AccessibleDescription = "Código Individualizador"
        Me.txtIduc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIduc.Location = New System.Drawing.Point(390, 137)
        Me.txtIduc.MaxLength = 99
        Me.txtIduc.Name = "txtIduc"
        Me.txtIduc.Size = New System.Drawing.Size(353, 23)
        Me.txtIduc.TabIndex = 18
        '
        'lblA6
        '
        Me.lblA6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA6.AutoSize = True
        Me.lblA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA6.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA6.Location = New System.Drawing.Point(70, 141)
        Me.lblA6.Name = "lblA6"
        Me.lblA6.Size = New System.Drawing.Size(113, 15)
        Me.lblA6.TabIndex = 284
        Me.lblA6.Text = "Código Atributo A6:"
        Me.lblA6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA6
        '
        Me.txtA6.AccessibleDescription = "Código Atributo A6"
        Me.txtA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA6.Location = New System.Drawing.Point(189, 137)
        Me.txtA6.MaxLength = 2
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(38, 23)
        Me.txtA6.TabIndex = 17
        '
        'lblA5
        '
        Me.lblA5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA5.AutoSize = True
        Me.lblA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA5.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA5.Location = New System.Drawing.Point(802, 112)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(113, 15)
        Me.lblA5.TabIndex = 283
        Me.lblA5.Text = "Código Atributo A5:"
        Me.lblA5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA5
        '
        Me.txtA5.AccessibleDescription = "Código Atributo A5"
        Me.txtA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA5.Location = New System.Drawing.Point(921, 108)
        Me.txtA5.MaxLength = 2
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(38, 23)
        Me.txtA5.TabIndex = 16
        '
        'lblA4
        '
        Me.lblA4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA4.AutoSize = True
        Me.lblA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA4.Location = New System.Drawing.Point(620, 112)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(113, 15)
        Me.lblA4.TabIndex = 282
        Me.lblA4.Text = "Código Atributo A4:"
        Me.lblA4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA4
        '
        Me.txtA4.AccessibleDescription = "Código Atributo A4"
        Me.txtA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA4.Location = New System.Drawing.Point(739, 108)
        Me.txtA4.MaxLength = 2
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(38, 23)
        Me.txtA4.TabIndex = 15
        '
        'lblA3
        '
        Me.lblA3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA3.AutoSize = True
        Me.lblA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA3.Location = New System.Drawing.Point(434, 112)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(113, 15)
        Me.lblA3.TabIndex = 281
        Me.lblA3.Text = "Código Atributo A3:"
        Me.lblA3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA3
        '
        Me.txtA3.AccessibleDescription = "Código Atributo A3"
        Me.txtA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA3.Location = New System.Drawing.Point(553, 108)
        Me.txtA3.MaxLength = 2
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(38, 23)
        Me.txtA3.TabIndex = 14
        '
        'lblA2
        '
        Me.lblA2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA2.AutoSize = True
        Me.lblA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA2.Location = New System.Drawing.Point(248, 112)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(113, 15)
        Me.lblA2.TabIndex = 280
        Me.lblA2.Text = "Código Atributo A2:"
        Me.lblA2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA2
        '
        Me.txtA2.AccessibleDescription = "Código Atributo A2"
        Me.txtA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(367, 108)
        Me.txtA2.MaxLength = 2
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(38, 23)
        Me.txtA2.TabIndex = 13
        '
        'lblA1
        '
        Me.lblA1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA1.AutoSize = True
        Me.lblA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA1.Location = New System.Drawing.Point(17, 112)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(166, 15)
        Me.lblA1.TabIndex = 279
        Me.lblA1.Text = "Código Atributo Tipo de Bem:"
        Me.lblA1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA1
        '
        Me.txtA1.AccessibleDescription = "Código Atributo Tipo de Bem"
        Me.txtA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(189, 108)
        Me.txtA1.MaxLength = 2
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(38, 23)
        Me.txtA1.TabIndex = 12
        '
        'lblTuc
        '
        Me.lblTuc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTuc.AutoSize = True
        Me.lblTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuc.Location = New System.Drawing.Point(769, 83)
        Me.lblTuc.Name = "lblTuc"
        Me.lblTuc.Size = New System.Drawing.Size(146, 15)
        Me.lblTuc.TabIndex = 278
        Me.lblTuc.Text = "Código Unidade Cadastro:"
        Me.lblTuc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTuc
        '
        Me.txtTuc.AccessibleDescription = "Código Unidade Cadastro"
        Me.txtTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTuc.Location = New System.Drawing.Point(921, 79)
        Me.txtTuc.MaxLength = 3
        Me.txtTuc.Name = "txtTuc"
        Me.txtTuc.Size = New System.Drawing.Size(38, 23)
        Me.txtTuc.TabIndex = 11
        '
        'lblCm
        '
        Me.lblCm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCm.AutoSize = True
        Me.lblCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCm.Location = New System.Drawing.Point(543, 83)
        Me.lblCm.Name = "lblCm"
        Me.lblCm.Size = New System.Drawing.Size(136, 15)
        Me.lblCm.TabIndex = 277
        Me.lblCm.Text = "Código Centro Modular:"
        Me.lblCm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCm
        '
        Me.txtCm.AccessibleDescription = "Código Centro Modular"
        Me.txtCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCm.Location = New System.Drawing.Point(684, 79)
        Me.txtCm.MaxLength = 3
        Me.txtCm.Name = "txtCm"
        Me.txtCm.Size = New System.Drawing.Size(38, 23)
        Me.txtCm.TabIndex = 10
        '
        'lblTi
        '
        Me.lblTi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTi.AutoSize = True
        Me.lblTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTi.Location = New System.Drawing.Point(323, 83)
        Me.lblTi.Name = "lblTi"
        Me.lblTi.Size = New System.Drawing.Size(148, 15)
        Me.lblTi.TabIndex = 276
        Me.lblTi.Text = "Código Tipo de Instalação:"
        Me.lblTi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTi
        '
        Me.txtTi.AccessibleDescription = "Código Tipo de Instalação"
        Me.txtTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTi.Location = New System.Drawing.Point(477, 79)
        Me.txtTi.MaxLength = 2
        Me.txtTi.Name = "txtTi"
        Me.txtTi.Size = New System.Drawing.Size(38, 23)
        Me.txtTi.TabIndex = 9
        '
        'lblOdi
        '
        Me.lblOdi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOdi.AutoSize = True
        Me.lblOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdi.Location = New System.Drawing.Point(24, 83)
        Me.lblOdi.Name = "lblOdi"
        Me.lblOdi.Size = New System.Drawing.Size(159, 15)
        Me.lblOdi.TabIndex = 275
        Me.lblOdi.Text = "Código Ordem Imobilização:"
        Me.lblOdi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOdi
        '
        Me.txtOdi.AccessibleDescription = "Código Ordem Imobilização"
        Me.txtOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdi.Location = New System.Drawing.Point(189, 79)
        Me.txtOdi.MaxLength = 99
        Me.txtOdi.Name = "txtOdi"
        Me.txtOdi.Size = New System.Drawing.Size(117, 23)
        Me.txtOdi.TabIndex = 8
        '
        'lblNomSub
        '
        Me.lblNomSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomSub.AutoSize = True
        Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomSub.Location = New System.Drawing.Point(323, 54)
        Me.lblNomSub.Name = "lblNomSub"
        Me.lblNomSub.Size = New System.Drawing.Size(122, 15)
        Me.lblNomSub.TabIndex = 37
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
        Me.lblCodIdSub.Location = New System.Drawing.Point(55, 54)
        Me.lblCodIdSub.Name = "lblCodIdSub"
        Me.lblCodIdSub.Size = New System.Drawing.Size(128, 15)
        Me.lblCodIdSub.TabIndex = 36
        Me.lblCodIdSub.Text = "Código da Subestação:"
        Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomSub
        '
        Me.txtNomSub.AccessibleDescription = "Nome da Subestação"
        Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomSub.Enabled = False
        Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomSub.Location = New System.Drawing.Point(451, 50)
        Me.txtNomSub.Name = "txtNomSub"
        Me.txtNomSub.Size = New System.Drawing.Size(224, 23)
        Me.txtNomSub.TabIndex = 35
        '
        'btLocalizaSubestacao
        '
        Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSubestacao.Location = New System.Drawing.Point(260, 50)
        Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
        Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubestacao.TabIndex = 5
        Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdSub
        '
        Me.txtCodIdSub.AccessibleDescription = "Código da Subestação"
        Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSub.Location = New System.Drawing.Point(189, 50)
        Me.txtCodIdSub.MaxLength = 20
        Me.txtCodIdSub.Name = "txtCodIdSub"
        Me.txtCodIdSub.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdSub.TabIndex = 4
        '
        'txtPac_2
        '
        Me.txtPac_2.AccessibleDescription = "Ponto Acopl. Comum Elétrico 2"
        Me.txtPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_2.Location = New System.Drawing.Point(864, 50)
        Me.txtPac_2.MaxLength = 20
        Me.txtPac_2.Name = "txtPac_2"
        Me.txtPac_2.Size = New System.Drawing.Size(95, 23)
        Me.txtPac_2.TabIndex = 7
        '
        'lblPac_2
        '
        Me.lblPac_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPac_2.AutoSize = True
        Me.lblPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_2.Location = New System.Drawing.Point(681, 54)
        Me.lblPac_2.Name = "lblPac_2"
        Me.lblPac_2.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_2.TabIndex = 32
        Me.lblPac_2.Text = "Ponto Acopl. Comum Elétrico 2:"
        Me.lblPac_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_1
        '
        Me.txtPac_1.AccessibleDescription = "Ponto Acopl. Comum Elétrico 1"
        Me.txtPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_1.Location = New System.Drawing.Point(864, 21)
        Me.txtPac_1.MaxLength = 20
        Me.txtPac_1.Name = "txtPac_1"
        Me.txtPac_1.Size = New System.Drawing.Size(95, 23)
        Me.txtPac_1.TabIndex = 3
        '
        'lblPac_1
        '
        Me.lblPac_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPac_1.AutoSize = True
        Me.lblPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_1.Location = New System.Drawing.Point(681, 25)
        Me.lblPac_1.Name = "lblPac_1"
        Me.lblPac_1.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_1.TabIndex = 30
        Me.lblPac_1.Text = "Ponto Acopl. Comum Elétrico 1:"
        Me.lblPac_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(451, 21)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(224, 23)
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
        Me.lblDist.TabIndex = 29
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
        Me.lblCod_id.Location = New System.Drawing.Point(64, 25)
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
        Me.txtCod_id.Location = New System.Drawing.Point(189, 21)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(117, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(921, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 278
        Me.txtId.TabStop = False
        '
        'frmCadastroEquipCompReativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 297)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroEquipCompReativo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro - Equipamento Compensador de Reativo"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btNovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSalvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btExcluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPesquisar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btFechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPac_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPac_1 As System.Windows.Forms.Label
    Friend WithEvents txtDist As System.Windows.Forms.TextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents lblCod_id As System.Windows.Forms.Label
    Friend WithEvents txtCod_id As System.Windows.Forms.TextBox
    Friend WithEvents txtPac_2 As System.Windows.Forms.TextBox
    Friend WithEvents lblPac_2 As System.Windows.Forms.Label
    Friend WithEvents lblNomSub As System.Windows.Forms.Label
    Friend WithEvents lblCodIdSub As System.Windows.Forms.Label
    Friend WithEvents txtNomSub As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSubestacao As System.Windows.Forms.Button
    Friend WithEvents txtCodIdSub As System.Windows.Forms.TextBox
    Friend WithEvents lblIduc As System.Windows.Forms.Label
    Friend WithEvents txtIduc As System.Windows.Forms.TextBox
    Friend WithEvents lblA6 As System.Windows.Forms.Label
    Friend WithEvents txtA6 As System.Windows.Forms.TextBox
    Friend WithEvents lblA5 As System.Windows.Forms.Label
    Friend WithEvents txtA5 As System.Windows.Forms.TextBox
    Friend WithEvents lblA4 As System.Windows.Forms.Label
    Friend WithEvents txtA4 As System.Windows.Forms.TextBox
    Friend WithEvents lblA3 As System.Windows.Forms.Label
    Friend WithEvents txtA3 As System.Windows.Forms.TextBox
    Friend WithEvents lblA2 As System.Windows.Forms.Label
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    Friend WithEvents lblA1 As System.Windows.Forms.Label
    Friend WithEvents txtA1 As System.Windows.Forms.TextBox
    Friend WithEvents lblTuc As System.Windows.Forms.Label
    Friend WithEvents txtTuc As System.Windows.Forms.TextBox
    Friend WithEvents lblCm As System.Windows.Forms.Label
    Friend WithEvents txtCm As System.Windows.Forms.TextBox
    Friend WithEvents lblTi As System.Windows.Forms.Label
    Friend WithEvents txtTi As System.Windows.Forms.TextBox
    Friend WithEvents lblOdi As System.Windows.Forms.Label
    Friend WithEvents txtOdi As System.Windows.Forms.TextBox
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents lblDat_imo As System.Windows.Forms.Label
    Friend WithEvents dtpDat_imo As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDescrTsitcont As System.Windows.Forms.Label
    Friend WithEvents txtDescrTsitcont As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSituacaoContabil As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTsitcont As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdTsitcont As System.Windows.Forms.Label
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents btLimparSituacaoContabil As System.Windows.Forms.Button
    Friend WithEvents btLimparSubestacao As System.Windows.Forms.Button
    Friend WithEvents txtIdSub As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTsitcont As System.Windows.Forms.TextBox
End Class
