<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroPerdaTecnica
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroPerdaTecnica))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtIdTcatpt = New System.Windows.Forms.TextBox()
        Me.btLimparCategoria = New System.Windows.Forms.Button()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblEne_12 = New System.Windows.Forms.Label()
        Me.txtEne_12 = New System.Windows.Forms.TextBox()
        Me.lblEne_11 = New System.Windows.Forms.Label()
        Me.txtEne_11 = New System.Windows.Forms.TextBox()
        Me.lblEne_10 = New System.Windows.Forms.Label()
        Me.txtEne_10 = New System.Windows.Forms.TextBox()
        Me.lblEne_09 = New System.Windows.Forms.Label()
        Me.txtEne_09 = New System.Windows.Forms.TextBox()
        Me.lblEne_06 = New System.Windows.Forms.Label()
        Me.txtEne_06 = New System.Windows.Forms.TextBox()
        Me.lblEne_03 = New System.Windows.Forms.Label()
        Me.txtEne_03 = New System.Windows.Forms.TextBox()
        Me.lblEne_08 = New System.Windows.Forms.Label()
        Me.txtEne_08 = New System.Windows.Forms.TextBox()
        Me.lblEne_05 = New System.Windows.Forms.Label()
        Me.txtEne_05 = New System.Windows.Forms.TextBox()
        Me.lblEne_02 = New System.Windows.Forms.Label()
        Me.txtEne_02 = New System.Windows.Forms.TextBox()
        Me.lblEne_07 = New System.Windows.Forms.Label()
        Me.txtEne_07 = New System.Windows.Forms.TextBox()
        Me.lblEne_04 = New System.Windows.Forms.Label()
        Me.txtEne_04 = New System.Windows.Forms.TextBox()
        Me.lblEne_01 = New System.Windows.Forms.Label()
        Me.txtEne_01 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDescrTcatpt = New System.Windows.Forms.Label()
        Me.lblCodIdTcatpt = New System.Windows.Forms.Label()
        Me.txtDescrTcatpt = New System.Windows.Forms.TextBox()
        Me.btLocalizaCategoria = New System.Windows.Forms.Button()
        Me.txtCodIdTcatpt = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(914, 54)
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
        Me.GroupBox1.Controls.Add(Me.txtIdTcatpt)
        Me.GroupBox1.Controls.Add(Me.btLimparCategoria)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.lblEne_12)
        Me.GroupBox1.Controls.Add(Me.txtEne_12)
        Me.GroupBox1.Controls.Add(Me.lblEne_11)
        Me.GroupBox1.Controls.Add(Me.txtEne_11)
        Me.GroupBox1.Controls.Add(Me.lblEne_10)
        Me.GroupBox1.Controls.Add(Me.txtEne_10)
        Me.GroupBox1.Controls.Add(Me.lblEne_09)
        Me.GroupBox1.Controls.Add(Me.txtEne_09)
        Me.GroupBox1.Controls.Add(Me.lblEne_06)
        Me.GroupBox1.Controls.Add(Me.txtEne_06)
        Me.GroupBox1.Controls.Add(Me.lblEne_03)
        Me.GroupBox1.Controls.Add(Me.txtEne_03)
        Me.GroupBox1.Controls.Add(Me.lblEne_08)
        Me.GroupBox1.Controls.Add(Me.txtEne_08)
        Me.GroupBox1.Controls.Add(Me.lblEne_05)
        Me.GroupBox1.Controls.Add(Me.txtEne_05)
        Me.GroupBox1.Controls.Add(Me.lblEne_02)
        Me.GroupBox1.Controls.Add(Me.txtEne_02)
        Me.GroupBox1.Controls.Add(Me.lblEne_07)
        Me.GroupBox1.Controls.Add(Me.txtEne_07)
        Me.GroupBox1.Controls.Add(Me.lblEne_04)
        Me.GroupBox1.Controls.Add(Me.txtEne_04)
        Me.GroupBox1.Controls.Add(Me.lblEne_01)
        Me.GroupBox1.Controls.Add(Me.txtEne_01)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.lblDescrTcatpt)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTcatpt)
        Me.GroupBox1.Controls.Add(Me.txtDescrTcatpt)
        Me.GroupBox1.Controls.Add(Me.btLocalizaCategoria)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTcatpt)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(890, 214)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados Perda Técnica"
        '
        'txtIdTcatpt
        '
        Me.txtIdTcatpt.Enabled = False
        Me.txtIdTcatpt.Location = New System.Drawing.Point(908, 50)
        Me.txtIdTcatpt.Name = "txtIdTcatpt"
        Me.txtIdTcatpt.ReadOnly = True
        Me.txtIdTcatpt.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTcatpt.TabIndex = 129
        Me.txtIdTcatpt.TabStop = False
        Me.txtIdTcatpt.Visible = False
        '
        'btLimparCategoria
        '
        Me.btLimparCategoria.Image = CType(resources.GetObject("btLimparCategoria.Image"), System.Drawing.Image)
        Me.btLimparCategoria.Location = New System.Drawing.Point(258, 50)
        Me.btLimparCategoria.Name = "btLimparCategoria"
        Me.btLimparCategoria.Size = New System.Drawing.Size(23, 23)
        Me.btLimparCategoria.TabIndex = 5
        Me.btLimparCategoria.UseVisualStyleBackColor = True
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(142, 177)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(734, 22)
        Me.txtDescr.TabIndex = 18
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(47, 181)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 127
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(20, 171)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(855, 1)
        Me.Panel2.TabIndex = 125
        '
        'lblEne_12
        '
        Me.lblEne_12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_12.AutoSize = True
        Me.lblEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_12.Location = New System.Drawing.Point(677, 146)
        Me.lblEne_12.Name = "lblEne_12"
        Me.lblEne_12.Size = New System.Drawing.Size(103, 15)
        Me.lblEne_12.TabIndex = 124
        Me.lblEne_12.Text = "MWh 12º Período:"
        Me.lblEne_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_12
        '
        Me.txtEne_12.AccessibleDescription = "MWh 12º Período"
        Me.txtEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_12.Location = New System.Drawing.Point(786, 142)
        Me.txtEne_12.MaxLength = 14
        Me.txtEne_12.Name = "txtEne_12"
        Me.txtEne_12.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_12.TabIndex = 17
        Me.txtEne_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_11
        '
        Me.lblEne_11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_11.AutoSize = True
        Me.lblEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_11.Location = New System.Drawing.Point(469, 146)
        Me.lblEne_11.Name = "lblEne_11"
        Me.lblEne_11.Size = New System.Drawing.Size(103, 15)
        Me.lblEne_11.TabIndex = 123
        Me.lblEne_11.Text = "MWh 11º Período:"
        Me.lblEne_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_11
        '
        Me.txtEne_11.AccessibleDescription = "MWh 11º Período"
        Me.txtEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_11.Location = New System.Drawing.Point(578, 142)
        Me.txtEne_11.MaxLength = 14
        Me.txtEne_11.Name = "txtEne_11"
        Me.txtEne_11.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_11.TabIndex = 16
        Me.txtEne_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_10
        '
        Me.lblEne_10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_10.AutoSize = True
        Me.lblEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_10.Location = New System.Drawing.Point(249, 146)
        Me.lblEne_10.Name = "lblEne_10"
        Me.lblEne_10.Size = New System.Drawing.Size(103, 15)
        Me.lblEne_10.TabIndex = 122
        Me.lblEne_10.Text = "MWh 10º Período:"
        Me.lblEne_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_10
        '
        Me.txtEne_10.AccessibleDescription = "MWh 10º Período"
        Me.txtEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_10.Location = New System.Drawing.Point(358, 142)
        Me.txtEne_10.MaxLength = 14
        Me.txtEne_10.Name = "txtEne_10"
        Me.txtEne_10.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_10.TabIndex = 15
        Me.txtEne_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_09
        '
        Me.lblEne_09.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_09.AutoSize = True
        Me.lblEne_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_09.Location = New System.Drawing.Point(39, 146)
        Me.lblEne_09.Name = "lblEne_09"
        Me.lblEne_09.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_09.TabIndex = 121
        Me.lblEne_09.Text = "MWh 9º Período:"
        Me.lblEne_09.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_09
        '
        Me.txtEne_09.AccessibleDescription = "MWh 9º Período"
        Me.txtEne_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_09.Location = New System.Drawing.Point(142, 142)
        Me.txtEne_09.MaxLength = 14
        Me.txtEne_09.Name = "txtEne_09"
        Me.txtEne_09.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_09.TabIndex = 14
        Me.txtEne_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_06
        '
        Me.lblEne_06.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_06.AutoSize = True
        Me.lblEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_06.Location = New System.Drawing.Point(255, 118)
        Me.lblEne_06.Name = "lblEne_06"
        Me.lblEne_06.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_06.TabIndex = 120
        Me.lblEne_06.Text = "MWh 6º Período:"
        Me.lblEne_06.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_06
        '
        Me.txtEne_06.AccessibleDescription = "MWh 6º Período"
        Me.txtEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_06.Location = New System.Drawing.Point(358, 114)
        Me.txtEne_06.MaxLength = 14
        Me.txtEne_06.Name = "txtEne_06"
        Me.txtEne_06.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_06.TabIndex = 11
        Me.txtEne_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_03
        '
        Me.lblEne_03.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_03.AutoSize = True
        Me.lblEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_03.Location = New System.Drawing.Point(475, 89)
        Me.lblEne_03.Name = "lblEne_03"
        Me.lblEne_03.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_03.TabIndex = 119
        Me.lblEne_03.Text = "MWh 3º Período:"
        Me.lblEne_03.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_03
        '
        Me.txtEne_03.AccessibleDescription = "MWh 3º Período"
        Me.txtEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_03.Location = New System.Drawing.Point(578, 85)
        Me.txtEne_03.MaxLength = 14
        Me.txtEne_03.Name = "txtEne_03"
        Me.txtEne_03.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_03.TabIndex = 8
        Me.txtEne_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_08
        '
        Me.lblEne_08.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_08.AutoSize = True
        Me.lblEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_08.Location = New System.Drawing.Point(683, 118)
        Me.lblEne_08.Name = "lblEne_08"
        Me.lblEne_08.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_08.TabIndex = 118
        Me.lblEne_08.Text = "MWh 8º Período:"
        Me.lblEne_08.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_08
        '
        Me.txtEne_08.AccessibleDescription = "MWh 8º Período"
        Me.txtEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_08.Location = New System.Drawing.Point(786, 114)
        Me.txtEne_08.MaxLength = 14
        Me.txtEne_08.Name = "txtEne_08"
        Me.txtEne_08.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_08.TabIndex = 13
        Me.txtEne_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_05
        '
        Me.lblEne_05.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_05.AutoSize = True
        Me.lblEne_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_05.Location = New System.Drawing.Point(39, 118)
        Me.lblEne_05.Name = "lblEne_05"
        Me.lblEne_05.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_05.TabIndex = 117
        Me.lblEne_05.Text = "MWh 5º Período:"
        Me.lblEne_05.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_05
        '
        Me.txtEne_05.AccessibleDescription = "MWh 5º Período"
        Me.txtEne_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_05.Location = New System.Drawing.Point(142, 114)
        Me.txtEne_05.MaxLength = 14
        Me.txtEne_05.Name = "txtEne_05"
        Me.txtEne_05.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_05.TabIndex = 10
        Me.txtEne_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_02
        '
        Me.lblEne_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_02.AutoSize = True
        Me.lblEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_02.Location = New System.Drawing.Point(255, 89)
        Me.lblEne_02.Name = "lblEne_02"
        Me.lblEne_02.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_02.TabIndex = 116
        Me.lblEne_02.Text = "MWh 2º Período:"
        Me.lblEne_02.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_02
        '
        Me.txtEne_02.AccessibleDescription = "MWh 2º Período"
        Me.txtEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_02.Location = New System.Drawing.Point(358, 85)
        Me.txtEne_02.MaxLength = 14
        Me.txtEne_02.Name = "txtEne_02"
        Me.txtEne_02.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_02.TabIndex = 7
        Me.txtEne_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_07
        '
        Me.lblEne_07.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_07.AutoSize = True
        Me.lblEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_07.Location = New System.Drawing.Point(475, 118)
        Me.lblEne_07.Name = "lblEne_07"
        Me.lblEne_07.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_07.TabIndex = 115
        Me.lblEne_07.Text = "MWh 7º Período:"
        Me.lblEne_07.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_07
        '
        Me.txtEne_07.AccessibleDescription = "MWh 7º Período"
        Me.txtEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_07.Location = New System.Drawing.Point(578, 114)
        Me.txtEne_07.MaxLength = 14
        Me.txtEne_07.Name = "txtEne_07"
        Me.txtEne_07.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_07.TabIndex = 12
        Me.txtEne_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_04
        '
        Me.lblEne_04.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_04.AutoSize = True
        Me.lblEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_04.Location = New System.Drawing.Point(683, 89)
        Me.lblEne_04.Name = "lblEne_04"
        Me.lblEne_04.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_04.TabIndex = 114
        Me.lblEne_04.Text = "MWh 4º Período:"
        Me.lblEne_04.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_04
        '
        Me.txtEne_04.AccessibleDescription = "MWh 4º Período"
        Me.txtEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_04.Location = New System.Drawing.Point(786, 85)
        Me.txtEne_04.MaxLength = 14
        Me.txtEne_04.Name = "txtEne_04"
        Me.txtEne_04.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_04.TabIndex = 9
        Me.txtEne_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_01
        '
        Me.lblEne_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_01.AutoSize = True
        Me.lblEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_01.Location = New System.Drawing.Point(39, 89)
        Me.lblEne_01.Name = "lblEne_01"
        Me.lblEne_01.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_01.TabIndex = 113
        Me.lblEne_01.Text = "MWh 1º Período:"
        Me.lblEne_01.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_01
        '
        Me.txtEne_01.AccessibleDescription = "MWh 1º Período"
        Me.txtEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_01.Location = New System.Drawing.Point(142, 85)
        Me.txtEne_01.MaxLength = 14
        Me.txtEne_01.Name = "txtEne_01"
        Me.txtEne_01.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_01.TabIndex = 6
        Me.txtEne_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(20, 79)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(855, 1)
        Me.Panel1.TabIndex = 100
        '
        'lblDescrTcatpt
        '
        Me.lblDescrTcatpt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTcatpt.AutoSize = True
        Me.lblDescrTcatpt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTcatpt.Location = New System.Drawing.Point(287, 54)
        Me.lblDescrTcatpt.Name = "lblDescrTcatpt"
        Me.lblDescrTcatpt.Size = New System.Drawing.Size(131, 15)
        Me.lblDescrTcatpt.TabIndex = 34
        Me.lblDescrTcatpt.Text = "Descrição da Categoria:"
        Me.lblDescrTcatpt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTcatpt
        '
        Me.lblCodIdTcatpt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTcatpt.AutoSize = True
        Me.lblCodIdTcatpt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTcatpt.Location = New System.Drawing.Point(17, 54)
        Me.lblCodIdTcatpt.Name = "lblCodIdTcatpt"
        Me.lblCodIdTcatpt.Size = New System.Drawing.Size(119, 15)
        Me.lblCodIdTcatpt.TabIndex = 33
        Me.lblCodIdTcatpt.Text = "Código da Categoria:"
        Me.lblCodIdTcatpt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTcatpt
        '
        Me.txtDescrTcatpt.AccessibleDescription = "Descrição da Categoria"
        Me.txtDescrTcatpt.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTcatpt.Enabled = False
        Me.txtDescrTcatpt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTcatpt.Location = New System.Drawing.Point(424, 50)
        Me.txtDescrTcatpt.MaxLength = 255
        Me.txtDescrTcatpt.Name = "txtDescrTcatpt"
        Me.txtDescrTcatpt.Size = New System.Drawing.Size(452, 23)
        Me.txtDescrTcatpt.TabIndex = 32
        '
        'btLocalizaCategoria
        '
        Me.btLocalizaCategoria.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaCategoria.Image = My.Resources.Resources.search1
        Me.btLocalizaCategoria.Location = New System.Drawing.Point(234, 50)
        Me.btLocalizaCategoria.Name = "btLocalizaCategoria"
        Me.btLocalizaCategoria.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaCategoria.TabIndex = 4
        Me.btLocalizaCategoria.UseVisualStyleBackColor = True
        '
        'txtCodIdTcatpt
        '
        Me.txtCodIdTcatpt.AccessibleDescription = "Código da Categoria"
        Me.txtCodIdTcatpt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTcatpt.Location = New System.Drawing.Point(142, 50)
        Me.txtCodIdTcatpt.MaxLength = 6
        Me.txtCodIdTcatpt.Name = "txtCodIdTcatpt"
        Me.txtCodIdTcatpt.Size = New System.Drawing.Size(90, 23)
        Me.txtCodIdTcatpt.TabIndex = 3
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(423, 21)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(453, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(285, 25)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 30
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
        Me.lblCod_id.Location = New System.Drawing.Point(17, 25)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
        Me.lblCod_id.TabIndex = 29
        Me.lblCod_id.Text = "Código identificador:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código identificador"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(142, 21)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(90, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Enabled = False
        Me.txtId.Location = New System.Drawing.Point(838, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 8
        Me.txtId.TabStop = False
        '
        'frmCadastroPerdaTecnica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 283)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroPerdaTecnica"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Perda Técnica"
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
    Friend WithEvents lblDescrTcatpt As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTcatpt As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcatpt As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaCategoria As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcatpt As System.Windows.Forms.TextBox
    Friend WithEvents txtDist As System.Windows.Forms.TextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents lblCod_id As System.Windows.Forms.Label
    Friend WithEvents txtCod_id As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblEne_12 As System.Windows.Forms.Label
    Friend WithEvents txtEne_12 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_11 As System.Windows.Forms.Label
    Friend WithEvents txtEne_11 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_10 As System.Windows.Forms.Label
    Friend WithEvents txtEne_10 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_09 As System.Windows.Forms.Label
    Friend WithEvents txtEne_09 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_06 As System.Windows.Forms.Label
    Friend WithEvents txtEne_06 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_03 As System.Windows.Forms.Label
    Friend WithEvents txtEne_03 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_08 As System.Windows.Forms.Label
    Friend WithEvents txtEne_08 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_05 As System.Windows.Forms.Label
    Friend WithEvents txtEne_05 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_02 As System.Windows.Forms.Label
    Friend WithEvents txtEne_02 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_07 As System.Windows.Forms.Label
    Friend WithEvents txtEne_07 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_04 As System.Windows.Forms.Label
    Friend WithEvents txtEne_04 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_01 As System.Windows.Forms.Label
    Friend WithEvents txtEne_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents btLimparCategoria As System.Windows.Forms.Button
    Friend WithEvents txtIdTcatpt As System.Windows.Forms.TextBox
End Class
