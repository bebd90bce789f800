<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroEnergiaPassante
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Usado para modificar o formulário, não o modifique com o editor de códigos do usuário.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroEnergiaPassante))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btLimparSubgrupoSecundario = New System.Windows.Forms.Button()
        Me.btPesqSubgrupoSecundario = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtId_tsubgrp2 = New System.Windows.Forms.TextBox()
        Me.txtSub_grp2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDs_tsubgrp2 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btLimparSubgrupoPrimario = New System.Windows.Forms.Button()
        Me.btPesqSubgrupoPrimario = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCod_id = New System.Windows.Forms.Label()
        Me.txtCod_id = New System.Windows.Forms.TextBox()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.txtDist = New System.Windows.Forms.TextBox()
        Me.lblId_tsubgrp = New System.Windows.Forms.Label()
        Me.txtId_tsubgrp1 = New System.Windows.Forms.TextBox()
        Me.txtSub_grp1 = New System.Windows.Forms.TextBox()
        Me.lblDs_tsubgrp = New System.Windows.Forms.Label()
        Me.txtDs_tsubgrp1 = New System.Windows.Forms.TextBox()
        Me.lblEne_01 = New System.Windows.Forms.Label()
        Me.txtEne_01 = New System.Windows.Forms.TextBox()
        Me.lblEne_02 = New System.Windows.Forms.Label()
        Me.txtEne_02 = New System.Windows.Forms.TextBox()
        Me.lblEne_03 = New System.Windows.Forms.Label()
        Me.txtEne_03 = New System.Windows.Forms.TextBox()
        Me.lblEne_04 = New System.Windows.Forms.Label()
        Me.txtEne_04 = New System.Windows.Forms.TextBox()
        Me.lblEne_05 = New System.Windows.Forms.Label()
        Me.txtEne_05 = New System.Windows.Forms.TextBox()
        Me.lblEne_06 = New System.Windows.Forms.Label()
        Me.txtEne_06 = New System.Windows.Forms.TextBox()
        Me.lblEne_07 = New System.Windows.Forms.Label()
        Me.txtEne_07 = New System.Windows.Forms.TextBox()
        Me.lblEne_08 = New System.Windows.Forms.Label()
        Me.txtEne_08 = New System.Windows.Forms.TextBox()
        Me.lblEne_09 = New System.Windows.Forms.Label()
        Me.txtEne_09 = New System.Windows.Forms.TextBox()
        Me.lblEne_10 = New System.Windows.Forms.Label()
        Me.txtEne_10 = New System.Windows.Forms.TextBox()
        Me.lblEne_11 = New System.Windows.Forms.Label()
        Me.txtEne_11 = New System.Windows.Forms.TextBox()
        Me.lblEne_12 = New System.Windows.Forms.Label()
        Me.txtEne_12 = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.txtDescr = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(753, 54)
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
        Me.GroupBox1.Controls.Add(Me.btLimparSubgrupoSecundario)
        Me.GroupBox1.Controls.Add(Me.btPesqSubgrupoSecundario)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtId_tsubgrp2)
        Me.GroupBox1.Controls.Add(Me.txtSub_grp2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtDs_tsubgrp2)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.btLimparSubgrupoPrimario)
        Me.GroupBox1.Controls.Add(Me.btPesqSubgrupoPrimario)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblId_tsubgrp)
        Me.GroupBox1.Controls.Add(Me.txtId_tsubgrp1)
        Me.GroupBox1.Controls.Add(Me.txtSub_grp1)
        Me.GroupBox1.Controls.Add(Me.lblDs_tsubgrp)
        Me.GroupBox1.Controls.Add(Me.txtDs_tsubgrp1)
        Me.GroupBox1.Controls.Add(Me.lblEne_01)
        Me.GroupBox1.Controls.Add(Me.txtEne_01)
        Me.GroupBox1.Controls.Add(Me.lblEne_02)
        Me.GroupBox1.Controls.Add(Me.txtEne_02)
        Me.GroupBox1.Controls.Add(Me.lblEne_03)
        Me.GroupBox1.Controls.Add(Me.txtEne_03)
        Me.GroupBox1.Controls.Add(Me.lblEne_04)
        Me.GroupBox1.Controls.Add(Me.txtEne_04)
        Me.GroupBox1.Controls.Add(Me.lblEne_05)
        Me.GroupBox1.Controls.Add(Me.txtEne_05)
        Me.GroupBox1.Controls.Add(Me.lblEne_06)
        Me.GroupBox1.Controls.Add(Me.txtEne_06)
        Me.GroupBox1.Controls.Add(Me.lblEne_07)
        Me.GroupBox1.Controls.Add(Me.txtEne_07)
        Me.GroupBox1.Controls.Add(Me.lblEne_08)
        Me.GroupBox1.Controls.Add(Me.txtEne_08)
        Me.GroupBox1.Controls.Add(Me.lblEne_09)
        Me.GroupBox1.Controls.Add(Me.txtEne_09)
        Me.GroupBox1.Controls.Add(Me.lblEne_10)
        Me.GroupBox1.Controls.Add(Me.txtEne_10)
        Me.GroupBox1.Controls.Add(Me.lblEne_11)
        Me.GroupBox1.Controls.Add(Me.txtEne_11)
        Me.GroupBox1.Controls.Add(Me.lblEne_12)
        Me.GroupBox1.Controls.Add(Me.txtEne_12)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(729, 315)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados da Energia Passante"
        '
        'btLimparSubgrupoSecundario
        '
        Me.btLimparSubgrupoSecundario.Image = CType(resources.GetObject("btLimparSubgrupoSecundario.Image"), System.Drawing.Image)
        Me.btLimparSubgrupoSecundario.Location = New System.Drawing.Point(228, 122)
        Me.btLimparSubgrupoSecundario.Name = "btLimparSubgrupoSecundario"
        Me.btLimparSubgrupoSecundario.Size = New System.Drawing.Size(25, 25)
        Me.btLimparSubgrupoSecundario.TabIndex = 16
        Me.btLimparSubgrupoSecundario.UseVisualStyleBackColor = True
        '
        'btPesqSubgrupoSecundario
        '
        Me.btPesqSubgrupoSecundario.Image = CType(resources.GetObject("btPesqSubgrupoSecundario.Image"), System.Drawing.Image)
        Me.btPesqSubgrupoSecundario.Location = New System.Drawing.Point(204, 122)
        Me.btPesqSubgrupoSecundario.Name = "btPesqSubgrupoSecundario"
        Me.btPesqSubgrupoSecundario.Size = New System.Drawing.Size(25, 25)
        Me.btPesqSubgrupoSecundario.TabIndex = 15
        Me.btPesqSubgrupoSecundario.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 15)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Subgrupo Secundário:"
        '
        'txtId_tsubgrp2
        '
        Me.txtId_tsubgrp2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_tsubgrp2.Location = New System.Drawing.Point(148, 123)
        Me.txtId_tsubgrp2.Name = "txtId_tsubgrp2"
        Me.txtId_tsubgrp2.Size = New System.Drawing.Size(50, 23)
        Me.txtId_tsubgrp2.TabIndex = 14
        '
        'txtSub_grp2
        '
        Me.txtSub_grp2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSub_grp2.Location = New System.Drawing.Point(259, 123)
        Me.txtSub_grp2.Name = "txtSub_grp2"
        Me.txtSub_grp2.ReadOnly = True
        Me.txtSub_grp2.Size = New System.Drawing.Size(50, 23)
        Me.txtSub_grp2.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(81, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 15)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Descrição:"
        '
        'txtDs_tsubgrp2
        '
        Me.txtDs_tsubgrp2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDs_tsubgrp2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDs_tsubgrp2.Location = New System.Drawing.Point(148, 152)
        Me.txtDs_tsubgrp2.Name = "txtDs_tsubgrp2"
        Me.txtDs_tsubgrp2.ReadOnly = True
        Me.txtDs_tsubgrp2.Size = New System.Drawing.Size(563, 23)
        Me.txtDs_tsubgrp2.TabIndex = 19
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(18, 275)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(693, 1)
        Me.Panel4.TabIndex = 45
        '
        'btLimparSubgrupoPrimario
        '
        Me.btLimparSubgrupoPrimario.Image = CType(resources.GetObject("btLimparSubgrupoPrimario.Image"), System.Drawing.Image)
        Me.btLimparSubgrupoPrimario.Location = New System.Drawing.Point(228, 57)
        Me.btLimparSubgrupoPrimario.Name = "btLimparSubgrupoPrimario"
        Me.btLimparSubgrupoPrimario.Size = New System.Drawing.Size(25, 25)
        Me.btLimparSubgrupoPrimario.TabIndex = 8
        Me.btLimparSubgrupoPrimario.UseVisualStyleBackColor = True
        '
        'btPesqSubgrupoPrimario
        '
        Me.btPesqSubgrupoPrimario.Image = CType(resources.GetObject("btPesqSubgrupoPrimario.Image"), System.Drawing.Image)
        Me.btPesqSubgrupoPrimario.Location = New System.Drawing.Point(204, 57)
        Me.btPesqSubgrupoPrimario.Name = "btPesqSubgrupoPrimario"
        Me.btPesqSubgrupoPrimario.Size = New System.Drawing.Size(25, 25)
        Me.btPesqSubgrupoPrimario.TabIndex = 7
        Me.btPesqSubgrupoPrimario.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(18, 181)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(693, 1)
        Me.Panel3.TabIndex = 20
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(18, 116)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(693, 1)
        Me.Panel2.TabIndex = 12
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(18, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(693, 1)
        Me.Panel1.TabIndex = 4
        '
        'lblCod_id
        '
        Me.lblCod_id.AutoSize = True
        Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCod_id.Location = New System.Drawing.Point(93, 25)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(49, 15)
        Me.lblCod_id.TabIndex = 0
        Me.lblCod_id.Text = "Código:"
        '
        'txtCod_id
        '
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(148, 22)
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(50, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'lblDist
        '
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(214, 25)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(136, 15)
        Me.lblDist.TabIndex = 2
        Me.lblDist.Text = "Código da Distribuidora:"
        '
        'txtDist
        '
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(356, 22)
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(100, 23)
        Me.txtDist.TabIndex = 3
        '
        'lblId_tsubgrp
        '
        Me.lblId_tsubgrp.AutoSize = True
        Me.lblId_tsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId_tsubgrp.Location = New System.Drawing.Point(32, 61)
        Me.lblId_tsubgrp.Name = "lblId_tsubgrp"
        Me.lblId_tsubgrp.Size = New System.Drawing.Size(110, 15)
        Me.lblId_tsubgrp.TabIndex = 5
        Me.lblId_tsubgrp.Text = "Subgrupo Primário:"
        '
        'txtId_tsubgrp1
        '
        Me.txtId_tsubgrp1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_tsubgrp1.Location = New System.Drawing.Point(148, 58)
        Me.txtId_tsubgrp1.Name = "txtId_tsubgrp1"
        Me.txtId_tsubgrp1.Size = New System.Drawing.Size(50, 23)
        Me.txtId_tsubgrp1.TabIndex = 6
        '
        'txtSub_grp1
        '
        Me.txtSub_grp1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSub_grp1.Location = New System.Drawing.Point(259, 58)
        Me.txtSub_grp1.Name = "txtSub_grp1"
        Me.txtSub_grp1.ReadOnly = True
        Me.txtSub_grp1.Size = New System.Drawing.Size(50, 23)
        Me.txtSub_grp1.TabIndex = 9
        '
        'lblDs_tsubgrp
        '
        Me.lblDs_tsubgrp.AutoSize = True
        Me.lblDs_tsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs_tsubgrp.Location = New System.Drawing.Point(81, 90)
        Me.lblDs_tsubgrp.Name = "lblDs_tsubgrp"
        Me.lblDs_tsubgrp.Size = New System.Drawing.Size(61, 15)
        Me.lblDs_tsubgrp.TabIndex = 10
        Me.lblDs_tsubgrp.Text = "Descrição:"
        '
        'txtDs_tsubgrp1
        '
        Me.txtDs_tsubgrp1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDs_tsubgrp1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDs_tsubgrp1.Location = New System.Drawing.Point(148, 87)
        Me.txtDs_tsubgrp1.Name = "txtDs_tsubgrp1"
        Me.txtDs_tsubgrp1.ReadOnly = True
        Me.txtDs_tsubgrp1.Size = New System.Drawing.Size(563, 23)
        Me.txtDs_tsubgrp1.TabIndex = 11
        '
        'lblEne_01
        '
        Me.lblEne_01.AutoSize = True
        Me.lblEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_01.Location = New System.Drawing.Point(45, 191)
        Me.lblEne_01.Name = "lblEne_01"
        Me.lblEne_01.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_01.TabIndex = 21
        Me.lblEne_01.Text = "MWh 1º Período:"
        '
        'txtEne_01
        '
        Me.txtEne_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_01.Location = New System.Drawing.Point(148, 188)
        Me.txtEne_01.Name = "txtEne_01"
        Me.txtEne_01.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_01.TabIndex = 22
        Me.txtEne_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_02
        '
        Me.lblEne_02.AutoSize = True
        Me.lblEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_02.Location = New System.Drawing.Point(45, 220)
        Me.lblEne_02.Name = "lblEne_02"
        Me.lblEne_02.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_02.TabIndex = 23
        Me.lblEne_02.Text = "MWh 2º Período:"
        '
        'txtEne_02
        '
        Me.txtEne_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_02.Location = New System.Drawing.Point(148, 217)
        Me.txtEne_02.Name = "txtEne_02"
        Me.txtEne_02.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_02.TabIndex = 24
        Me.txtEne_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_03
        '
        Me.lblEne_03.AutoSize = True
        Me.lblEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_03.Location = New System.Drawing.Point(45, 249)
        Me.lblEne_03.Name = "lblEne_03"
        Me.lblEne_03.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_03.TabIndex = 25
        Me.lblEne_03.Text = "MWh 3º Período:"
        '
        'txtEne_03
        '
        Me.txtEne_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_03.Location = New System.Drawing.Point(148, 246)
        Me.txtEne_03.Name = "txtEne_03"
        Me.txtEne_03.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_03.TabIndex = 26
        Me.txtEne_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_04
        '
        Me.lblEne_04.AutoSize = True
        Me.lblEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_04.Location = New System.Drawing.Point(214, 191)
        Me.lblEne_04.Name = "lblEne_04"
        Me.lblEne_04.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_04.TabIndex = 27
        Me.lblEne_04.Text = "MWh 4º Período:"
        '
        'txtEne_04
        '
        Me.txtEne_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_04.Location = New System.Drawing.Point(317, 188)
        Me.txtEne_04.Name = "txtEne_04"
        Me.txtEne_04.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_04.TabIndex = 30
        Me.txtEne_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_05
        '
        Me.lblEne_05.AutoSize = True
        Me.lblEne_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_05.Location = New System.Drawing.Point(214, 220)
        Me.lblEne_05.Name = "lblEne_05"
        Me.lblEne_05.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_05.TabIndex = 28
        Me.lblEne_05.Text = "MWh 5º Período:"
        '
        'txtEne_05
        '
        Me.txtEne_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_05.Location = New System.Drawing.Point(317, 217)
        Me.txtEne_05.Name = "txtEne_05"
        Me.txtEne_05.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_05.TabIndex = 31
        Me.txtEne_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_06
        '
        Me.lblEne_06.AutoSize = True
        Me.lblEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_06.Location = New System.Drawing.Point(214, 249)
        Me.lblEne_06.Name = "lblEne_06"
        Me.lblEne_06.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_06.TabIndex = 29
        Me.lblEne_06.Text = "MWh 6º Período:"
        '
        'txtEne_06
        '
        Me.txtEne_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_06.Location = New System.Drawing.Point(317, 246)
        Me.txtEne_06.Name = "txtEne_06"
        Me.txtEne_06.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_06.TabIndex = 32
        Me.txtEne_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_07
        '
        Me.lblEne_07.AutoSize = True
        Me.lblEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_07.Location = New System.Drawing.Point(383, 191)
        Me.lblEne_07.Name = "lblEne_07"
        Me.lblEne_07.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_07.TabIndex = 33
        Me.lblEne_07.Text = "MWh 7º Período:"
        '
        'txtEne_07
        '
        Me.txtEne_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_07.Location = New System.Drawing.Point(486, 188)
        Me.txtEne_07.Name = "txtEne_07"
        Me.txtEne_07.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_07.TabIndex = 34
        Me.txtEne_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_08
        '
        Me.lblEne_08.AutoSize = True
        Me.lblEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_08.Location = New System.Drawing.Point(383, 220)
        Me.lblEne_08.Name = "lblEne_08"
        Me.lblEne_08.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_08.TabIndex = 35
        Me.lblEne_08.Text = "MWh 8º Período:"
        '
        'txtEne_08
        '
        Me.txtEne_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_08.Location = New System.Drawing.Point(486, 217)
        Me.txtEne_08.Name = "txtEne_08"
        Me.txtEne_08.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_08.TabIndex = 36
        Me.txtEne_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_09
        '
        Me.lblEne_09.AutoSize = True
        Me.lblEne_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_09.Location = New System.Drawing.Point(383, 249)
        Me.lblEne_09.Name = "lblEne_09"
        Me.lblEne_09.Size = New System.Drawing.Size(97, 15)
        Me.lblEne_09.TabIndex = 37
        Me.lblEne_09.Text = "MWh 9º Período:"
        '
        'txtEne_09
        '
        Me.txtEne_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_09.Location = New System.Drawing.Point(486, 246)
        Me.txtEne_09.Name = "txtEne_09"
        Me.txtEne_09.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_09.TabIndex = 38
        Me.txtEne_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_10
        '
        Me.lblEne_10.AutoSize = True
        Me.lblEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_10.Location = New System.Drawing.Point(552, 191)
        Me.lblEne_10.Name = "lblEne_10"
        Me.lblEne_10.Size = New System.Drawing.Size(103, 15)
        Me.lblEne_10.TabIndex = 39
        Me.lblEne_10.Text = "MWh 10º Período:"
        '
        'txtEne_10
        '
        Me.txtEne_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_10.Location = New System.Drawing.Point(661, 188)
        Me.txtEne_10.Name = "txtEne_10"
        Me.txtEne_10.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_10.TabIndex = 40
        Me.txtEne_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_11
        '
        Me.lblEne_11.AutoSize = True
        Me.lblEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_11.Location = New System.Drawing.Point(552, 220)
        Me.lblEne_11.Name = "lblEne_11"
        Me.lblEne_11.Size = New System.Drawing.Size(103, 15)
        Me.lblEne_11.TabIndex = 41
        Me.lblEne_11.Text = "MWh 11º Período:"
        '
        'txtEne_11
        '
        Me.txtEne_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_11.Location = New System.Drawing.Point(661, 217)
        Me.txtEne_11.Name = "txtEne_11"
        Me.txtEne_11.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_11.TabIndex = 42
        Me.txtEne_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEne_12
        '
        Me.lblEne_12.AutoSize = True
        Me.lblEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_12.Location = New System.Drawing.Point(552, 249)
        Me.lblEne_12.Name = "lblEne_12"
        Me.lblEne_12.Size = New System.Drawing.Size(103, 15)
        Me.lblEne_12.TabIndex = 43
        Me.lblEne_12.Text = "MWh 12º Período:"
        '
        'txtEne_12
        '
        Me.txtEne_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEne_12.Location = New System.Drawing.Point(661, 246)
        Me.txtEne_12.Name = "txtEne_12"
        Me.txtEne_12.Size = New System.Drawing.Size(50, 23)
        Me.txtEne_12.TabIndex = 44
        Me.txtEne_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDescr
        '
        Me.lblDescr.AutoSize = True
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(53, 285)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 46
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'txtDescr
        '
        Me.txtDescr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(148, 282)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(563, 23)
        Me.txtDescr.TabIndex = 47
        '
        'txtId
        '
        Me.txtId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtId.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId.Location = New System.Drawing.Point(691, 12)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 2
        '
        'frmCadastroEnergiaPassante
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 384)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroEnergiaPassante"
        Me.ShowInTaskbar = False
        Me.Text = "Cadastro de Energia Passante"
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
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btLimparSubgrupoPrimario As System.Windows.Forms.Button
    Friend WithEvents btPesqSubgrupoPrimario As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblCod_id As System.Windows.Forms.Label
    Friend WithEvents txtCod_id As System.Windows.Forms.TextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents txtDist As System.Windows.Forms.TextBox
    Friend WithEvents lblId_tsubgrp As System.Windows.Forms.Label
    Friend WithEvents txtId_tsubgrp1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSub_grp1 As System.Windows.Forms.TextBox
    Friend WithEvents lblDs_tsubgrp As System.Windows.Forms.Label
    Friend WithEvents txtDs_tsubgrp1 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_01 As System.Windows.Forms.Label
    Friend WithEvents txtEne_01 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_02 As System.Windows.Forms.Label
    Friend WithEvents txtEne_02 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_03 As System.Windows.Forms.Label
    Friend WithEvents txtEne_03 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_04 As System.Windows.Forms.Label
    Friend WithEvents txtEne_04 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_05 As System.Windows.Forms.Label
    Friend WithEvents txtEne_05 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_06 As System.Windows.Forms.Label
    Friend WithEvents txtEne_06 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_07 As System.Windows.Forms.Label
    Friend WithEvents txtEne_07 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_08 As System.Windows.Forms.Label
    Friend WithEvents txtEne_08 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_09 As System.Windows.Forms.Label
    Friend WithEvents txtEne_09 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_10 As System.Windows.Forms.Label
    Friend WithEvents txtEne_10 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_11 As System.Windows.Forms.Label
    Friend WithEvents txtEne_11 As System.Windows.Forms.TextBox
    Friend WithEvents lblEne_12 As System.Windows.Forms.Label
    Friend WithEvents txtEne_12 As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents btLimparSubgrupoSecundario As System.Windows.Forms.Button
    Friend WithEvents btPesqSubgrupoSecundario As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtId_tsubgrp2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSub_grp2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDs_tsubgrp2 As System.Windows.Forms.TextBox
End Class
