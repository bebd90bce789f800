<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroBay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroBay))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtIdSub = New System.Windows.Forms.TextBox()
        Me.txtIdTpos = New System.Windows.Forms.TextBox()
        Me.txtIdTsubgrp = New System.Windows.Forms.TextBox()
        Me.btLimparSubestacao = New System.Windows.Forms.Button()
        Me.btLimparPosse = New System.Windows.Forms.Button()
        Me.btLimparSubgrupo = New System.Windows.Forms.Button()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.lblNomSub = New System.Windows.Forms.Label()
        Me.lblCodIdSub = New System.Windows.Forms.Label()
        Me.txtNomSub = New System.Windows.Forms.TextBox()
        Me.btLocalizaSubestacao = New System.Windows.Forms.Button()
        Me.txtCodIdSub = New System.Windows.Forms.TextBox()
        Me.lblDescrTpos = New System.Windows.Forms.Label()
        Me.txtDescrTpos = New System.Windows.Forms.TextBox()
        Me.btLocalizaPosse = New System.Windows.Forms.Button()
        Me.txtCodIdTpos = New System.Windows.Forms.TextBox()
        Me.lblCodIdTpos = New System.Windows.Forms.Label()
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
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(685, 54)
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
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtIdSub)
        Me.GroupBox2.Controls.Add(Me.txtIdTpos)
        Me.GroupBox2.Controls.Add(Me.txtIdTsubgrp)
        Me.GroupBox2.Controls.Add(Me.btLimparSubestacao)
        Me.GroupBox2.Controls.Add(Me.btLimparPosse)
        Me.GroupBox2.Controls.Add(Me.btLimparSubgrupo)
        Me.GroupBox2.Controls.Add(Me.txtDescr)
        Me.GroupBox2.Controls.Add(Me.lblDescr)
        Me.GroupBox2.Controls.Add(Me.lblNomSub)
        Me.GroupBox2.Controls.Add(Me.lblCodIdSub)
        Me.GroupBox2.Controls.Add(Me.txtNomSub)
        Me.GroupBox2.Controls.Add(Me.btLocalizaSubestacao)
        Me.GroupBox2.Controls.Add(Me.txtCodIdSub)
        Me.GroupBox2.Controls.Add(Me.lblDescrTpos)
        Me.GroupBox2.Controls.Add(Me.txtDescrTpos)
        Me.GroupBox2.Controls.Add(Me.btLocalizaPosse)
        Me.GroupBox2.Controls.Add(Me.txtCodIdTpos)
        Me.GroupBox2.Controls.Add(Me.lblCodIdTpos)
        Me.GroupBox2.Controls.Add(Me.lblDescrTsubgrp)
        Me.GroupBox2.Controls.Add(Me.lblCodIdTsubgrp)
        Me.GroupBox2.Controls.Add(Me.txtDescrTsubgrp)
        Me.GroupBox2.Controls.Add(Me.btLocalizaSubgrupo)
        Me.GroupBox2.Controls.Add(Me.txtCodIdTsubgrp)
        Me.GroupBox2.Controls.Add(Me.txtDist)
        Me.GroupBox2.Controls.Add(Me.lblDist)
        Me.GroupBox2.Controls.Add(Me.lblCod_id)
        Me.GroupBox2.Controls.Add(Me.txtCod_id)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 57)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(665, 203)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dados do Bay"
        '
        'txtIdSub
        '
        Me.txtIdSub.AccessibleDescription = "Código do Subgrupo"
        Me.txtIdSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdSub.Enabled = False
        Me.txtIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdSub.Location = New System.Drawing.Point(680, 137)
        Me.txtIdSub.MaxLength = 3
        Me.txtIdSub.Name = "txtIdSub"
        Me.txtIdSub.Size = New System.Drawing.Size(52, 23)
        Me.txtIdSub.TabIndex = 62
        Me.txtIdSub.Visible = False
        '
        'txtIdTpos
        '
        Me.txtIdTpos.AccessibleDescription = "Código do Subgrupo"
        Me.txtIdTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTpos.Enabled = False
        Me.txtIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTpos.Location = New System.Drawing.Point(680, 108)
        Me.txtIdTpos.MaxLength = 3
        Me.txtIdTpos.Name = "txtIdTpos"
        Me.txtIdTpos.Size = New System.Drawing.Size(52, 23)
        Me.txtIdTpos.TabIndex = 61
        Me.txtIdTpos.Visible = False
        '
        'txtIdTsubgrp
        '
        Me.txtIdTsubgrp.AccessibleDescription = "Código do Subgrupo"
        Me.txtIdTsubgrp.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdTsubgrp.Enabled = False
        Me.txtIdTsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdTsubgrp.Location = New System.Drawing.Point(680, 79)
        Me.txtIdTsubgrp.MaxLength = 3
        Me.txtIdTsubgrp.Name = "txtIdTsubgrp"
        Me.txtIdTsubgrp.Size = New System.Drawing.Size(52, 23)
        Me.txtIdTsubgrp.TabIndex = 60
        Me.txtIdTsubgrp.Visible = False
        '
        'btLimparSubestacao
        '
        Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
        Me.btLimparSubestacao.Location = New System.Drawing.Point(226, 137)
        Me.btLimparSubestacao.Name = "btLimparSubestacao"
        Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubestacao.TabIndex = 13
        Me.btLimparSubestacao.UseVisualStyleBackColor = True
        '
        'btLimparPosse
        '
        Me.btLimparPosse.Image = CType(resources.GetObject("btLimparPosse.Image"), System.Drawing.Image)
        Me.btLimparPosse.Location = New System.Drawing.Point(226, 108)
        Me.btLimparPosse.Name = "btLimparPosse"
        Me.btLimparPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPosse.TabIndex = 9
        Me.btLimparPosse.UseVisualStyleBackColor = True
        '
        'btLimparSubgrupo
        '
        Me.btLimparSubgrupo.Image = CType(resources.GetObject("btLimparSubgrupo.Image"), System.Drawing.Image)
        Me.btLimparSubgrupo.Location = New System.Drawing.Point(226, 79)
        Me.btLimparSubgrupo.Name = "btLimparSubgrupo"
        Me.btLimparSubgrupo.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubgrupo.TabIndex = 5
        Me.btLimparSubgrupo.UseVisualStyleBackColor = True
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(146, 166)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(509, 22)
        Me.txtDescr.TabIndex = 15
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(51, 170)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 59
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'lblNomSub
        '
        Me.lblNomSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomSub.AutoSize = True
        Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomSub.Location = New System.Drawing.Point(269, 141)
        Me.lblNomSub.Name = "lblNomSub"
        Me.lblNomSub.Size = New System.Drawing.Size(122, 15)
        Me.lblNomSub.TabIndex = 36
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
        Me.lblCodIdSub.Location = New System.Drawing.Point(12, 141)
        Me.lblCodIdSub.Name = "lblCodIdSub"
        Me.lblCodIdSub.Size = New System.Drawing.Size(128, 15)
        Me.lblCodIdSub.TabIndex = 35
        Me.lblCodIdSub.Text = "Código da Subestação:"
        Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNomSub
        '
        Me.txtNomSub.AccessibleDescription = "Nome da Subestação"
        Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomSub.Enabled = False
        Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomSub.Location = New System.Drawing.Point(398, 137)
        Me.txtNomSub.Name = "txtNomSub"
        Me.txtNomSub.Size = New System.Drawing.Size(257, 23)
        Me.txtNomSub.TabIndex = 14
        '
        'btLocalizaSubestacao
        '
        Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSubestacao.Location = New System.Drawing.Point(202, 137)
        Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
        Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubestacao.TabIndex = 12
        Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
        '
        'txtCodIdSub
        '
        Me.txtCodIdSub.AccessibleDescription = "Código da Subestação"
        Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSub.Location = New System.Drawing.Point(146, 137)
        Me.txtCodIdSub.MaxLength = 20
        Me.txtCodIdSub.Name = "txtCodIdSub"
        Me.txtCodIdSub.Size = New System.Drawing.Size(52, 23)
        Me.txtCodIdSub.TabIndex = 11
        '
        'lblDescrTpos
        '
        Me.lblDescrTpos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpos.AutoSize = True
        Me.lblDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpos.Location = New System.Drawing.Point(281, 112)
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
        Me.txtDescrTpos.Location = New System.Drawing.Point(397, 108)
        Me.txtDescrTpos.Name = "txtDescrTpos"
        Me.txtDescrTpos.Size = New System.Drawing.Size(258, 23)
        Me.txtDescrTpos.TabIndex = 10
        '
        'btLocalizaPosse
        '
        Me.btLocalizaPosse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPosse.Image = My.Resources.Resources.search1
        Me.btLocalizaPosse.Location = New System.Drawing.Point(202, 108)
        Me.btLocalizaPosse.Name = "btLocalizaPosse"
        Me.btLocalizaPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPosse.TabIndex = 8
        Me.btLocalizaPosse.UseVisualStyleBackColor = True
        '
        'txtCodIdTpos
        '
        Me.txtCodIdTpos.AccessibleDescription = "Código Ref. Posse"
        Me.txtCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpos.Location = New System.Drawing.Point(146, 108)
        Me.txtCodIdTpos.MaxLength = 2
        Me.txtCodIdTpos.Name = "txtCodIdTpos"
        Me.txtCodIdTpos.Size = New System.Drawing.Size(52, 23)
        Me.txtCodIdTpos.TabIndex = 7
        '
        'lblCodIdTpos
        '
        Me.lblCodIdTpos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpos.AutoSize = True
        Me.lblCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpos.Location = New System.Drawing.Point(35, 112)
        Me.lblCodIdTpos.Name = "lblCodIdTpos"
        Me.lblCodIdTpos.Size = New System.Drawing.Size(105, 15)
        Me.lblCodIdTpos.TabIndex = 29
        Me.lblCodIdTpos.Text = "Código Ref. Posse:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDescrTsubgrp
        '
        Me.lblDescrTsubgrp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsubgrp.AutoSize = True
        Me.lblDescrTsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsubgrp.Location = New System.Drawing.Point(258, 83)
        Me.lblDescrTsubgrp.Name = "lblDescrTsubgrp"
        Me.lblDescrTsubgrp.Size = New System.Drawing.Size(133, 15)
        Me.lblDescrTsubgrp.TabIndex = 20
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
        Me.lblCodIdTsubgrp.Location = New System.Drawing.Point(19, 83)
        Me.lblCodIdTsubgrp.Name = "lblCodIdTsubgrp"
        Me.lblCodIdTsubgrp.Size = New System.Drawing.Size(121, 15)
        Me.lblCodIdTsubgrp.TabIndex = 19
        Me.lblCodIdTsubgrp.Text = "Código do Subgrupo:"
        Me.lblCodIdTsubgrp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsubgrp
        '
        Me.txtDescrTsubgrp.AccessibleDescription = "Descrição do Subgrupo"
        Me.txtDescrTsubgrp.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsubgrp.Enabled = False
        Me.txtDescrTsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsubgrp.Location = New System.Drawing.Point(397, 79)
        Me.txtDescrTsubgrp.Name = "txtDescrTsubgrp"
        Me.txtDescrTsubgrp.Size = New System.Drawing.Size(258, 23)
        Me.txtDescrTsubgrp.TabIndex = 6
        '
        'btLocalizaSubgrupo
        '
        Me.btLocalizaSubgrupo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubgrupo.Image = My.Resources.Resources.search1
        Me.btLocalizaSubgrupo.Location = New System.Drawing.Point(202, 79)
        Me.btLocalizaSubgrupo.Name = "btLocalizaSubgrupo"
        Me.btLocalizaSubgrupo.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubgrupo.TabIndex = 4
        Me.btLocalizaSubgrupo.UseVisualStyleBackColor = True
        '
        'txtCodIdTsubgrp
        '
        Me.txtCodIdTsubgrp.AccessibleDescription = "Código do Subgrupo"
        Me.txtCodIdTsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsubgrp.Location = New System.Drawing.Point(146, 79)
        Me.txtCodIdTsubgrp.MaxLength = 3
        Me.txtCodIdTsubgrp.Name = "txtCodIdTsubgrp"
        Me.txtCodIdTsubgrp.Size = New System.Drawing.Size(52, 23)
        Me.txtCodIdTsubgrp.TabIndex = 3
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(146, 50)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(509, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(7, 54)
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
        Me.lblCod_id.Location = New System.Drawing.Point(19, 25)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(121, 15)
        Me.lblCod_id.TabIndex = 12
        Me.lblCod_id.Text = "Código ident. do Bay:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código ident. do Bay"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(146, 21)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(150, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(615, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 6
        Me.txtId.TabStop = False
        '
        'frmCadastroBay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(685, 272)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroBay"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de Bay"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents lblCod_id As System.Windows.Forms.Label
    Friend WithEvents txtCod_id As System.Windows.Forms.TextBox
    Friend WithEvents txtDist As System.Windows.Forms.TextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents lblDescrTsubgrp As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTsubgrp As System.Windows.Forms.Label
    Friend WithEvents txtDescrTsubgrp As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSubgrupo As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTsubgrp As System.Windows.Forms.TextBox
    Friend WithEvents lblDescrTpos As System.Windows.Forms.Label
    Friend WithEvents txtDescrTpos As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaPosse As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTpos As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdTpos As System.Windows.Forms.Label
    Friend WithEvents lblNomSub As System.Windows.Forms.Label
    Friend WithEvents lblCodIdSub As System.Windows.Forms.Label
    Friend WithEvents txtNomSub As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSubestacao As System.Windows.Forms.Button
    Friend WithEvents txtCodIdSub As System.Windows.Forms.TextBox
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents btLimparSubestacao As System.Windows.Forms.Button
    Friend WithEvents btLimparPosse As System.Windows.Forms.Button
    Friend WithEvents btLimparSubgrupo As System.Windows.Forms.Button
    Friend WithEvents txtIdTsubgrp As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTpos As System.Windows.Forms.TextBox
    Friend WithEvents txtIdSub As System.Windows.Forms.TextBox
End Class
