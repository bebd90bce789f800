<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroCircuitoAltaTensao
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btNovo = New System.Windows.Forms.ToolStripButton()
        Me.btSalvar = New System.Windows.Forms.ToolStripButton()
        Me.btExcluir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btFechar = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btLimpaTensao = New System.Windows.Forms.Button()
        Me.txtRefTensao = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.txtDescTensao = New System.Windows.Forms.TextBox()
        Me.lblDs_tsubgrp = New System.Windows.Forms.Label()
        Me.lblSub_grp = New System.Windows.Forms.Label()
        Me.txtTensao = New System.Windows.Forms.TextBox()
        Me.btLocalizaTensao = New System.Windows.Forms.Button()
        Me.txtTten = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(558, 54)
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
        Me.GroupBox2.Controls.Add(Me.btLimpaTensao)
        Me.GroupBox2.Controls.Add(Me.txtRefTensao)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtNome)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtDescr)
        Me.GroupBox2.Controls.Add(Me.lblDescr)
        Me.GroupBox2.Controls.Add(Me.txtDescTensao)
        Me.GroupBox2.Controls.Add(Me.lblDs_tsubgrp)
        Me.GroupBox2.Controls.Add(Me.lblSub_grp)
        Me.GroupBox2.Controls.Add(Me.txtTensao)
        Me.GroupBox2.Controls.Add(Me.btLocalizaTensao)
        Me.GroupBox2.Controls.Add(Me.txtTten)
        Me.GroupBox2.Controls.Add(Me.txtDist)
        Me.GroupBox2.Controls.Add(Me.lblDist)
        Me.GroupBox2.Controls.Add(Me.lblCod_id)
        Me.GroupBox2.Controls.Add(Me.txtCod_id)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 57)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(538, 208)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dados de Alta Tensão"
        '
        'btLimpaTensao
        '
        Me.btLimpaTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLimpaTensao.Image = My.Resources.Resources.remove_min
        Me.btLimpaTensao.Location = New System.Drawing.Point(195, 86)
        Me.btLimpaTensao.Name = "btLimpaTensao"
        Me.btLimpaTensao.Size = New System.Drawing.Size(25, 25)
        Me.btLimpaTensao.TabIndex = 64
        Me.btLimpaTensao.UseVisualStyleBackColor = True
        '
        'txtRefTensao
        '
        Me.txtRefTensao.AccessibleDescription = "Referência Tensão"
        Me.txtRefTensao.Enabled = False
        Me.txtRefTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRefTensao.Location = New System.Drawing.Point(445, 86)
        Me.txtRefTensao.MaxLength = 3
        Me.txtRefTensao.Name = "txtRefTensao"
        Me.txtRefTensao.Size = New System.Drawing.Size(80, 23)
        Me.txtRefTensao.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(369, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "Ref. Tensão:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 15)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Descrição Tensão:"
        '
        'txtNome
        '
        Me.txtNome.AccessibleDescription = "Nome"
        Me.txtNome.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.Location = New System.Drawing.Point(115, 56)
        Me.txtNome.MaxLength = 255
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(410, 23)
        Me.txtNome.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(66, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Nome:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(115, 174)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(410, 22)
        Me.txtDescr.TabIndex = 8
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(20, 177)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 59
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'txtDescTensao
        '
        Me.txtDescTensao.AccessibleDescription = "Descrição da Tensão"
        Me.txtDescTensao.Enabled = False
        Me.txtDescTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescTensao.Location = New System.Drawing.Point(115, 115)
        Me.txtDescTensao.MaxLength = 255
        Me.txtDescTensao.Name = "txtDescTensao"
        Me.txtDescTensao.Size = New System.Drawing.Size(410, 23)
        Me.txtDescTensao.TabIndex = 6
        '
        'lblDs_tsubgrp
        '
        Me.lblDs_tsubgrp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDs_tsubgrp.AutoSize = True
        Me.lblDs_tsubgrp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs_tsubgrp.Location = New System.Drawing.Point(226, 91)
        Me.lblDs_tsubgrp.Name = "lblDs_tsubgrp"
        Me.lblDs_tsubgrp.Size = New System.Drawing.Size(47, 15)
        Me.lblDs_tsubgrp.TabIndex = 20
        Me.lblDs_tsubgrp.Text = "Tensão:"
        Me.lblDs_tsubgrp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSub_grp
        '
        Me.lblSub_grp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSub_grp.AutoSize = True
        Me.lblSub_grp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSub_grp.Location = New System.Drawing.Point(20, 91)
        Me.lblSub_grp.Name = "lblSub_grp"
        Me.lblSub_grp.Size = New System.Drawing.Size(89, 15)
        Me.lblSub_grp.TabIndex = 19
        Me.lblSub_grp.Text = "Código Tensão:"
        Me.lblSub_grp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTensao
        '
        Me.txtTensao.AccessibleDescription = "Tensão"
        Me.txtTensao.Enabled = False
        Me.txtTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTensao.Location = New System.Drawing.Point(279, 86)
        Me.txtTensao.Name = "txtTensao"
        Me.txtTensao.Size = New System.Drawing.Size(80, 23)
        Me.txtTensao.TabIndex = 17
        Me.txtTensao.Text = "0,00"
        '
        'btLocalizaTensao
        '
        Me.btLocalizaTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTensao.Image = My.Resources.Resources.search1
        Me.btLocalizaTensao.Location = New System.Drawing.Point(171, 86)
        Me.btLocalizaTensao.Name = "btLocalizaTensao"
        Me.btLocalizaTensao.Size = New System.Drawing.Size(25, 25)
        Me.btLocalizaTensao.TabIndex = 4
        Me.btLocalizaTensao.UseVisualStyleBackColor = True
        '
        'txtTten
        '
        Me.txtTten.AccessibleDescription = "Código da Tensão"
        Me.txtTten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTten.Location = New System.Drawing.Point(115, 86)
        Me.txtTten.Name = "txtTten"
        Me.txtTten.Size = New System.Drawing.Size(52, 23)
        Me.txtTten.TabIndex = 3
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(115, 144)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(410, 23)
        Me.txtDist.TabIndex = 7
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(22, 147)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(87, 15)
        Me.lblDist.TabIndex = 15
        Me.lblDist.Text = "Código ANEEL:"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCod_id
        '
        Me.lblCod_id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCod_id.AutoSize = True
        Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCod_id.Location = New System.Drawing.Point(60, 30)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(49, 15)
        Me.lblCod_id.TabIndex = 12
        Me.lblCod_id.Text = "Código:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCod_id
        '
        Me.txtCod_id.AccessibleDescription = "Código"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(115, 27)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(134, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(485, 12)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 6
        Me.txtId.TabStop = False
        '
        'frmCadastroCircuitoAltaTensao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 277)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroCircuitoAltaTensao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro Circuito de Alta Tensão"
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
    Friend WithEvents lblDs_tsubgrp As System.Windows.Forms.Label
    Friend WithEvents lblSub_grp As System.Windows.Forms.Label
    Friend WithEvents txtTensao As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaTensao As System.Windows.Forms.Button
    Friend WithEvents txtTten As System.Windows.Forms.TextBox
    Friend WithEvents txtDescTensao As System.Windows.Forms.TextBox
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRefTensao As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btLimpaTensao As System.Windows.Forms.Button
End Class
