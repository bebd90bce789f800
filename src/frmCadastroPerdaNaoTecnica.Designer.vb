<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroPerdaNaoTecnica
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroPerdaNaoTecnica))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtIdTsubgrp = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btLimparSubgrupo = New System.Windows.Forms.Button()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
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
        Me.lblDescrTsubgrp = New System.Windows.Forms.Label()
        Me.lblCodIdTsubgrp = New System.Windows.Forms.Label()
        Me.txtDescrTsubgrp = New System.Windows.Forms.TextBox()
        Me.btLocalizaSubgrupo = New System.Windows.Forms.Button()
        Me.txtCodIdTsubgrp = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(895, 54)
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
        Me.GroupBox1.Controls.Add(Me.txtIdTsubgrp)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.btLimparSubgrupo)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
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
        Me.GroupBox1.Controls.Add(Me.lblDescrTsubgrp)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTsubgrp)
        Me.GroupBox1.Controls.Add(Me.txtDescrTsubgrp)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSubgrupo)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTsubgrp)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(871, 215)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados Perda Não Técnica"
        '
        'txtIdTsubgrp
        '
        Me.txtIdTsubgrp.Enabled = False
        Me.txtIdTsubgrp.Location = New System.Drawing.Point(879, 51)
        Me.txtIdTsubgrp.Name = "txtIdTsubgrp"
        Me.txtIdTsubgrp.ReadOnly = True
        Me.txtIdTsubgrp.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsubgrp.TabIndex = 104
        Me.txtIdTsubgrp.TabStop = False
        Me.txtIdTsubgrp.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(22, 79)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(835, 1)
        Me.Panel1.TabIndex = 103
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(22, 171)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(837, 1)
        Me.Panel2.TabIndex = 102
        '
        'btLimparSubgrupo
        '
        Me.btLimparSubgrupo.Image = CType(resources.GetObject("btLimparSubgrupo.Image"), System.Drawing.Image)
        Me.btLimparSubgrupo.Location = New System.Drawing.Point(260, 50)
        Me.btLimparSubgrupo.Name = "btLimparSubgrupo"
        Me.btLimparSubgrupo.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubgrupo.TabIndex = 5
        Me.btLimparSubgrupo.UseVisualStyleBackColor = True
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(142, 178)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(715, 22)
        Me.txtDescr.TabIndex = 18
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(51, 181)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 98
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'lblEne_12
        '
        Me.lblEne_12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEne_12.AutoSize = True
        Me.lblEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_12.Location = New System.Drawing.Point(658, 146)
        Me.lblEne_12.Name = "lblEne_12"
        Me.lblEne_12.Size = New System.Drawing.Size(103, 15)
        Me.lblEne_12.TabIndex = 49
        Me.lblEne_12.Text = "MWh 12º Período:"
        Me.lblEne_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_12
        '
        Me.txtEne_12.AccessibleDescription = "MWh 12º Período"
        Me.txtEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_12.Location = New System.Drawing.Point(767, 142)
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
        Me.lblEne_11.Location = New System.Drawing.Point(451, 146)
        Me.lblEne_11.Name = "lblEne_11"
        Me.lblEne_11.Size = New System.Drawing.Size(103, 15)
        Me.lblEne_11.TabIndex = 47
        Me.lblEne_11.Text = "MWh 11º Período:"
        Me.lblEne_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_11
        '
        Me.txtEne_11.AccessibleDescription = "MWh 11º Período"
        Me.txtEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_11.Location = New System.Drawing.Point(558, 142)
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
        Me.lblEne_10.Location = New System.Drawing.Point(239, 146)
        Me.lblEne_10.Name = "lblEne_10"
        Me.lblEne_10.Size = New System.Drawing.Size(103, 15)
        Me.lblEne_10.TabIndex = 45
        Me.lblEne_10.Text = "MWh 10º Período:"
        Me.lblEne_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_10
        '
        Me.txtEne_10.AccessibleDescription = "MWh 10º Período"
        Me.txtEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_10.Location = New System.Drawing.Point(348, 142)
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
        Me.lblEne_09.Location = New System.Drawing.Point(43, 146)
        Me.lblEne_09.Name = "lblEne_09"
        Me.lblEne_09.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_09.TabIndex = 43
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
        Me.lblEne_06.Location = New System.Drawing.Point(245, 118)
        Me.lblEne_06.Name = "lblEne_06"
        Me.lblEne_06.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_06.TabIndex = 41
        Me.lblEne_06.Text = "MWh 6º Período:"
        Me.lblEne_06.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_06
        '
        Me.txtEne_06.AccessibleDescription = "MWh 6º Período"
        Me.txtEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_06.Location = New System.Drawing.Point(348, 114)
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
        Me.lblEne_03.Location = New System.Drawing.Point(457, 90)
        Me.lblEne_03.Name = "lblEne_03"
        Me.lblEne_03.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_03.TabIndex = 39
        Me.lblEne_03.Text = "MWh 3º Período:"
        Me.lblEne_03.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_03
        '
        Me.txtEne_03.AccessibleDescription = "MWh 3º Período"
        Me.txtEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_03.Location = New System.Drawing.Point(558, 86)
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
        Me.lblEne_08.Location = New System.Drawing.Point(664, 118)
        Me.lblEne_08.Name = "lblEne_08"
        Me.lblEne_08.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_08.TabIndex = 37
        Me.lblEne_08.Text = "MWh 8º Período:"
        Me.lblEne_08.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_08
        '
        Me.txtEne_08.AccessibleDescription = "MWh 8º Período"
        Me.txtEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_08.Location = New System.Drawing.Point(767, 114)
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
        Me.lblEne_05.Location = New System.Drawing.Point(43, 118)
        Me.lblEne_05.Name = "lblEne_05"
        Me.lblEne_05.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_05.TabIndex = 35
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
        Me.lblEne_02.Location = New System.Drawing.Point(245, 90)
        Me.lblEne_02.Name = "lblEne_02"
        Me.lblEne_02.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_02.TabIndex = 33
        Me.lblEne_02.Text = "MWh 2º Período:"
        Me.lblEne_02.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_02
        '
        Me.txtEne_02.AccessibleDescription = "MWh 2º Período"
        Me.txtEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_02.Location = New System.Drawing.Point(348, 86)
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
        Me.lblEne_07.Location = New System.Drawing.Point(457, 118)
        Me.lblEne_07.Name = "lblEne_07"
        Me.lblEne_07.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_07.TabIndex = 31
        Me.lblEne_07.Text = "MWh 7º Período:"
        Me.lblEne_07.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_07
        '
        Me.txtEne_07.AccessibleDescription = "MWh 7º Período"
        Me.txtEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_07.Location = New System.Drawing.Point(558, 114)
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
        Me.lblEne_04.Location = New System.Drawing.Point(664, 90)
        Me.lblEne_04.Name = "lblEne_04"
        Me.lblEne_04.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_04.TabIndex = 29
        Me.lblEne_04.Text = "MWh 4º Período:"
        Me.lblEne_04.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_04
        '
        Me.txtEne_04.AccessibleDescription = "MWh 4º Período"
        Me.txtEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_04.Location = New System.Drawing.Point(767, 86)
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
        Me.lblEne_01.Location = New System.Drawing.Point(43, 90)
        Me.lblEne_01.Name = "lblEne_01"
        Me.lblEne_01.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_01.TabIndex = 27
        Me.lblEne_01.Text = "MWh 1º Período:"
        Me.lblEne_01.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEne_01
        '
        Me.txtEne_01.AccessibleDescription = "MWh 1º Período"
        Me.txtEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_01.Location = New System.Drawing.Point(142, 86)
        Me.txtEne_01.MaxLength = 14
        Me.txtEne_01.Name = "txtEne_01"
        Me.txtEne_01.Size = New System.Drawing.Size(90, 23)
        Me.txtEne_01.TabIndex = 6
        Me.txtEne_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDescrTsubgrp
        '
        Me.lblDescrTsubgrp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsubgrp.AutoSize = True
        Me.lblDescrTsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsubgrp.Location = New System.Drawing.Point(291, 54)
        Me.lblDescrTsubgrp.Name = "lblDescrTsubgrp"
        Me.lblDescrTsubgrp.Size = New System.Drawing.Size(133, 15)
        Me.lblDescrTsubgrp.TabIndex = 25
        Me.lblDescrTsubgrp.Text = "Descrição do Subgrupo:"
        Me.lblDescrTsubgrp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTsubgrp
        '
        Me.lblCodIdTsubgrp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsubgrp.AutoSize = True
        Me.lblCodIdTsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsubgrp.Location = New System.Drawing.Point(19, 54)
        Me.lblCodIdTsubgrp.Name = "lblCodIdTsubgrp"
        Me.lblCodIdTsubgrp.Size = New System.Drawing.Size(121, 15)
        Me.lblCodIdTsubgrp.TabIndex = 24
        Me.lblCodIdTsubgrp.Text = "Código do Subgrupo:"
        Me.lblCodIdTsubgrp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsubgrp
        '
        Me.txtDescrTsubgrp.AccessibleDescription = "Descrição do Subgrupo"
        Me.txtDescrTsubgrp.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsubgrp.Enabled = False
        Me.txtDescrTsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsubgrp.Location = New System.Drawing.Point(430, 50)
        Me.txtDescrTsubgrp.Name = "txtDescrTsubgrp"
        Me.txtDescrTsubgrp.Size = New System.Drawing.Size(427, 23)
        Me.txtDescrTsubgrp.TabIndex = 22
        '
        'btLocalizaSubgrupo
        '
        Me.btLocalizaSubgrupo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubgrupo.Image = My.Resources.Resources.search1
        Me.btLocalizaSubgrupo.Location = New System.Drawing.Point(236, 50)
        Me.btLocalizaSubgrupo.Name = "btLocalizaSubgrupo"
        Me.btLocalizaSubgrupo.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubgrupo.TabIndex = 4
        Me.btLocalizaSubgrupo.UseVisualStyleBackColor = True
        '
        'txtCodIdTsubgrp
        '
        Me.txtCodIdTsubgrp.AccessibleDescription = "Código do Subgrupo"
        Me.txtCodIdTsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsubgrp.Location = New System.Drawing.Point(142, 50)
        Me.txtCodIdTsubgrp.Name = "txtCodIdTsubgrp"
        Me.txtCodIdTsubgrp.Size = New System.Drawing.Size(90, 23)
        Me.txtCodIdTsubgrp.TabIndex = 3
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(430, 21)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(427, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(291, 25)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 19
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
        Me.lblCod_id.Location = New System.Drawing.Point(21, 25)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
        Me.lblCod_id.TabIndex = 17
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
        Me.txtId.Location = New System.Drawing.Point(819, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 7
        Me.txtId.TabStop = False
        '
        'frmCadastroPerdaNaoTecnica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(895, 284)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroPerdaNaoTecnica"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Perda Não Técnica"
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
    Friend WithEvents txtDist As System.Windows.Forms.TextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents lblCod_id As System.Windows.Forms.Label
    Friend WithEvents txtCod_id As System.Windows.Forms.TextBox
    Friend WithEvents lblDescrTsubgrp As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTsubgrp As System.Windows.Forms.Label
    Friend WithEvents txtDescrTsubgrp As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSubgrupo As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTsubgrp As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_01 As System.Windows.Forms.Label
    Friend WithEvents txtEne_01 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_04 As System.Windows.Forms.Label
    Friend WithEvents txtEne_04 As System.Windows.Forms.TextBox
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
    Friend WithEvents lblEne_12 As System.Windows.Forms.Label
    Friend WithEvents txtEne_12 As System.Windows.Forms.TextBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents btLimparSubgrupo As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtIdTsubgrp As System.Windows.Forms.TextBox
End Class
