<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroEquipSeccionador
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroEquipSeccionador))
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
        Me.txtIdTcor = New System.Windows.Forms.TextBox()
        Me.txtIdTfascon = New System.Windows.Forms.TextBox()
        Me.txtIdTmeiiso = New System.Windows.Forms.TextBox()
        Me.txtIdTcapelfu = New System.Windows.Forms.TextBox()
        Me.txtIdTclaten = New System.Windows.Forms.TextBox()
        Me.btLimparSituacaoContabil = New System.Windows.Forms.Button()
        Me.btLimparCorrenteNominal = New System.Windows.Forms.Button()
        Me.btLimparFasesConexao = New System.Windows.Forms.Button()
        Me.btLimparMeioIsolante = New System.Windows.Forms.Button()
        Me.btLimparEloFusivel = New System.Windows.Forms.Button()
        Me.btLimparClasseTensao = New System.Windows.Forms.Button()
        Me.chkAber_crg = New System.Windows.Forms.CheckBox()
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblDescrTcor = New System.Windows.Forms.Label()
        Me.txtDescrTcor = New System.Windows.Forms.TextBox()
        Me.lblCorrTcor = New System.Windows.Forms.Label()
        Me.txtCorrTcor = New System.Windows.Forms.TextBox()
        Me.btLocalizaCorrenteNominal = New System.Windows.Forms.Button()
        Me.txtCodIdTcor = New System.Windows.Forms.TextBox()
        Me.lblCodIdTcor = New System.Windows.Forms.Label()
        Me.lblFasesTfascon = New System.Windows.Forms.Label()
        Me.txtFasesTfascon = New System.Windows.Forms.TextBox()
        Me.lblQuant_fiosTfascon = New System.Windows.Forms.Label()
        Me.lblCodIdTfascon = New System.Windows.Forms.Label()
        Me.txtQuant_fiosTfascon = New System.Windows.Forms.TextBox()
        Me.btLocalizaFasesConexao = New System.Windows.Forms.Button()
        Me.txtCodIdTfascon = New System.Windows.Forms.TextBox()
        Me.lblDescrTmeiiso = New System.Windows.Forms.Label()
        Me.lblCodIdTmeiiso = New System.Windows.Forms.Label()
        Me.txtDescrTmeiiso = New System.Windows.Forms.TextBox()
        Me.btLocalizaMeioIsolante = New System.Windows.Forms.Button()
        Me.txtCodIdTmeiiso = New System.Windows.Forms.TextBox()
        Me.lblDescrTcapelfu = New System.Windows.Forms.Label()
        Me.lblCodIdTcapelfu = New System.Windows.Forms.Label()
        Me.txtDescrTcapelfu = New System.Windows.Forms.TextBox()
        Me.btLocalizaEloFusivel = New System.Windows.Forms.Button()
        Me.txtCodIdTcapelfu = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDescrTclaten = New System.Windows.Forms.Label()
        Me.txtDescrTclaten = New System.Windows.Forms.TextBox()
        Me.lblTenTclaten = New System.Windows.Forms.Label()
        Me.txtTenTclaten = New System.Windows.Forms.TextBox()
        Me.btLocalizaClasseTensao = New System.Windows.Forms.Button()
        Me.txtCodIdTclaten = New System.Windows.Forms.TextBox()
        Me.lblCodIdTclaten = New System.Windows.Forms.Label()
        Me.lblPac_2 = New System.Windows.Forms.Label()
        Me.txtPac_2 = New System.Windows.Forms.TextBox()
        Me.lblPac_1 = New System.Windows.Forms.Label()
        Me.txtPac_1 = New System.Windows.Forms.TextBox()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(934, 54)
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
        Me.GroupBox1.Controls.Add(Me.txtIdTcor)
        Me.GroupBox1.Controls.Add(Me.txtIdTfascon)
        Me.GroupBox1.Controls.Add(Me.txtIdTmeiiso)
        Me.GroupBox1.Controls.Add(Me.txtIdTcapelfu)
        Me.GroupBox1.Controls.Add(Me.txtIdTclaten)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoContabil)
        Me.GroupBox1.Controls.Add(Me.btLimparCorrenteNominal)
        Me.GroupBox1.Controls.Add(Me.btLimparFasesConexao)
        Me.GroupBox1.Controls.Add(Me.btLimparMeioIsolante)
        Me.GroupBox1.Controls.Add(Me.btLimparEloFusivel)
        Me.GroupBox1.Controls.Add(Me.btLimparClasseTensao)
        Me.GroupBox1.Controls.Add(Me.chkAber_crg)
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
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.lblDescrTcor)
        Me.GroupBox1.Controls.Add(Me.txtDescrTcor)
        Me.GroupBox1.Controls.Add(Me.lblCorrTcor)
        Me.GroupBox1.Controls.Add(Me.txtCorrTcor)
        Me.GroupBox1.Controls.Add(Me.btLocalizaCorrenteNominal)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTcor)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTcor)
        Me.GroupBox1.Controls.Add(Me.lblFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.txtFasesTfascon)
        Me.GroupBox1.Controls.Add(Me.lblQuant_fiosTfascon)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.txtQuant_fiosTfascon)
        Me.GroupBox1.Controls.Add(Me.btLocalizaFasesConexao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTfascon)
        Me.GroupBox1.Controls.Add(Me.lblDescrTmeiiso)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTmeiiso)
        Me.GroupBox1.Controls.Add(Me.txtDescrTmeiiso)
        Me.GroupBox1.Controls.Add(Me.btLocalizaMeioIsolante)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTmeiiso)
        Me.GroupBox1.Controls.Add(Me.lblDescrTcapelfu)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTcapelfu)
        Me.GroupBox1.Controls.Add(Me.txtDescrTcapelfu)
        Me.GroupBox1.Controls.Add(Me.btLocalizaEloFusivel)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTcapelfu)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.lblDescrTclaten)
        Me.GroupBox1.Controls.Add(Me.txtDescrTclaten)
        Me.GroupBox1.Controls.Add(Me.lblTenTclaten)
        Me.GroupBox1.Controls.Add(Me.txtTenTclaten)
        Me.GroupBox1.Controls.Add(Me.btLocalizaClasseTensao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTclaten)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTclaten)
        Me.GroupBox1.Controls.Add(Me.lblPac_2)
        Me.GroupBox1.Controls.Add(Me.txtPac_2)
        Me.GroupBox1.Controls.Add(Me.lblPac_1)
        Me.GroupBox1.Controls.Add(Me.txtPac_1)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.lblDist)
        Me.GroupBox1.Controls.Add(Me.lblCod_id)
        Me.GroupBox1.Controls.Add(Me.txtCod_id)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(15, 3, 15, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(910, 393)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Equipamento Seccionador"
        '
        'txtIdTsitcont
        '
        Me.txtIdTsitcont.Enabled = False
        Me.txtIdTsitcont.Location = New System.Drawing.Point(920, 326)
        Me.txtIdTsitcont.Name = "txtIdTsitcont"
        Me.txtIdTsitcont.ReadOnly = True
        Me.txtIdTsitcont.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitcont.TabIndex = 336
        Me.txtIdTsitcont.TabStop = False
        Me.txtIdTsitcont.Visible = False
        '
        'txtIdTcor
        '
        Me.txtIdTcor.Enabled = False
        Me.txtIdTcor.Location = New System.Drawing.Point(920, 204)
        Me.txtIdTcor.Name = "txtIdTcor"
        Me.txtIdTcor.ReadOnly = True
        Me.txtIdTcor.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTcor.TabIndex = 335
        Me.txtIdTcor.TabStop = False
        Me.txtIdTcor.Visible = False
        '
        'txtIdTfascon
        '
        Me.txtIdTfascon.Enabled = False
        Me.txtIdTfascon.Location = New System.Drawing.Point(920, 175)
        Me.txtIdTfascon.Name = "txtIdTfascon"
        Me.txtIdTfascon.ReadOnly = True
        Me.txtIdTfascon.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon.TabIndex = 334
        Me.txtIdTfascon.TabStop = False
        Me.txtIdTfascon.Visible = False
        '
        'txtIdTmeiiso
        '
        Me.txtIdTmeiiso.Enabled = False
        Me.txtIdTmeiiso.Location = New System.Drawing.Point(920, 146)
        Me.txtIdTmeiiso.Name = "txtIdTmeiiso"
        Me.txtIdTmeiiso.ReadOnly = True
        Me.txtIdTmeiiso.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTmeiiso.TabIndex = 333
        Me.txtIdTmeiiso.TabStop = False
        Me.txtIdTmeiiso.Visible = False
        '
        'txtIdTcapelfu
        '
        Me.txtIdTcapelfu.Enabled = False
        Me.txtIdTcapelfu.Location = New System.Drawing.Point(920, 117)
        Me.txtIdTcapelfu.Name = "txtIdTcapelfu"
        Me.txtIdTcapelfu.ReadOnly = True
        Me.txtIdTcapelfu.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTcapelfu.TabIndex = 332
        Me.txtIdTcapelfu.TabStop = False
        Me.txtIdTcapelfu.Visible = False
        '
        'txtIdTclaten
        '
        Me.txtIdTclaten.Enabled = False
        Me.txtIdTclaten.Location = New System.Drawing.Point(920, 87)
        Me.txtIdTclaten.Name = "txtIdTclaten"
        Me.txtIdTclaten.ReadOnly = True
        Me.txtIdTclaten.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTclaten.TabIndex = 331
        Me.txtIdTclaten.TabStop = False
        Me.txtIdTclaten.Visible = False
        '
        'btLimparSituacaoContabil
        '
        Me.btLimparSituacaoContabil.Image = CType(resources.GetObject("btLimparSituacaoContabil.Image"), System.Drawing.Image)
        Me.btLimparSituacaoContabil.Location = New System.Drawing.Point(307, 326)
        Me.btLimparSituacaoContabil.Name = "btLimparSituacaoContabil"
        Me.btLimparSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoContabil.TabIndex = 35
        Me.btLimparSituacaoContabil.UseVisualStyleBackColor = True
        '
        'btLimparCorrenteNominal
        '
        Me.btLimparCorrenteNominal.Image = CType(resources.GetObject("btLimparCorrenteNominal.Image"), System.Drawing.Image)
        Me.btLimparCorrenteNominal.Location = New System.Drawing.Point(307, 203)
        Me.btLimparCorrenteNominal.Name = "btLimparCorrenteNominal"
        Me.btLimparCorrenteNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLimparCorrenteNominal.TabIndex = 20
        Me.btLimparCorrenteNominal.UseVisualStyleBackColor = True
        '
        'btLimparFasesConexao
        '
        Me.btLimparFasesConexao.Image = CType(resources.GetObject("btLimparFasesConexao.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao.Location = New System.Drawing.Point(307, 174)
        Me.btLimparFasesConexao.Name = "btLimparFasesConexao"
        Me.btLimparFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao.TabIndex = 17
        Me.btLimparFasesConexao.UseVisualStyleBackColor = True
        '
        'btLimparMeioIsolante
        '
        Me.btLimparMeioIsolante.Image = CType(resources.GetObject("btLimparMeioIsolante.Image"), System.Drawing.Image)
        Me.btLimparMeioIsolante.Location = New System.Drawing.Point(307, 145)
        Me.btLimparMeioIsolante.Name = "btLimparMeioIsolante"
        Me.btLimparMeioIsolante.Size = New System.Drawing.Size(23, 23)
        Me.btLimparMeioIsolante.TabIndex = 14
        Me.btLimparMeioIsolante.UseVisualStyleBackColor = True
        '
        'btLimparEloFusivel
        '
        Me.btLimparEloFusivel.Image = CType(resources.GetObject("btLimparEloFusivel.Image"), System.Drawing.Image)
        Me.btLimparEloFusivel.Location = New System.Drawing.Point(307, 116)
        Me.btLimparEloFusivel.Name = "btLimparEloFusivel"
        Me.btLimparEloFusivel.Size = New System.Drawing.Size(23, 23)
        Me.btLimparEloFusivel.TabIndex = 11
        Me.btLimparEloFusivel.UseVisualStyleBackColor = True
        '
        'btLimparClasseTensao
        '
        Me.btLimparClasseTensao.Image = CType(resources.GetObject("btLimparClasseTensao.Image"), System.Drawing.Image)
        Me.btLimparClasseTensao.Location = New System.Drawing.Point(307, 87)
        Me.btLimparClasseTensao.Name = "btLimparClasseTensao"
        Me.btLimparClasseTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparClasseTensao.TabIndex = 8
        Me.btLimparClasseTensao.UseVisualStyleBackColor = True
        '
        'chkAber_crg
        '
        Me.chkAber_crg.AutoSize = True
        Me.chkAber_crg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAber_crg.Location = New System.Drawing.Point(605, 53)
        Me.chkAber_crg.Name = "chkAber_crg"
        Me.chkAber_crg.Size = New System.Drawing.Size(207, 19)
        Me.chkAber_crg.TabIndex = 5
        Me.chkAber_crg.Text = "Realização de Abertura com Carga"
        '
        'txtDescr
        '
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(211, 355)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(687, 22)
        Me.txtDescr.TabIndex = 37
        '
        'lblDescr
        '
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(116, 358)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 330
        Me.lblDescr.Text = "Descrição Livre:"
        '
        'lblDat_imo
        '
        Me.lblDat_imo.AutoSize = True
        Me.lblDat_imo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDat_imo.Location = New System.Drawing.Point(693, 301)
        Me.lblDat_imo.Name = "lblDat_imo"
        Me.lblDat_imo.Size = New System.Drawing.Size(104, 15)
        Me.lblDat_imo.TabIndex = 328
        Me.lblDat_imo.Text = "Data Imobilização:"
        '
        'dtpDat_imo
        '
        Me.dtpDat_imo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDat_imo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDat_imo.Location = New System.Drawing.Point(803, 297)
        Me.dtpDat_imo.Name = "dtpDat_imo"
        Me.dtpDat_imo.Size = New System.Drawing.Size(95, 23)
        Me.dtpDat_imo.TabIndex = 32
        '
        'lblDescrTsitcont
        '
        Me.lblDescrTsitcont.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitcont.AutoSize = True
        Me.lblDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitcont.Location = New System.Drawing.Point(378, 329)
        Me.lblDescrTsitcont.Name = "lblDescrTsitcont"
        Me.lblDescrTsitcont.Size = New System.Drawing.Size(103, 15)
        Me.lblDescrTsitcont.TabIndex = 327
        Me.lblDescrTsitcont.Text = "Situação Contábil:"
        Me.lblDescrTsitcont.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTsitcont
        '
        Me.txtDescrTsitcont.AccessibleDescription = "Descrição Situação Contábil"
        Me.txtDescrTsitcont.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitcont.Enabled = False
        Me.txtDescrTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitcont.Location = New System.Drawing.Point(487, 327)
        Me.txtDescrTsitcont.Name = "txtDescrTsitcont"
        Me.txtDescrTsitcont.Size = New System.Drawing.Size(411, 23)
        Me.txtDescrTsitcont.TabIndex = 36
        '
        'btLocalizaSituacaoContabil
        '
        Me.btLocalizaSituacaoContabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoContabil.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoContabil.Location = New System.Drawing.Point(283, 326)
        Me.btLocalizaSituacaoContabil.Name = "btLocalizaSituacaoContabil"
        Me.btLocalizaSituacaoContabil.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoContabil.TabIndex = 34
        Me.btLocalizaSituacaoContabil.UseVisualStyleBackColor = True
        '
        'txtCodIdTsitcont
        '
        Me.txtCodIdTsitcont.AccessibleDescription = "Código Ref. Situação Contábil"
        Me.txtCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitcont.Location = New System.Drawing.Point(211, 326)
        Me.txtCodIdTsitcont.MaxLength = 3
        Me.txtCodIdTsitcont.Name = "txtCodIdTsitcont"
        Me.txtCodIdTsitcont.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitcont.TabIndex = 33
        '
        'lblCodIdTsitcont
        '
        Me.lblCodIdTsitcont.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitcont.AutoSize = True
        Me.lblCodIdTsitcont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitcont.Location = New System.Drawing.Point(37, 330)
        Me.lblCodIdTsitcont.Name = "lblCodIdTsitcont"
        Me.lblCodIdTsitcont.Size = New System.Drawing.Size(168, 15)
        Me.lblCodIdTsitcont.TabIndex = 326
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
        Me.lblIduc.Location = New System.Drawing.Point(259, 301)
        Me.lblIduc.Name = "lblIduc"
        Me.lblIduc.Size = New System.Drawing.Size(136, 15)
        Me.lblIduc.TabIndex = 321
        Me.lblIduc.Text = "Código Individualizador:"
        Me.lblIduc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtIduc
        '
        Me.txtIduc.AccessibleDescription = "Código Individualizador"
        Me.txtIduc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIduc.Location = New System.Drawing.Point(401, 297)
        Me.txtIduc.MaxLength = 99
        Me.txtIduc.Name = "txtIduc"
        Me.txtIduc.Size = New System.Drawing.Size(286, 23)
        Me.txtIduc.TabIndex = 31
        '
        'lblA6
        '
        Me.lblA6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA6.AutoSize = True
        Me.lblA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA6.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA6.Location = New System.Drawing.Point(92, 301)
        Me.lblA6.Name = "lblA6"
        Me.lblA6.Size = New System.Drawing.Size(113, 15)
        Me.lblA6.TabIndex = 320
        Me.lblA6.Text = "Código Atributo A6:"
        Me.lblA6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA6
        '
        Me.txtA6.AccessibleDescription = "Código Atributo A6"
        Me.txtA6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA6.Location = New System.Drawing.Point(211, 297)
        Me.txtA6.MaxLength = 2
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(38, 23)
        Me.txtA6.TabIndex = 30
        '
        'lblA5
        '
        Me.lblA5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA5.AutoSize = True
        Me.lblA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA5.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA5.Location = New System.Drawing.Point(746, 272)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(113, 15)
        Me.lblA5.TabIndex = 319
        Me.lblA5.Text = "Código Atributo A5:"
        Me.lblA5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA5
        '
        Me.txtA5.AccessibleDescription = "Código Atributo A5"
        Me.txtA5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA5.Location = New System.Drawing.Point(860, 268)
        Me.txtA5.MaxLength = 2
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(38, 23)
        Me.txtA5.TabIndex = 29
        '
        'lblA4
        '
        Me.lblA4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA4.AutoSize = True
        Me.lblA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA4.Location = New System.Drawing.Point(579, 272)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(113, 15)
        Me.lblA4.TabIndex = 318
        Me.lblA4.Text = "Código Atributo A4:"
        Me.lblA4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA4
        '
        Me.txtA4.AccessibleDescription = "Código Atributo A4"
        Me.txtA4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA4.Location = New System.Drawing.Point(698, 268)
        Me.txtA4.MaxLength = 2
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(38, 23)
        Me.txtA4.TabIndex = 28
        '
        'lblA3
        '
        Me.lblA3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA3.AutoSize = True
        Me.lblA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA3.Location = New System.Drawing.Point(416, 272)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(113, 15)
        Me.lblA3.TabIndex = 317
        Me.lblA3.Text = "Código Atributo A3:"
        Me.lblA3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA3
        '
        Me.txtA3.AccessibleDescription = "Código Atributo A3"
        Me.txtA3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA3.Location = New System.Drawing.Point(535, 268)
        Me.txtA3.MaxLength = 2
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(38, 23)
        Me.txtA3.TabIndex = 27
        '
        'lblA2
        '
        Me.lblA2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA2.AutoSize = True
        Me.lblA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA2.Location = New System.Drawing.Point(255, 272)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(113, 15)
        Me.lblA2.TabIndex = 316
        Me.lblA2.Text = "Código Atributo A2:"
        Me.lblA2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA2
        '
        Me.txtA2.AccessibleDescription = "Código Atributo A2"
        Me.txtA2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA2.Location = New System.Drawing.Point(372, 268)
        Me.txtA2.MaxLength = 2
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(38, 23)
        Me.txtA2.TabIndex = 26
        '
        'lblA1
        '
        Me.lblA1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblA1.AutoSize = True
        Me.lblA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblA1.Location = New System.Drawing.Point(39, 272)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(166, 15)
        Me.lblA1.TabIndex = 315
        Me.lblA1.Text = "Código Atributo Tipo de Bem:"
        Me.lblA1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtA1
        '
        Me.txtA1.AccessibleDescription = "Código Atributo Tipo de Bem"
        Me.txtA1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.Location = New System.Drawing.Point(211, 268)
        Me.txtA1.MaxLength = 2
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(38, 23)
        Me.txtA1.TabIndex = 25
        '
        'lblTuc
        '
        Me.lblTuc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTuc.AutoSize = True
        Me.lblTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuc.Location = New System.Drawing.Point(713, 243)
        Me.lblTuc.Name = "lblTuc"
        Me.lblTuc.Size = New System.Drawing.Size(146, 15)
        Me.lblTuc.TabIndex = 314
        Me.lblTuc.Text = "Código Unidade Cadastro:"
        Me.lblTuc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTuc
        '
        Me.txtTuc.AccessibleDescription = "Código Unidade Cadastro"
        Me.txtTuc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTuc.Location = New System.Drawing.Point(860, 239)
        Me.txtTuc.MaxLength = 3
        Me.txtTuc.Name = "txtTuc"
        Me.txtTuc.Size = New System.Drawing.Size(38, 23)
        Me.txtTuc.TabIndex = 24
        '
        'lblCm
        '
        Me.lblCm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCm.AutoSize = True
        Me.lblCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCm.Location = New System.Drawing.Point(532, 243)
        Me.lblCm.Name = "lblCm"
        Me.lblCm.Size = New System.Drawing.Size(136, 15)
        Me.lblCm.TabIndex = 313
        Me.lblCm.Text = "Código Centro Modular:"
        Me.lblCm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCm
        '
        Me.txtCm.AccessibleDescription = "Código Centro Modular"
        Me.txtCm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCm.Location = New System.Drawing.Point(669, 239)
        Me.txtCm.MaxLength = 3
        Me.txtCm.Name = "txtCm"
        Me.txtCm.Size = New System.Drawing.Size(38, 23)
        Me.txtCm.TabIndex = 23
        '
        'lblTi
        '
        Me.lblTi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTi.AutoSize = True
        Me.lblTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTi.Location = New System.Drawing.Point(336, 243)
        Me.lblTi.Name = "lblTi"
        Me.lblTi.Size = New System.Drawing.Size(148, 15)
        Me.lblTi.TabIndex = 312
        Me.lblTi.Text = "Código Tipo de Instalação:"
        Me.lblTi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTi
        '
        Me.txtTi.AccessibleDescription = "Código Tipo de Instalação"
        Me.txtTi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTi.Location = New System.Drawing.Point(487, 239)
        Me.txtTi.MaxLength = 2
        Me.txtTi.Name = "txtTi"
        Me.txtTi.Size = New System.Drawing.Size(38, 23)
        Me.txtTi.TabIndex = 22
        '
        'lblOdi
        '
        Me.lblOdi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOdi.AutoSize = True
        Me.lblOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOdi.Location = New System.Drawing.Point(46, 243)
        Me.lblOdi.Name = "lblOdi"
        Me.lblOdi.Size = New System.Drawing.Size(159, 15)
        Me.lblOdi.TabIndex = 311
        Me.lblOdi.Text = "Código Ordem Imobilização:"
        Me.lblOdi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOdi
        '
        Me.txtOdi.AccessibleDescription = "Código Ordem Imobilização"
        Me.txtOdi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdi.Location = New System.Drawing.Point(211, 239)
        Me.txtOdi.MaxLength = 99
        Me.txtOdi.Name = "txtOdi"
        Me.txtOdi.Size = New System.Drawing.Size(119, 23)
        Me.txtOdi.TabIndex = 21
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(11, 232)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(888, 1)
        Me.Panel2.TabIndex = 299
        '
        'lblDescrTcor
        '
        Me.lblDescrTcor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTcor.AutoSize = True
        Me.lblDescrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTcor.Location = New System.Drawing.Point(572, 207)
        Me.lblDescrTcor.Name = "lblDescrTcor"
        Me.lblDescrTcor.Size = New System.Drawing.Size(91, 15)
        Me.lblDescrTcor.TabIndex = 298
        Me.lblDescrTcor.Text = "Descr. Corrente:"
        Me.lblDescrTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTcor
        '
        Me.txtDescrTcor.AccessibleDescription = "Descrição Potência Aparente"
        Me.txtDescrTcor.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTcor.Enabled = False
        Me.txtDescrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTcor.Location = New System.Drawing.Point(669, 203)
        Me.txtDescrTcor.MaxLength = 255
        Me.txtDescrTcor.Name = "txtDescrTcor"
        Me.txtDescrTcor.Size = New System.Drawing.Size(229, 23)
        Me.txtDescrTcor.TabIndex = 295
        '
        'lblCorrTcor
        '
        Me.lblCorrTcor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCorrTcor.AutoSize = True
        Me.lblCorrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrTcor.Location = New System.Drawing.Point(406, 207)
        Me.lblCorrTcor.Name = "lblCorrTcor"
        Me.lblCorrTcor.Size = New System.Drawing.Size(75, 15)
        Me.lblCorrTcor.TabIndex = 297
        Me.lblCorrTcor.Text = "Corrente (A):"
        Me.lblCorrTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCorrTcor
        '
        Me.txtCorrTcor.AccessibleDescription = "Potência Aparente (kVA)"
        Me.txtCorrTcor.BackColor = System.Drawing.SystemColors.Control
        Me.txtCorrTcor.Enabled = False
        Me.txtCorrTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorrTcor.Location = New System.Drawing.Point(487, 203)
        Me.txtCorrTcor.MaxLength = 255
        Me.txtCorrTcor.Name = "txtCorrTcor"
        Me.txtCorrTcor.Size = New System.Drawing.Size(70, 23)
        Me.txtCorrTcor.TabIndex = 293
        Me.txtCorrTcor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaCorrenteNominal
        '
        Me.btLocalizaCorrenteNominal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaCorrenteNominal.Image = My.Resources.Resources.search1
        Me.btLocalizaCorrenteNominal.Location = New System.Drawing.Point(283, 203)
        Me.btLocalizaCorrenteNominal.Name = "btLocalizaCorrenteNominal"
        Me.btLocalizaCorrenteNominal.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaCorrenteNominal.TabIndex = 19
        Me.btLocalizaCorrenteNominal.UseVisualStyleBackColor = True
        '
        'txtCodIdTcor
        '
        Me.txtCodIdTcor.AccessibleDescription = "Código Corrente Nominal "
        Me.txtCodIdTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTcor.Location = New System.Drawing.Point(211, 203)
        Me.txtCodIdTcor.MaxLength = 3
        Me.txtCodIdTcor.Name = "txtCodIdTcor"
        Me.txtCodIdTcor.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTcor.TabIndex = 18
        '
        'lblCodIdTcor
        '
        Me.lblCodIdTcor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTcor.AutoSize = True
        Me.lblCodIdTcor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTcor.Location = New System.Drawing.Point(58, 207)
        Me.lblCodIdTcor.Name = "lblCodIdTcor"
        Me.lblCodIdTcor.Size = New System.Drawing.Size(147, 15)
        Me.lblCodIdTcor.TabIndex = 296
        Me.lblCodIdTcor.Text = "Código Corrente Nominal:"
        Me.lblCodIdTcor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFasesTfascon
        '
        Me.lblFasesTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon.AutoSize = True
        Me.lblFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon.Location = New System.Drawing.Point(560, 178)
        Me.lblFasesTfascon.Name = "lblFasesTfascon"
        Me.lblFasesTfascon.Size = New System.Drawing.Size(103, 15)
        Me.lblFasesTfascon.TabIndex = 291
        Me.lblFasesTfascon.Text = "Quantidade Fases:"
        Me.lblFasesTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFasesTfascon
        '
        Me.txtFasesTfascon.AccessibleDescription = "Descrição Quant. Fases"
        Me.txtFasesTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon.Enabled = False
        Me.txtFasesTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon.Location = New System.Drawing.Point(669, 174)
        Me.txtFasesTfascon.MaxLength = 11
        Me.txtFasesTfascon.Name = "txtFasesTfascon"
        Me.txtFasesTfascon.Size = New System.Drawing.Size(229, 23)
        Me.txtFasesTfascon.TabIndex = 290
        Me.txtFasesTfascon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQuant_fiosTfascon
        '
        Me.lblQuant_fiosTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuant_fiosTfascon.AutoSize = True
        Me.lblQuant_fiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuant_fiosTfascon.Location = New System.Drawing.Point(385, 178)
        Me.lblQuant_fiosTfascon.Name = "lblQuant_fiosTfascon"
        Me.lblQuant_fiosTfascon.Size = New System.Drawing.Size(96, 15)
        Me.lblQuant_fiosTfascon.TabIndex = 289
        Me.lblQuant_fiosTfascon.Text = "Quantidade Fios:"
        Me.lblQuant_fiosTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTfascon
        '
        Me.lblCodIdTfascon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon.AutoSize = True
        Me.lblCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon.Location = New System.Drawing.Point(60, 178)
        Me.lblCodIdTfascon.Name = "lblCodIdTfascon"
        Me.lblCodIdTfascon.Size = New System.Drawing.Size(145, 15)
        Me.lblCodIdTfascon.TabIndex = 288
        Me.lblCodIdTfascon.Text = "Código Fases de Conexão:"
        Me.lblCodIdTfascon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtQuant_fiosTfascon
        '
        Me.txtQuant_fiosTfascon.AccessibleDescription = "Descrição Quant. Fios"
        Me.txtQuant_fiosTfascon.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuant_fiosTfascon.Enabled = False
        Me.txtQuant_fiosTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuant_fiosTfascon.Location = New System.Drawing.Point(487, 174)
        Me.txtQuant_fiosTfascon.MaxLength = 11
        Me.txtQuant_fiosTfascon.Name = "txtQuant_fiosTfascon"
        Me.txtQuant_fiosTfascon.Size = New System.Drawing.Size(70, 23)
        Me.txtQuant_fiosTfascon.TabIndex = 287
        Me.txtQuant_fiosTfascon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaFasesConexao
        '
        Me.btLocalizaFasesConexao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao.Location = New System.Drawing.Point(283, 174)
        Me.btLocalizaFasesConexao.Name = "btLocalizaFasesConexao"
        Me.btLocalizaFasesConexao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao.TabIndex = 16
        Me.btLocalizaFasesConexao.UseVisualStyleBackColor = True
        '
        'txtCodIdTfascon
        '
        Me.txtCodIdTfascon.AccessibleDescription = "Código Fases de Conexão"
        Me.txtCodIdTfascon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon.Location = New System.Drawing.Point(211, 174)
        Me.txtCodIdTfascon.MaxLength = 4
        Me.txtCodIdTfascon.Name = "txtCodIdTfascon"
        Me.txtCodIdTfascon.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon.TabIndex = 15
        '
        'lblDescrTmeiiso
        '
        Me.lblDescrTmeiiso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTmeiiso.AutoSize = True
        Me.lblDescrTmeiiso.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTmeiiso.Location = New System.Drawing.Point(346, 149)
        Me.lblDescrTmeiiso.Name = "lblDescrTmeiiso"
        Me.lblDescrTmeiiso.Size = New System.Drawing.Size(135, 15)
        Me.lblDescrTmeiiso.TabIndex = 284
        Me.lblDescrTmeiiso.Text = "Descrição Meio Isolante:"
        Me.lblDescrTmeiiso.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTmeiiso
        '
        Me.lblCodIdTmeiiso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTmeiiso.AutoSize = True
        Me.lblCodIdTmeiiso.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTmeiiso.Location = New System.Drawing.Point(82, 149)
        Me.lblCodIdTmeiiso.Name = "lblCodIdTmeiiso"
        Me.lblCodIdTmeiiso.Size = New System.Drawing.Size(123, 15)
        Me.lblCodIdTmeiiso.TabIndex = 283
        Me.lblCodIdTmeiiso.Text = "Código Meio Isolante:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblCodIdTmeiiso.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTmeiiso
        '
        Me.txtDescrTmeiiso.AccessibleDescription = ""
        Me.txtDescrTmeiiso.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTmeiiso.Enabled = False
        Me.txtDescrTmeiiso.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTmeiiso.Location = New System.Drawing.Point(487, 145)
        Me.txtDescrTmeiiso.MaxLength = 255
        Me.txtDescrTmeiiso.Name = "txtDescrTmeiiso"
        Me.txtDescrTmeiiso.Size = New System.Drawing.Size(411, 23)
        Me.txtDescrTmeiiso.TabIndex = 282
        '
        'btLocalizaMeioIsolante
        '
        Me.btLocalizaMeioIsolante.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaMeioIsolante.Image = My.Resources.Resources.search1
        Me.btLocalizaMeioIsolante.Location = New System.Drawing.Point(283, 145)
        Me.btLocalizaMeioIsolante.Name = "btLocalizaMeioIsolante"
        Me.btLocalizaMeioIsolante.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaMeioIsolante.TabIndex = 13
        Me.btLocalizaMeioIsolante.UseVisualStyleBackColor = True
        '
        'txtCodIdTmeiiso
        '
        Me.txtCodIdTmeiiso.AccessibleDescription = "Código Meio Isolante"
        Me.txtCodIdTmeiiso.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTmeiiso.Location = New System.Drawing.Point(211, 145)
        Me.txtCodIdTmeiiso.MaxLength = 2
        Me.txtCodIdTmeiiso.Name = "txtCodIdTmeiiso"
        Me.txtCodIdTmeiiso.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTmeiiso.TabIndex = 12
        '
        'lblDescrTcapelfu
        '
        Me.lblDescrTcapelfu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTcapelfu.AutoSize = True
        Me.lblDescrTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTcapelfu.Location = New System.Drawing.Point(362, 119)
        Me.lblDescrTcapelfu.Name = "lblDescrTcapelfu"
        Me.lblDescrTcapelfu.Size = New System.Drawing.Size(119, 15)
        Me.lblDescrTcapelfu.TabIndex = 279
        Me.lblDescrTcapelfu.Text = "Descrição Elo Fusível:"
        Me.lblDescrTcapelfu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCodIdTcapelfu
        '
        Me.lblCodIdTcapelfu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTcapelfu.AutoSize = True
        Me.lblCodIdTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTcapelfu.Location = New System.Drawing.Point(98, 120)
        Me.lblCodIdTcapelfu.Name = "lblCodIdTcapelfu"
        Me.lblCodIdTcapelfu.Size = New System.Drawing.Size(107, 15)
        Me.lblCodIdTcapelfu.TabIndex = 278
        Me.lblCodIdTcapelfu.Text = "Código Elo Fusível:"
        Me.lblCodIdTcapelfu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTcapelfu
        '
        Me.txtDescrTcapelfu.AccessibleDescription = ""
        Me.txtDescrTcapelfu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTcapelfu.Enabled = False
        Me.txtDescrTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTcapelfu.Location = New System.Drawing.Point(487, 116)
        Me.txtDescrTcapelfu.MaxLength = 255
        Me.txtDescrTcapelfu.Name = "txtDescrTcapelfu"
        Me.txtDescrTcapelfu.Size = New System.Drawing.Size(411, 23)
        Me.txtDescrTcapelfu.TabIndex = 277
        '
        'btLocalizaEloFusivel
        '
        Me.btLocalizaEloFusivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaEloFusivel.Image = My.Resources.Resources.search1
        Me.btLocalizaEloFusivel.Location = New System.Drawing.Point(283, 116)
        Me.btLocalizaEloFusivel.Name = "btLocalizaEloFusivel"
        Me.btLocalizaEloFusivel.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaEloFusivel.TabIndex = 10
        Me.btLocalizaEloFusivel.UseVisualStyleBackColor = True
        '
        'txtCodIdTcapelfu
        '
        Me.txtCodIdTcapelfu.AccessibleDescription = "Código Elo Fusível"
        Me.txtCodIdTcapelfu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTcapelfu.Location = New System.Drawing.Point(211, 116)
        Me.txtCodIdTcapelfu.MaxLength = 5
        Me.txtCodIdTcapelfu.Name = "txtCodIdTcapelfu"
        Me.txtCodIdTcapelfu.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTcapelfu.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(11, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(888, 1)
        Me.Panel1.TabIndex = 274
        '
        'lblDescrTclaten
        '
        Me.lblDescrTclaten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTclaten.AutoSize = True
        Me.lblDescrTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTclaten.Location = New System.Drawing.Point(566, 91)
        Me.lblDescrTclaten.Name = "lblDescrTclaten"
        Me.lblDescrTclaten.Size = New System.Drawing.Size(97, 15)
        Me.lblDescrTclaten.TabIndex = 172
        Me.lblDescrTclaten.Text = "Descrição Classe:"
        Me.lblDescrTclaten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescrTclaten
        '
        Me.txtDescrTclaten.AccessibleDescription = "Descrição Classe Tensão"
        Me.txtDescrTclaten.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTclaten.Enabled = False
        Me.txtDescrTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTclaten.Location = New System.Drawing.Point(669, 87)
        Me.txtDescrTclaten.MaxLength = 255
        Me.txtDescrTclaten.Name = "txtDescrTclaten"
        Me.txtDescrTclaten.Size = New System.Drawing.Size(229, 23)
        Me.txtDescrTclaten.TabIndex = 169
        '
        'lblTenTclaten
        '
        Me.lblTenTclaten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTenTclaten.AutoSize = True
        Me.lblTenTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTenTclaten.Location = New System.Drawing.Point(379, 91)
        Me.lblTenTclaten.Name = "lblTenTclaten"
        Me.lblTenTclaten.Size = New System.Drawing.Size(102, 15)
        Me.lblTenTclaten.TabIndex = 171
        Me.lblTenTclaten.Text = "Classe Tensão (V):"
        Me.lblTenTclaten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTenTclaten
        '
        Me.txtTenTclaten.AccessibleDescription = "Classe Tensão (V)"
        Me.txtTenTclaten.BackColor = System.Drawing.SystemColors.Control
        Me.txtTenTclaten.Enabled = False
        Me.txtTenTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTenTclaten.Location = New System.Drawing.Point(487, 87)
        Me.txtTenTclaten.MaxLength = 11
        Me.txtTenTclaten.Name = "txtTenTclaten"
        Me.txtTenTclaten.Size = New System.Drawing.Size(70, 23)
        Me.txtTenTclaten.TabIndex = 167
        Me.txtTenTclaten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btLocalizaClasseTensao
        '
        Me.btLocalizaClasseTensao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaClasseTensao.Image = My.Resources.Resources.search1
        Me.btLocalizaClasseTensao.Location = New System.Drawing.Point(283, 87)
        Me.btLocalizaClasseTensao.Name = "btLocalizaClasseTensao"
        Me.btLocalizaClasseTensao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaClasseTensao.TabIndex = 7
        Me.btLocalizaClasseTensao.UseVisualStyleBackColor = True
        '
        'txtCodIdTclaten
        '
        Me.txtCodIdTclaten.AccessibleDescription = "Código Classe Tensão"
        Me.txtCodIdTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTclaten.Location = New System.Drawing.Point(211, 87)
        Me.txtCodIdTclaten.MaxLength = 2
        Me.txtCodIdTclaten.Name = "txtCodIdTclaten"
        Me.txtCodIdTclaten.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTclaten.TabIndex = 6
        '
        'lblCodIdTclaten
        '
        Me.lblCodIdTclaten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTclaten.AutoSize = True
        Me.lblCodIdTclaten.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTclaten.Location = New System.Drawing.Point(79, 91)
        Me.lblCodIdTclaten.Name = "lblCodIdTclaten"
        Me.lblCodIdTclaten.Size = New System.Drawing.Size(126, 15)
        Me.lblCodIdTclaten.TabIndex = 170
        Me.lblCodIdTclaten.Text = "Código Classe Tensão:"
        Me.lblCodIdTclaten.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPac_2
        '
        Me.lblPac_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPac_2.AutoSize = True
        Me.lblPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_2.Location = New System.Drawing.Point(287, 55)
        Me.lblPac_2.Name = "lblPac_2"
        Me.lblPac_2.Size = New System.Drawing.Size(194, 15)
        Me.lblPac_2.TabIndex = 31
        Me.lblPac_2.Text = "Ponto Acoplam. Comum Elétrico 2:"
        Me.lblPac_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_2
        '
        Me.txtPac_2.AccessibleDescription = "Ponto Acoplam. Comum Elétrico 2"
        Me.txtPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_2.Location = New System.Drawing.Point(487, 51)
        Me.txtPac_2.MaxLength = 20
        Me.txtPac_2.Name = "txtPac_2"
        Me.txtPac_2.Size = New System.Drawing.Size(70, 23)
        Me.txtPac_2.TabIndex = 4
        '
        'lblPac_1
        '
        Me.lblPac_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPac_1.AutoSize = True
        Me.lblPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_1.Location = New System.Drawing.Point(11, 55)
        Me.lblPac_1.Name = "lblPac_1"
        Me.lblPac_1.Size = New System.Drawing.Size(194, 15)
        Me.lblPac_1.TabIndex = 30
        Me.lblPac_1.Text = "Ponto Acoplam. Comum Elétrico 1:"
        Me.lblPac_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPac_1
        '
        Me.txtPac_1.AccessibleDescription = "Ponto Acoplam. Comum Elétrico 1"
        Me.txtPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_1.Location = New System.Drawing.Point(211, 51)
        Me.txtPac_1.MaxLength = 20
        Me.txtPac_1.Name = "txtPac_1"
        Me.txtPac_1.Size = New System.Drawing.Size(70, 23)
        Me.txtPac_1.TabIndex = 3
        '
        'txtDist
        '
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(487, 22)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(411, 23)
        Me.txtDist.TabIndex = 2
        '
        'lblDist
        '
        Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(348, 26)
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
        Me.lblCod_id.Location = New System.Drawing.Point(86, 26)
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
        Me.txtCod_id.Location = New System.Drawing.Point(211, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
        Me.txtCod_id.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(860, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 277
        Me.txtId.TabStop = False
        '
        'frmCadastroEquipSeccionador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 462)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroEquipSeccionador"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro - Equipamento Seccionador"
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
    Friend WithEvents lblPac_2 As System.Windows.Forms.Label
    Friend WithEvents txtPac_2 As System.Windows.Forms.TextBox
    Friend WithEvents lblPac_1 As System.Windows.Forms.Label
    Friend WithEvents txtPac_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDist As System.Windows.Forms.TextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents lblCod_id As System.Windows.Forms.Label
    Friend WithEvents txtCod_id As System.Windows.Forms.TextBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents lblDescrTclaten As System.Windows.Forms.Label
    Friend WithEvents txtDescrTclaten As System.Windows.Forms.TextBox
    Friend WithEvents lblTenTclaten As System.Windows.Forms.Label
    Friend WithEvents txtTenTclaten As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaClasseTensao As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTclaten As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdTclaten As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDescrTcapelfu As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTcapelfu As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcapelfu As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaEloFusivel As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcapelfu As System.Windows.Forms.TextBox
    Friend WithEvents lblDescrTmeiiso As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTmeiiso As System.Windows.Forms.Label
    Friend WithEvents txtDescrTmeiiso As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaMeioIsolante As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTmeiiso As System.Windows.Forms.TextBox
    Friend WithEvents lblFasesTfascon As System.Windows.Forms.Label
    Friend WithEvents txtFasesTfascon As System.Windows.Forms.TextBox
    Friend WithEvents lblQuant_fiosTfascon As System.Windows.Forms.Label
    Friend WithEvents lblCodIdTfascon As System.Windows.Forms.Label
    Friend WithEvents txtQuant_fiosTfascon As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaFasesConexao As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTfascon As System.Windows.Forms.TextBox
    Friend WithEvents lblDescrTcor As System.Windows.Forms.Label
    Friend WithEvents txtDescrTcor As System.Windows.Forms.TextBox
    Friend WithEvents lblCorrTcor As System.Windows.Forms.Label
    Friend WithEvents txtCorrTcor As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaCorrenteNominal As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTcor As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdTcor As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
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
    Friend WithEvents lblDat_imo As System.Windows.Forms.Label
    Friend WithEvents dtpDat_imo As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDescrTsitcont As System.Windows.Forms.Label
    Friend WithEvents txtDescrTsitcont As System.Windows.Forms.TextBox
    Friend WithEvents btLocalizaSituacaoContabil As System.Windows.Forms.Button
    Friend WithEvents txtCodIdTsitcont As System.Windows.Forms.TextBox
    Friend WithEvents lblCodIdTsitcont As System.Windows.Forms.Label
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents chkAber_crg As System.Windows.Forms.CheckBox
    Friend WithEvents btLimparSituacaoContabil As System.Windows.Forms.Button
    Friend WithEvents btLimparCorrenteNominal As System.Windows.Forms.Button
    Friend WithEvents btLimparFasesConexao As System.Windows.Forms.Button
    Friend WithEvents btLimparMeioIsolante As System.Windows.Forms.Button
    Friend WithEvents btLimparEloFusivel As System.Windows.Forms.Button
    Friend WithEvents btLimparClasseTensao As System.Windows.Forms.Button
    Friend WithEvents txtIdTclaten As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcapelfu As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTmeiiso As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTfascon As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTcor As System.Windows.Forms.TextBox
    Friend WithEvents txtIdTsitcont As System.Windows.Forms.TextBox
End Class
