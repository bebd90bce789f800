<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroBarramento
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroBarramento))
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
        Me.txtIdTpos = New System.Windows.Forms.TextBox()
        Me.txtIdTten = New System.Windows.Forms.TextBox()
        Me.txtIdSub = New System.Windows.Forms.TextBox()
        Me.btLimparSituacaoContabil = New System.Windows.Forms.Button()
        Me.btLimparPosse = New System.Windows.Forms.Button()
        Me.btLimparTensaoNominal = New System.Windows.Forms.Button()
        Me.btLimparSubestacao = New System.Windows.Forms.Button()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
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
        Me.LblCm = New System.Windows.Forms.Label()
        Me.txtCm = New System.Windows.Forms.TextBox()
        Me.lblTi = New System.Windows.Forms.Label()
        Me.txtTi = New System.Windows.Forms.TextBox()
        Me.lblOdi = New System.Windows.Forms.Label()
        Me.txtOdi = New System.Windows.Forms.TextBox()
        Me.lblPac = New System.Windows.Forms.Label()
        Me.txtPac = New System.Windows.Forms.TextBox()
        Me.lblDescrTpos = New System.Windows.Forms.Label()
        Me.txtDescrTpos = New System.Windows.Forms.TextBox()
        Me.btLocalizaPosse = New System.Windows.Forms.Button()
        Me.txtCodIdTpos = New System.Windows.Forms.TextBox()
        Me.lblCodIdTpos = New System.Windows.Forms.Label()
        Me.lblDescrTten = New System.Windows.Forms.Label()
        Me.txtDescrTten = New System.Windows.Forms.TextBox()
        Me.lblTen = New System.Windows.Forms.Label()
        Me.txtTen = New System.Windows.Forms.TextBox()
        Me.btLocalizaTensaoNominal = New System.Windows.Forms.Button()
        Me.txtCodIdTten = New System.Windows.Forms.TextBox()
        Me.lblCodIdTten = New System.Windows.Forms.Label()
        Me.txtDist = New System.Windows.Forms.TextBox()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.lblNomSub = New System.Windows.Forms.Label()
        Me.lblCodIdSub = New System.Windows.Forms.Label()
        Me.lblCod_id = New System.Windows.Forms.Label()
        Me.txtNomSub = New System.Windows.Forms.TextBox()
        Me.btLocalizaSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdSub = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(661, 54)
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
        Me.GroupBox1.Controls.Add(Me.txtIdTpos)
        Me.GroupBox1.Controls.Add(Me.txtIdTten)
        Me.GroupBox1.Controls.Add(Me.txtIdSub)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoContabil)
        Me.GroupBox1.Controls.Add(Me.btLimparPosse)
        Me.GroupBox1.Controls.Add(Me.btLimparTensaoNominal)
        Me.GroupBox1.Controls.Add(Me.btLimparSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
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
        Me.GroupBox1.Controls.Add(Me.LblCm)
        Me.GroupBox1.Controls.Add(Me.txtCm)
        Me.GroupBox1.Controls.Add(Me.lblTi)
        Me.GroupBox1.Controls.Add(Me.txtTi)
        Me.GroupBox1.Controls.Add(Me.lblOdi)
        Me.GroupBox1.Controls.Add(Me.txtOdi)
        Me.GroupBox1.Controls.Add(Me.lblPac)
        Me.GroupBox1.Controls.Add(Me.txtPac)
        Me.GroupBox1.Controls.Add(Me.lblDescrTpos)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpos)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPosse)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.lblDescrTten)
        Me.GroupBox1.Controls.Add(Me.txtDescrTten)
        Me.GroupBox1.Controls.Add(Me.lblTen)
        Me.GroupBox1.Controls.Add(Me.txtTen)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTensaoNominal)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTten)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTten)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblNomSub)
        Me.GroupBox1.Controls.Add(Me.lblCodIdSub)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtNomSub)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(639, 396)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados do Barramento"
        '
        'txtIdTsitcont
        '
        Me.txtIdTsitcont.AccessibleDescription = ""
        Me.txtIdTsitcont.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTsitcont.Enabled = False
        Me.txtIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTsitcont.Location = New System.Drawing.Point(682, 331)
        Me.txtIdTsitcont.MaxLength = 20
        Me.txtIdTsitcont.Name = "txtIdTsitcont"
        Me.txtIdTsitcont.Size = New System.Drawing.Size(52, 23)
        Me.txtIdTsitcont.TabIndex = 61
        Me.txtIdTsitcont.Visible = False
        '
        'txtIdTpos
        '
        Me.txtIdTpos.AccessibleDescription = ""
        Me.txtIdTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTpos.Enabled = False
        Me.txtIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTpos.Location = New System.Drawing.Point(682, 135)
        Me.txtIdTpos.MaxLength = 20
        Me.txtIdTpos.Name = "txtIdTpos"
        Me.txtIdTpos.Size = New System.Drawing.Size(52, 23)
        Me.txtIdTpos.TabIndex = 60
        Me.txtIdTpos.Visible = False
        '
        'txtIdTten
        '
        Me.txtIdTten.AccessibleDescription = ""
        Me.txtIdTten.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTten.Enabled = False
        Me.txtIdTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTten.Location = New System.Drawing.Point(682, 106)
        Me.txtIdTten.MaxLength = 20
        Me.txtIdTten.Name = "txtIdTten"
        Me.txtIdTten.Size = New System.Drawing.Size(52, 23)
        Me.txtIdTten.TabIndex = 59
        Me.txtIdTten.Visible = False
        '
        'txtIdSub
        '
        Me.txtIdSub.AccessibleDescription = ""
        Me.txtIdSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdSub.Enabled = False
        Me.txtIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdSub.Location = New System.Drawing.Point(682, 50)
        Me.txtIdSub.MaxLength = 20
        Me.txtIdSub.Name = "txtIdSub"
        Me.txtIdSub.Size = New System.Drawing.Size(52, 23)
        Me.txtIdSub.TabIndex = 58
        Me.txtIdSub.Visible = False
        '
        'btLimparSituacaoContabil
        '
        Me.btLimparSituacaoContabil.Image = CType(resources.GetObject("btLimparSituacaoContabil.Image"), System.Drawing.Image)
        Me.btLimparSituacaoContabil.Location = New System.Drawing.Point(252, 330)
        Me.btLimparSituacaoContabil.Name = "btLimparSituacaoContabil"
        Me.btLimparSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoContabil.TabIndex = 26
        Me.btLimparSituacaoContabil.UseVisualStyleBackColor = True
        '
        'btLimparPosse
        '
        Me.btLimparPosse.Image = CType(resources.GetObject("btLimparPosse.Image"), System.Drawing.Image)
        Me.btLimparPosse.Location = New System.Drawing.Point(250, 134)
        Me.btLimparPosse.Name = "btLimparPosse"
        Me.btLimparPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPosse.TabIndex = 11
        Me.btLimparPosse.UseVisualStyleBackColor = True
        '
        'btLimparTensaoNominal
        '
        Me.btLimparTensaoNominal.Image = CType(resources.GetObject("btLimparTensaoNominal.Image"), System.Drawing.Image)
        Me.btLimparTensaoNominal.Location = New System.Drawing.Point(250, 106)
        Me.btLimparTensaoNominal.Name = "btLimparTensaoNominal"
        Me.btLimparTensaoNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTensaoNominal.TabIndex = 8
        Me.btLimparTensaoNominal.UseVisualStyleBackColor = True
        '
        'btLimparSubestacao
        '
        Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
        Me.btLimparSubestacao.Location = New System.Drawing.Point(273, 49)
        Me.btLimparSubestacao.Name = "btLimparSubestacao"
        Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubestacao.TabIndex = 4
        Me.btLimparSubestacao.UseVisualStyleBackColor = True
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(193, 359)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(432, 22)
        Me.txtDescr.TabIndex = 27
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(98, 363)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 57
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'lblDescrTsitcont
        '
        Me.lblDescrTsitcont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitcont.AutoSize = True
        Me.lblDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitcont.Location = New System.Drawing.Point(281, 334)
        Me.lblDescrTsitcont.Name = "lblDescrTsitcont"
        Me.lblDescrTsitcont.Size = New System.Drawing.Size(157, 15)
        Me.lblDescrTsitcont.TabIndex = 55
        Me.lblDescrTsitcont.Text = "Descrição Situação Contábil:"
        Me.lblDescrTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitcont
        '
        Me.txtDescrTsitcont.AccessibleDescription = "Descrição Situação Contábil"
        Me.txtDescrTsitcont.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitcont.Enabled = False
        Me.txtDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitcont.Location = New System.Drawing.Point(443, 331)
        Me.txtDescrTsitcont.Name = "txtDescrTsitcont"
        Me.txtDescrTsitcont.Size = New System.Drawing.Size(182, 23)
        Me.txtDescrTsitcont.TabIndex = 23
        '
        'btLocalizaSituacaoContabil
        '
        Me.btLocalizaSituacaoContabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoContabil.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoContabil.Location = New System.Drawing.Point(228, 330)
        Me.btLocalizaSituacaoContabil.Name = "btLocalizaSituacaoContabil"
        Me.btLocalizaSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoContabil.TabIndex = 25
        Me.btLocalizaSituacaoContabil.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitcont
        '
        Me.txtCodIdTsitcont.AccessibleDescription = "Código Ref. Situação Contábil"
        Me.txtCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitcont.Location = New System.Drawing.Point(193, 330)
        Me.txtCodIdTsitcont.MaxLength = 3
        Me.txtCodIdTsitcont.Name = "txtCodIdTsitcont"
        Me.txtCodIdTsitcont.Size = New System.Drawing.Size(30, 23)
        Me.txtCodIdTsitcont.TabIndex = 24
        '
        'lblCodIdTsitcont
        '
        Me.lblCodIdTsitcont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitcont.AutoSize = True
        Me.lblCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitcont.Location = New System.Drawing.Point(21, 334)
        Me.lblCodIdTsitcont.Name = "lblCodIdTsitcont"
        Me.lblCodIdTsitcont.Size = New System.Drawing.Size(168, 15)
        Me.lblCodIdTsitcont.TabIndex = 51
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
        Me.lblIduc.Location = New System.Drawing.Point(53, 306)
        Me.lblIduc.Name = "lblIduc"
        Me.lblIduc.Size = New System.Drawing.Size(136, 15)
        Me.lblIduc.TabIndex = 50
        Me.lblIduc.Text = "Código Individualizador:"
        Me.lblIduc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtIduc
        '
        Me.txtIduc.AccessibleDescription = "Código Individualizador"
        Me.txtIduc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIduc.Location = New System.Drawing.Point(193, 302)
        Me.txtIduc.MaxLength = 99
        Me.txtIduc.Name = "txtIduc"
        Me.txtIduc.Size = New System.Drawing.Size(433, 23)
        Me.txtIduc.TabIndex = 23
        '
        'lblA6
        '
        Me.lblA6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA6.AutoSize = True
        Me.lblA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA6.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA6.Location = New System.Drawing.Point(476, 278)
        Me.lblA6.Name = "lblA6"
        Me.lblA6.Size = New System.Drawing.Size(113, 15)
        Me.lblA6.TabIndex = 48
        Me.lblA6.Text = "Código Atributo A6:"
        Me.lblA6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA6
        '
        Me.txtA6.AccessibleDescription = "Código Atributo A6"
        Me.txtA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA6.Location = New System.Drawing.Point(595, 274)
        Me.txtA6.MaxLength = 2
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(30, 23)
        Me.txtA6.TabIndex = 22
        '
        'lblA5
        '
        Me.lblA5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA5.AutoSize = True
        Me.lblA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA5.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA5.Location = New System.Drawing.Point(266, 278)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(113, 15)
        Me.lblA5.TabIndex = 46
        Me.lblA5.Text = "Código Atributo A5:"
        Me.lblA5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA5
        '
        Me.txtA5.AccessibleDescription = "Código Atributo A5"
        Me.txtA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA5.Location = New System.Drawing.Point(385, 274)
        Me.txtA5.MaxLength = 2
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(30, 23)
        Me.txtA5.TabIndex = 21
        '
        'lblA4
        '
        Me.lblA4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA4.AutoSize = True
        Me.lblA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA4.Location = New System.Drawing.Point(77, 278)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(113, 15)
        Me.lblA4.TabIndex = 44
        Me.lblA4.Text = "Código Atributo A4:"
        Me.lblA4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA4
        '
        Me.txtA4.AccessibleDescription = "Código Atributo A4"
        Me.txtA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA4.Location = New System.Drawing.Point(194, 274)
        Me.txtA4.MaxLength = 2
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(30, 23)
        Me.txtA4.TabIndex = 20
        '
        'lblA3
        '
        Me.lblA3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA3.AutoSize = True
        Me.lblA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA3.Location = New System.Drawing.Point(476, 250)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(113, 15)
        Me.lblA3.TabIndex = 42
        Me.lblA3.Text = "Código Atributo A3:"
        Me.lblA3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA3
        '
        Me.txtA3.AccessibleDescription = "Código Atributo A3"
        Me.txtA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA3.Location = New System.Drawing.Point(595, 246)
        Me.txtA3.MaxLength = 2
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(30, 23)
        Me.txtA3.TabIndex = 19
        '
        'lblA2
        '
        Me.lblA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA2.AutoSize = True
        Me.lblA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA2.Location = New System.Drawing.Point(266, 250)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(113, 15)
        Me.lblA2.TabIndex = 40
        Me.lblA2.Text = "Código Atributo A2:"
        Me.lblA2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA2
        '
        Me.txtA2.AccessibleDescription = "Código Atributo A2"
        Me.txtA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(386, 246)
        Me.txtA2.MaxLength = 2
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(29, 23)
        Me.txtA2.TabIndex = 18
        '
        'lblA1
        '
        Me.lblA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblA1.AutoSize = True
        Me.lblA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA1.Location = New System.Drawing.Point(24, 250)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(166, 15)
        Me.lblA1.TabIndex = 38
        Me.lblA1.Text = "Código Atributo Tipo de Bem:"
        Me.lblA1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA1
        '
        Me.txtA1.AccessibleDescription = "Código Atributo Tipo de Bem"
        Me.txtA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(193, 246)
        Me.txtA1.MaxLength = 2
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(30, 23)
        Me.txtA1.TabIndex = 17
        '
        'lblTuc
        '
        Me.lblTuc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTuc.AutoSize = True
        Me.lblTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuc.Location = New System.Drawing.Point(444, 222)
        Me.lblTuc.Name = "lblTuc"
        Me.lblTuc.Size = New System.Drawing.Size(146, 15)
        Me.lblTuc.TabIndex = 36
        Me.lblTuc.Text = "Código Unidade Cadastro:"
        Me.lblTuc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTuc
        '
        Me.txtTuc.AccessibleDescription = "Código Unidade Cadastro"
        Me.txtTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTuc.Location = New System.Drawing.Point(596, 218)
        Me.txtTuc.MaxLength = 3
        Me.txtTuc.Name = "txtTuc"
        Me.txtTuc.Size = New System.Drawing.Size(30, 23)
        Me.txtTuc.TabIndex = 16
        '
        'LblCm
        '
        Me.LblCm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LblCm.AutoSize = True
        Me.LblCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCm.Location = New System.Drawing.Point(245, 222)
        Me.LblCm.Name = "LblCm"
        Me.LblCm.Size = New System.Drawing.Size(136, 15)
        Me.LblCm.TabIndex = 34
        Me.LblCm.Text = "Código Centro Modular:"
        Me.LblCm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCm
        '
        Me.txtCm.AccessibleDescription = "Código Centro Modular"
        Me.txtCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCm.Location = New System.Drawing.Point(385, 217)
        Me.txtCm.MaxLength = 3
        Me.txtCm.Name = "txtCm"
        Me.txtCm.Size = New System.Drawing.Size(30, 23)
        Me.txtCm.TabIndex = 15
        '
        'lblTi
        '
        Me.lblTi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTi.AutoSize = True
        Me.lblTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTi.Location = New System.Drawing.Point(39, 222)
        Me.lblTi.Name = "lblTi"
        Me.lblTi.Size = New System.Drawing.Size(148, 15)
        Me.lblTi.TabIndex = 32
        Me.lblTi.Text = "Código Tipo de Instalação:"
        Me.lblTi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTi
        '
        Me.txtTi.AccessibleDescription = "Código Tipo de Instalação"
        Me.txtTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTi.Location = New System.Drawing.Point(193, 218)
        Me.txtTi.MaxLength = 2
        Me.txtTi.Name = "txtTi"
        Me.txtTi.Size = New System.Drawing.Size(30, 23)
        Me.txtTi.TabIndex = 14
        '
        'lblOdi
        '
        Me.lblOdi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOdi.AutoSize = True
        Me.lblOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdi.Location = New System.Drawing.Point(31, 194)
        Me.lblOdi.Name = "lblOdi"
        Me.lblOdi.Size = New System.Drawing.Size(159, 15)
        Me.lblOdi.TabIndex = 30
        Me.lblOdi.Text = "Código Ordem Imobilização:"
        Me.lblOdi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOdi
        '
        Me.txtOdi.AccessibleDescription = "Código Ordem Imobilização"
        Me.txtOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdi.Location = New System.Drawing.Point(193, 190)
        Me.txtOdi.MaxLength = 99
        Me.txtOdi.Name = "txtOdi"
        Me.txtOdi.Size = New System.Drawing.Size(432, 23)
        Me.txtOdi.TabIndex = 13
        '
        'lblPac
        '
        Me.lblPac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblPac.AutoSize = True
        Me.lblPac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac.Location = New System.Drawing.Point(5, 167)
        Me.lblPac.Name = "lblPac"
        Me.lblPac.Size = New System.Drawing.Size(185, 15)
        Me.lblPac.TabIndex = 28
        Me.lblPac.Text = "Ponto Acoplam. Comum Elétrico:"
        Me.lblPac.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac
        '
        Me.txtPac.AccessibleDescription = "Ponto Acoplam. Comum Elétrico"
        Me.txtPac.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac.Location = New System.Drawing.Point(193, 163)
        Me.txtPac.MaxLength = 20
        Me.txtPac.Name = "txtPac"
        Me.txtPac.Size = New System.Drawing.Size(433, 23)
        Me.txtPac.TabIndex = 12
        '
        'lblDescrTpos
        '
        Me.lblDescrTpos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpos.AutoSize = True
        Me.lblDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpos.Location = New System.Drawing.Point(281, 138)
        Me.lblDescrTpos.Name = "lblDescrTpos"
        Me.lblDescrTpos.Size = New System.Drawing.Size(110, 15)
        Me.lblDescrTpos.TabIndex = 26
        Me.lblDescrTpos.Text = "Descrição da Posse:"
        Me.lblDescrTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTpos
        '
        Me.txtDescrTpos.AccessibleDescription = "Descrição da Posse"
        Me.txtDescrTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpos.Enabled = False
        Me.txtDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpos.Location = New System.Drawing.Point(397, 134)
        Me.txtDescrTpos.Name = "txtDescrTpos"
        Me.txtDescrTpos.Size = New System.Drawing.Size(228, 23)
        Me.txtDescrTpos.TabIndex = 9
        '
        'btLocalizaPosse
        '
        Me.btLocalizaPosse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPosse.Image = My.Resources.Resources.search1
        Me.btLocalizaPosse.Location = New System.Drawing.Point(226, 134)
        Me.btLocalizaPosse.Name = "btLocalizaPosse"
        Me.btLocalizaPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPosse.TabIndex = 10
        Me.btLocalizaPosse.UseVisualStyleBackColor = True
        '
        'txtCodIdTpos
        '
        Me.txtCodIdTpos.AccessibleDescription = "Código Ref. Posse"
        Me.txtCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpos.Location = New System.Drawing.Point(193, 134)
        Me.txtCodIdTpos.MaxLength = 2
        Me.txtCodIdTpos.Name = "txtCodIdTpos"
        Me.txtCodIdTpos.Size = New System.Drawing.Size(30, 23)
        Me.txtCodIdTpos.TabIndex = 9
        '
        'lblCodIdTpos
        '
        Me.lblCodIdTpos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpos.AutoSize = True
        Me.lblCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpos.Location = New System.Drawing.Point(82, 138)
        Me.lblCodIdTpos.Name = "lblCodIdTpos"
        Me.lblCodIdTpos.Size = New System.Drawing.Size(105, 15)
        Me.lblCodIdTpos.TabIndex = 22
        Me.lblCodIdTpos.Text = "Código Ref. Posse:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDescrTten
        '
        Me.lblDescrTten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDescrTten.AutoSize = True
        Me.lblDescrTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTten.Location = New System.Drawing.Point(422, 110)
        Me.lblDescrTten.Name = "lblDescrTten"
        Me.lblDescrTten.Size = New System.Drawing.Size(118, 15)
        Me.lblDescrTten.TabIndex = 21
        Me.lblDescrTten.Text = "Descrição da Tensão:"
        Me.lblDescrTten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTten
        '
        Me.txtDescrTten.AccessibleDescription = "Descrição da Tensão"
        Me.txtDescrTten.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTten.Enabled = False
        Me.txtDescrTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTten.Location = New System.Drawing.Point(545, 106)
        Me.txtDescrTten.Name = "txtDescrTten"
        Me.txtDescrTten.Size = New System.Drawing.Size(80, 23)
        Me.txtDescrTten.TabIndex = 7
        '
        'lblTen
        '
        Me.lblTen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblTen.AutoSize = True
        Me.lblTen.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTen.Location = New System.Drawing.Point(281, 110)
        Me.lblTen.Name = "lblTen"
        Me.lblTen.Size = New System.Drawing.Size(66, 15)
        Me.lblTen.TabIndex = 19
        Me.lblTen.Text = "Tensão (V):"
        Me.lblTen.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTen
        '
        Me.txtTen.AccessibleDescription = "Tensão (V)"
        Me.txtTen.BackColor = System.Drawing.SystemColors.Control
        Me.txtTen.Enabled = False
        Me.txtTen.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTen.Location = New System.Drawing.Point(350, 106)
        Me.txtTen.Name = "txtTen"
        Me.txtTen.Size = New System.Drawing.Size(66, 23)
        Me.txtTen.TabIndex = 6
        '
        'btLocalizaTensaoNominal
        '
        Me.btLocalizaTensaoNominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTensaoNominal.Image = My.Resources.Resources.search1
        Me.btLocalizaTensaoNominal.Location = New System.Drawing.Point(226, 106)
        Me.btLocalizaTensaoNominal.Name = "btLocalizaTensaoNominal"
        Me.btLocalizaTensaoNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTensaoNominal.TabIndex = 7
        Me.btLocalizaTensaoNominal.UseVisualStyleBackColor = True
        '
        'txtCodIdTten
        '
        Me.txtCodIdTten.AccessibleDescription = "Código Ref. da Tensão Nominal"
        Me.txtCodIdTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTten.Location = New System.Drawing.Point(194, 106)
        Me.txtCodIdTten.MaxLength = 3
        Me.txtCodIdTten.Name = "txtCodIdTten"
        Me.txtCodIdTten.Size = New System.Drawing.Size(30, 23)
        Me.txtCodIdTten.TabIndex = 6
        '
        'lblCodIdTten
        '
        Me.lblCodIdTten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTten.AutoSize = True
        Me.lblCodIdTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTten.Location = New System.Drawing.Point(11, 110)
        Me.lblCodIdTten.Name = "lblCodIdTten"
        Me.lblCodIdTten.Size = New System.Drawing.Size(178, 15)
        Me.lblCodIdTten.TabIndex = 15
        Me.lblCodIdTten.Text = "Código Ref. da Tensão Nominal:"
        Me.lblCodIdTten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(193, 77)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(432, 23)
        Me.txtDist.TabIndex = 5
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(57, 81)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 13
        Me.lblDist.Text = "Código da Distr. ANEEL:"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNomSub
        '
        Me.lblNomSub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblNomSub.AutoSize = True
        Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomSub.Location = New System.Drawing.Point(305, 53)
        Me.lblNomSub.Name = "lblNomSub"
        Me.lblNomSub.Size = New System.Drawing.Size(122, 15)
        Me.lblNomSub.TabIndex = 12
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
        Me.lblCodIdSub.Location = New System.Drawing.Point(62, 53)
        Me.lblCodIdSub.Name = "lblCodIdSub"
        Me.lblCodIdSub.Size = New System.Drawing.Size(128, 15)
        Me.lblCodIdSub.TabIndex = 11
        Me.lblCodIdSub.Text = "Código da Subestação:"
        Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCod_id
        '
        Me.lblCod_id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCod_id.AutoSize = True
        Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCod_id.Location = New System.Drawing.Point(26, 25)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(164, 15)
        Me.lblCod_id.TabIndex = 10
        Me.lblCod_id.Text = "Código ident. do Barramento:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomSub
        '
        Me.txtNomSub.AccessibleDescription = "Nome da Subestação"
        Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomSub.Enabled = False
        Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomSub.Location = New System.Drawing.Point(431, 49)
        Me.txtNomSub.Name = "txtNomSub"
        Me.txtNomSub.Size = New System.Drawing.Size(195, 23)
        Me.txtNomSub.TabIndex = 3
        '
        'btLocalizaSubestacao
        '
        Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSubestacao.Location = New System.Drawing.Point(249, 49)
        Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
        Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubestacao.TabIndex = 3
        Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdSub
        '
        Me.txtCodIdSub.AccessibleDescription = "Código da Subestação"
        Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSub.Location = New System.Drawing.Point(194, 49)
        Me.txtCodIdSub.MaxLength = 20
        Me.txtCodIdSub.Name = "txtCodIdSub"
        Me.txtCodIdSub.Size = New System.Drawing.Size(52, 23)
        Me.txtCodIdSub.TabIndex = 2
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código ident. do Barramento"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(194, 21)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(223, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(589, 31)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 5
        Me.txtId.TabStop = False
        '
        'frmCadastroBarramento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 465)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroBarramento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Barramento"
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
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents txtCod_id As System.Windows.Forms.TextBox
    Friend WithEvents txtCodIdSub As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSubestacao As System.Windows.Forms.Button
    Friend WithEvents txtNomSub As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdSub As System.Windows.Forms.Label
    Friend WithEvents lblCod_id As System.Windows.Forms.Label
    Friend WithEvents lblNomSub As System.Windows.Forms.Label
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents txtDist As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaTensaoNominal As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTten As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdTten As System.Windows.Forms.Label
    Friend WithEvents lblTen As System.Windows.Forms.Label
    Friend WithEvents txtTen As System.Windows.Forms.TextBox
    Friend WithEvents lblDescrTten As System.Windows.Forms.Label
    Friend WithEvents txtDescrTten As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaPosse As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTpos As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdTpos As System.Windows.Forms.Label
    Friend WithEvents lblDescrTpos As System.Windows.Forms.Label
    Friend WithEvents txtDescrTpos As System.Windows.Forms.TextBox
    Friend WithEvents lblPac As System.Windows.Forms.Label
    Friend WithEvents txtPac As System.Windows.Forms.TextBox
    Friend WithEvents lblOdi As System.Windows.Forms.Label
    Friend WithEvents txtOdi As System.Windows.Forms.TextBox
    Friend WithEvents lblTi As System.Windows.Forms.Label
    Friend WithEvents txtTi As System.Windows.Forms.TextBox
    Friend WithEvents LblCm As System.Windows.Forms.Label
    Friend WithEvents txtCm As System.Windows.Forms.TextBox
    Friend WithEvents lblTuc As System.Windows.Forms.Label
    Friend WithEvents txtTuc As System.Windows.Forms.TextBox
    Friend WithEvents lblA1 As System.Windows.Forms.Label
    Friend WithEvents txtA1 As System.Windows.Forms.TextBox
    Friend WithEvents lblA3 As System.Windows.Forms.Label
    Friend WithEvents txtA3 As System.Windows.Forms.TextBox
    Friend WithEvents lblA2 As System.Windows.Forms.Label
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    Friend WithEvents lblA4 As System.Windows.Forms.Label
    Friend WithEvents txtA4 As System.Windows.Forms.TextBox
    Friend WithEvents lblA6 As System.Windows.Forms.Label
    Friend WithEvents txtA6 As System.Windows.Forms.TextBox
    Friend WithEvents lblA5 As System.Windows.Forms.Label
    Friend WithEvents txtA5 As System.Windows.Forms.TextBox
    Friend WithEvents lblIduc As System.Windows.Forms.Label
    Friend WithEvents txtIduc As System.Windows.Forms.TextBox
    Friend WithEvents lblDescrTsitcont As System.Windows.Forms.Label
    Friend WithEvents txtDescrTsitcont As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSituacaoContabil As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTsitcont As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdTsitcont As System.Windows.Forms.Label
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents btLimparSituacaoContabil As System.Windows.Forms.Button
    Friend WithEvents btLimparPosse As System.Windows.Forms.Button
    Friend WithEvents btLimparTensaoNominal As System.Windows.Forms.Button
    Friend WithEvents btLimparSubestacao As System.Windows.Forms.Button
    Friend WithEvents txtIdSub As TextBox
    Friend WithEvents txtIdTten As TextBox
    Friend WithEvents txtIdTpos As TextBox
    Friend WithEvents txtIdTsitcont As TextBox
End Class
