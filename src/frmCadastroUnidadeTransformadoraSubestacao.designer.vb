Partial Class frmCadastroUnidadeTransformadoraSubestacao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado utilizando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroUnidadeTransformadoraSubestacao))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btNovo = New System.Windows.Forms.ToolStripButton
        Me.btSalvar = New System.Windows.Forms.ToolStripButton
        Me.btExcluir = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btPesquisar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btFechar = New System.Windows.Forms.ToolStripButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtIdTfascon_p = New System.Windows.Forms.TextBox
        Me.lblFasesTfascon_p = New System.Windows.Forms.Label
        Me.txtFasesTfascon_p = New System.Windows.Forms.TextBox
        Me.lblQuantFiosTfascon_p = New System.Windows.Forms.Label
        Me.txtQuantFiosTfascon_p = New System.Windows.Forms.TextBox
        Me.btLimparFasesConexao_p = New System.Windows.Forms.Button
        Me.lblCodIdTfascon_p = New System.Windows.Forms.Label
        Me.btLocalizaFasesConexao_p = New System.Windows.Forms.Button
        Me.txtCodIdTfascon_p = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btLimparFasesConexao_s = New System.Windows.Forms.Button
        Me.lblFasesTfascon_s = New System.Windows.Forms.Label
        Me.txtFasesTfascon_s = New System.Windows.Forms.TextBox
        Me.lblQuantFiosTfascon_s = New System.Windows.Forms.Label
        Me.lblCodIdTfascon_s = New System.Windows.Forms.Label
        Me.txtQuantFiosTfascon_s = New System.Windows.Forms.TextBox
        Me.btLocalizaFasesConexao_s = New System.Windows.Forms.Button
        Me.txtCodIdTfascon_s = New System.Windows.Forms.TextBox
        Me.txtIdTfascon_s = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.txtIdTfascon_t = New System.Windows.Forms.TextBox
        Me.btLimparFasesConexao_t = New System.Windows.Forms.Button
        Me.lblFasesTfascon_t = New System.Windows.Forms.Label
        Me.txtFasesTfascon_t = New System.Windows.Forms.TextBox
        Me.lblQuantFiosTfascon_t = New System.Windows.Forms.Label
        Me.lblCodIdTfascon_t = New System.Windows.Forms.Label
        Me.txtQuantFiosTfascon_t = New System.Windows.Forms.TextBox
        Me.btLocalizaFasesConexao_t = New System.Windows.Forms.Button
        Me.txtCodIdTfascon_t = New System.Windows.Forms.TextBox
        Me.txtDescr = New System.Windows.Forms.TextBox
        Me.lblDescr = New System.Windows.Forms.Label
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txtEnes_01 = New System.Windows.Forms.TextBox
        Me.txtEnes_10 = New System.Windows.Forms.TextBox
        Me.lblEne_p_09 = New System.Windows.Forms.Label
        Me.txtEnes_04 = New System.Windows.Forms.TextBox
        Me.lblEne_p_08 = New System.Windows.Forms.Label
        Me.txtEnes_09 = New System.Windows.Forms.TextBox
        Me.lblEne_p_04 = New System.Windows.Forms.Label
        Me.lblEne_p_10 = New System.Windows.Forms.Label
        Me.lblEne_p_05 = New System.Windows.Forms.Label
        Me.txtEnes_03 = New System.Windows.Forms.TextBox
        Me.txtEnes_08 = New System.Windows.Forms.TextBox
        Me.lblEne_p_11 = New System.Windows.Forms.Label
        Me.lblEne_p_03 = New System.Windows.Forms.Label
        Me.lblEne_p_01 = New System.Windows.Forms.Label
        Me.txtEnes_11 = New System.Windows.Forms.TextBox
        Me.txtEnes_02 = New System.Windows.Forms.TextBox
        Me.txtEnes_05 = New System.Windows.Forms.TextBox
        Me.lblEne_p_12 = New System.Windows.Forms.Label
        Me.txtEnes_07 = New System.Windows.Forms.TextBox
        Me.lblEne_p_06 = New System.Windows.Forms.Label
        Me.txtEnes_12 = New System.Windows.Forms.TextBox
        Me.lblEne_p_02 = New System.Windows.Forms.Label
        Me.txtEnes_06 = New System.Windows.Forms.TextBox
        Me.lblEne_p_07 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.txtEnet_01 = New System.Windows.Forms.TextBox
        Me.txtEnet_10 = New System.Windows.Forms.TextBox
        Me.lblEne_f_09 = New System.Windows.Forms.Label
        Me.txtEnet_04 = New System.Windows.Forms.TextBox
        Me.lblEne_f_08 = New System.Windows.Forms.Label
        Me.txtEnet_09 = New System.Windows.Forms.TextBox
        Me.lblEne_f_04 = New System.Windows.Forms.Label
        Me.lblEne_f_10 = New System.Windows.Forms.Label
        Me.lblEne_f_05 = New System.Windows.Forms.Label
        Me.txtEnet_03 = New System.Windows.Forms.TextBox
        Me.txtEnet_08 = New System.Windows.Forms.TextBox
        Me.lblEne_f_11 = New System.Windows.Forms.Label
        Me.lblEne_f_03 = New System.Windows.Forms.Label
        Me.lblEne_f_01 = New System.Windows.Forms.Label
        Me.txtEnet_11 = New System.Windows.Forms.TextBox
        Me.txtEnet_02 = New System.Windows.Forms.TextBox
        Me.txtEnet_05 = New System.Windows.Forms.TextBox
        Me.lblEne_f_12 = New System.Windows.Forms.Label
        Me.txtEnet_07 = New System.Windows.Forms.TextBox
        Me.lblEne_f_06 = New System.Windows.Forms.Label
        Me.txtEnet_12 = New System.Windows.Forms.TextBox
        Me.lblEne_f_02 = New System.Windows.Forms.Label
        Me.txtEnet_06 = New System.Windows.Forms.TextBox
        Me.lblEne_f_07 = New System.Windows.Forms.Label
        Me.txtMun = New System.Windows.Forms.TextBox
        Me.lblMun = New System.Windows.Forms.Label
        Me.lblDat_con = New System.Windows.Forms.Label
        Me.dtpDat_con = New System.Windows.Forms.DateTimePicker
        Me.chkBanc = New System.Windows.Forms.CheckBox
        Me.txtPer_tot = New System.Windows.Forms.TextBox
        Me.lblPer_tot = New System.Windows.Forms.Label
        Me.txtPer_fer = New System.Windows.Forms.TextBox
        Me.lblPer_fer = New System.Windows.Forms.Label
        Me.txtPot_f02 = New System.Windows.Forms.TextBox
        Me.lblPot_f02 = New System.Windows.Forms.Label
        Me.txtPot_f01 = New System.Windows.Forms.TextBox
        Me.lblPot_f01 = New System.Windows.Forms.Label
        Me.txtPot_nom = New System.Windows.Forms.TextBox
        Me.lblPot_nom = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtIdTalcprd = New System.Windows.Forms.TextBox
        Me.btLimparNivelAlocacaoPerdas = New System.Windows.Forms.Button
        Me.lblDescrTalcprd = New System.Windows.Forms.Label
        Me.lblCodIdTalcprd = New System.Windows.Forms.Label
        Me.txtDescrTalcprd = New System.Windows.Forms.TextBox
        Me.btLocalizaNivelAlocacaoPerdas = New System.Windows.Forms.Button
        Me.txtCodIdTalcprd = New System.Windows.Forms.TextBox
        Me.txtIdTtranf = New System.Windows.Forms.TextBox
        Me.btLimparTipoTransformador = New System.Windows.Forms.Button
        Me.lblDescrTtranf = New System.Windows.Forms.Label
        Me.lblCodIdTtranf = New System.Windows.Forms.Label
        Me.txtDescrTtranf = New System.Windows.Forms.TextBox
        Me.btLocalizaTipoTransformador = New System.Windows.Forms.Button
        Me.txtCodIdTtranf = New System.Windows.Forms.TextBox
        Me.txtIdConj = New System.Windows.Forms.TextBox
        Me.btLimparConjunto = New System.Windows.Forms.Button
        Me.chkSistInteConj = New System.Windows.Forms.CheckBox
        Me.chkSistSsubtConj = New System.Windows.Forms.CheckBox
        Me.lblNomConj = New System.Windows.Forms.Label
        Me.lblCodIdConj = New System.Windows.Forms.Label
        Me.txtNomConj = New System.Windows.Forms.TextBox
        Me.btLocalizaConjunto = New System.Windows.Forms.Button
        Me.txtCodIdConj = New System.Windows.Forms.TextBox
        Me.txtIdTare = New System.Windows.Forms.TextBox
        Me.txtIdTpos = New System.Windows.Forms.TextBox
        Me.btLimparAreaLocalizacao = New System.Windows.Forms.Button
        Me.lblDescrTare = New System.Windows.Forms.Label
        Me.lblCodIdTare = New System.Windows.Forms.Label
        Me.txtDescrTare = New System.Windows.Forms.TextBox
        Me.btLocalizaAreaLocalizacao = New System.Windows.Forms.Button
        Me.txtCodIdTare = New System.Windows.Forms.TextBox
        Me.btLimparPosse = New System.Windows.Forms.Button
        Me.lblDescrTpos = New System.Windows.Forms.Label
        Me.lblCodIdTpos = New System.Windows.Forms.Label
        Me.txtDescrTpos = New System.Windows.Forms.TextBox
        Me.btLocalizaPosse = New System.Windows.Forms.Button
        Me.txtCodIdTpos = New System.Windows.Forms.TextBox
        Me.txtIdTsitati = New System.Windows.Forms.TextBox
        Me.txtIdTuni = New System.Windows.Forms.TextBox
        Me.btLimparTipoUnidade = New System.Windows.Forms.Button
        Me.lblDescrTuni = New System.Windows.Forms.Label
        Me.txtDescrTuni = New System.Windows.Forms.TextBox
        Me.lblUnidadeTuni = New System.Windows.Forms.Label
        Me.lblCodIdTuni = New System.Windows.Forms.Label
        Me.txtUnidadeTuni = New System.Windows.Forms.TextBox
        Me.btLocalizaTipoUnidade = New System.Windows.Forms.Button
        Me.txtCodIdTuni = New System.Windows.Forms.TextBox
        Me.btLimparSituacaoAtivacao = New System.Windows.Forms.Button
        Me.lblDescrTsitati = New System.Windows.Forms.Label
        Me.lblCodIdTsitati = New System.Windows.Forms.Label
        Me.txtDescrTsitati = New System.Windows.Forms.TextBox
        Me.btLocalizaSituacaoAtivacao = New System.Windows.Forms.Button
        Me.txtCodIdTsitati = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btLimparBarramento3 = New System.Windows.Forms.Button
        Me.lblCodIdBar_3 = New System.Windows.Forms.Label
        Me.btLocalizaBarramento3 = New System.Windows.Forms.Button
        Me.txtCodIdBar_3 = New System.Windows.Forms.TextBox
        Me.btLimparBarramento2 = New System.Windows.Forms.Button
        Me.lblCodIdBar_2 = New System.Windows.Forms.Label
        Me.btLocalizaBarramento2 = New System.Windows.Forms.Button
        Me.txtCodIdBar_2 = New System.Windows.Forms.TextBox
        Me.txtIdBar_1 = New System.Windows.Forms.TextBox
        Me.txtIdBar_2 = New System.Windows.Forms.TextBox
        Me.txtIdBar_3 = New System.Windows.Forms.TextBox
        Me.btLimparBarramento1 = New System.Windows.Forms.Button
        Me.lblCodIdBar_1 = New System.Windows.Forms.Label
        Me.btLocalizaBarramento1 = New System.Windows.Forms.Button
        Me.txtCodIdBar_1 = New System.Windows.Forms.TextBox
        Me.txtIdSub = New System.Windows.Forms.TextBox
        Me.btLimparSubestacao = New System.Windows.Forms.Button
        Me.lblNomSub = New System.Windows.Forms.Label
        Me.lblCodIdSub = New System.Windows.Forms.Label
        Me.txtNomSub = New System.Windows.Forms.TextBox
        Me.btLocalizaSubestacao = New System.Windows.Forms.Button
        Me.txtCodIdSub = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtPac_3 = New System.Windows.Forms.TextBox
        Me.lblPac_3 = New System.Windows.Forms.Label
        Me.txtPac_2 = New System.Windows.Forms.TextBox
        Me.lblPac_2 = New System.Windows.Forms.Label
        Me.txtPac_1 = New System.Windows.Forms.TextBox
        Me.lblPac_1 = New System.Windows.Forms.Label
        Me.txtDist = New System.Windows.Forms.TextBox
        Me.lblDist = New System.Windows.Forms.Label
        Me.lblCod_id = New System.Windows.Forms.Label
        Me.txtCod_id = New System.Windows.Forms.TextBox
        Me.txtId = New System.Windows.Forms.TextBox
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        'ToolStrip1
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNovo, Me.btSalvar, Me.btExcluir, Me.ToolStripSeparator1, Me.btPesquisar, Me.ToolStripSeparator2, Me.btFechar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(969, 54)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        'btNovo
        Me.btNovo.Image = My.Resources.Resources.add
        Me.btNovo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btNovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btNovo.Name = "btNovo"
        Me.btNovo.Size = New System.Drawing.Size(40, 51)
        Me.btNovo.Text = "&Novo"
        Me.btNovo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'btSalvar
        Me.btSalvar.Image = My.Resources.Resources.accept
        Me.btSalvar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btSalvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btSalvar.Name = "btSalvar"
        Me.btSalvar.Size = New System.Drawing.Size(42, 51)
        Me.btSalvar.Text = "&Salvar"
        Me.btSalvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'btExcluir
        Me.btExcluir.Image = My.Resources.Resources.remove
        Me.btExcluir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btExcluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btExcluir.Name = "btExcluir"
        Me.btExcluir.Size = New System.Drawing.Size(45, 51)
        Me.btExcluir.Text = "&Excluir"
        Me.btExcluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 54)
        'btPesquisar
        Me.btPesquisar.Image = My.Resources.Resources.search
        Me.btPesquisar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btPesquisar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btPesquisar.Name = "btPesquisar"
        Me.btPesquisar.Size = New System.Drawing.Size(61, 51)
        Me.btPesquisar.Text = "&Localizar"
        Me.btPesquisar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 54)
        'btFechar
        Me.btFechar.Image = My.Resources.Resources.home
        Me.btFechar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btFechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btFechar.Name = "btFechar"
        Me.btFechar.Size = New System.Drawing.Size(46, 51)
        Me.btFechar.Text = "&Fechar"
        Me.btFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'GroupBox1
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Controls.Add(Me.txtDescr)
        Me.GroupBox1.Controls.Add(Me.lblDescr)
        Me.GroupBox1.Controls.Add(Me.TabControl2)
        Me.GroupBox1.Controls.Add(Me.txtMun)
        Me.GroupBox1.Controls.Add(Me.lblMun)
        Me.GroupBox1.Controls.Add(Me.lblDat_con)
        Me.GroupBox1.Controls.Add(Me.dtpDat_con)
        Me.GroupBox1.Controls.Add(Me.chkBanc)
        Me.GroupBox1.Controls.Add(Me.txtPer_tot)
        Me.GroupBox1.Controls.Add(Me.lblPer_tot)
        Me.GroupBox1.Controls.Add(Me.txtPer_fer)
        Me.GroupBox1.Controls.Add(Me.lblPer_fer)
        Me.GroupBox1.Controls.Add(Me.txtPot_f02)
        Me.GroupBox1.Controls.Add(Me.lblPot_f02)
        Me.GroupBox1.Controls.Add(Me.txtPot_f01)
        Me.GroupBox1.Controls.Add(Me.lblPot_f01)
        Me.GroupBox1.Controls.Add(Me.txtPot_nom)
        Me.GroupBox1.Controls.Add(Me.lblPot_nom)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.txtIdTalcprd)
        Me.GroupBox1.Controls.Add(Me.btLimparNivelAlocacaoPerdas)
        Me.GroupBox1.Controls.Add(Me.lblDescrTalcprd)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTalcprd)
        Me.GroupBox1.Controls.Add(Me.txtDescrTalcprd)
        Me.GroupBox1.Controls.Add(Me.btLocalizaNivelAlocacaoPerdas)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTalcprd)
        Me.GroupBox1.Controls.Add(Me.txtIdTtranf)
        Me.GroupBox1.Controls.Add(Me.btLimparTipoTransformador)
        Me.GroupBox1.Controls.Add(Me.lblDescrTtranf)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTtranf)
        Me.GroupBox1.Controls.Add(Me.txtDescrTtranf)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTipoTransformador)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTtranf)
        Me.GroupBox1.Controls.Add(Me.txtIdConj)
        Me.GroupBox1.Controls.Add(Me.btLimparConjunto)
        Me.GroupBox1.Controls.Add(Me.chkSistInteConj)
        Me.GroupBox1.Controls.Add(Me.chkSistSsubtConj)
        Me.GroupBox1.Controls.Add(Me.lblNomConj)
        Me.GroupBox1.Controls.Add(Me.lblCodIdConj)
        Me.GroupBox1.Controls.Add(Me.txtNomConj)
        Me.GroupBox1.Controls.Add(Me.btLocalizaConjunto)
        Me.GroupBox1.Controls.Add(Me.txtCodIdConj)
        Me.GroupBox1.Controls.Add(Me.txtIdTare)
        Me.GroupBox1.Controls.Add(Me.txtIdTpos)
        Me.GroupBox1.Controls.Add(Me.btLimparAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTare)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTare)
        Me.GroupBox1.Controls.Add(Me.txtDescrTare)
        Me.GroupBox1.Controls.Add(Me.btLocalizaAreaLocalizacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTare)
        Me.GroupBox1.Controls.Add(Me.btLimparPosse)
        Me.GroupBox1.Controls.Add(Me.lblDescrTpos)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.txtDescrTpos)
        Me.GroupBox1.Controls.Add(Me.btLocalizaPosse)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTpos)
        Me.GroupBox1.Controls.Add(Me.txtIdTsitati)
        Me.GroupBox1.Controls.Add(Me.txtIdTuni)
        Me.GroupBox1.Controls.Add(Me.btLimparTipoUnidade)
        Me.GroupBox1.Controls.Add(Me.lblDescrTuni)
        Me.GroupBox1.Controls.Add(Me.txtDescrTuni)
        Me.GroupBox1.Controls.Add(Me.lblUnidadeTuni)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTuni)
        Me.GroupBox1.Controls.Add(Me.txtUnidadeTuni)
        Me.GroupBox1.Controls.Add(Me.btLocalizaTipoUnidade)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTuni)
        Me.GroupBox1.Controls.Add(Me.btLimparSituacaoAtivacao)
        Me.GroupBox1.Controls.Add(Me.lblDescrTsitati)
        Me.GroupBox1.Controls.Add(Me.lblCodIdTsitati)
        Me.GroupBox1.Controls.Add(Me.txtDescrTsitati)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSituacaoAtivacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdTsitati)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.btLimparBarramento3)
        Me.GroupBox1.Controls.Add(Me.lblCodIdBar_3)
        Me.GroupBox1.Controls.Add(Me.btLocalizaBarramento3)
        Me.GroupBox1.Controls.Add(Me.txtCodIdBar_3)
        Me.GroupBox1.Controls.Add(Me.btLimparBarramento2)
        Me.GroupBox1.Controls.Add(Me.lblCodIdBar_2)
        Me.GroupBox1.Controls.Add(Me.btLocalizaBarramento2)
        Me.GroupBox1.Controls.Add(Me.txtCodIdBar_2)
        Me.GroupBox1.Controls.Add(Me.txtIdBar_1)
        Me.GroupBox1.Controls.Add(Me.txtIdBar_2)
        Me.GroupBox1.Controls.Add(Me.txtIdBar_3)
        Me.GroupBox1.Controls.Add(Me.btLimparBarramento1)
        Me.GroupBox1.Controls.Add(Me.lblCodIdBar_1)
        Me.GroupBox1.Controls.Add(Me.btLocalizaBarramento1)
        Me.GroupBox1.Controls.Add(Me.txtCodIdBar_1)
        Me.GroupBox1.Controls.Add(Me.txtIdSub)
        Me.GroupBox1.Controls.Add(Me.btLimparSubestacao)
        Me.GroupBox1.Controls.Add(Me.lblNomSub)
        Me.GroupBox1.Controls.Add(Me.lblCodIdSub)
        Me.GroupBox1.Controls.Add(Me.txtNomSub)
        Me.GroupBox1.Controls.Add(Me.btLocalizaSubestacao)
        Me.GroupBox1.Controls.Add(Me.txtCodIdSub)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.txtPac_3)
        Me.GroupBox1.Controls.Add(Me.lblPac_3)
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
        Me.GroupBox1.Size = New System.Drawing.Size(945, 656)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados - Unidade Transformadora de Subestação"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(16, 355)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(917, 65)
        Me.TabControl1.TabIndex = 39
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.txtIdTfascon_p)
        Me.TabPage1.Controls.Add(Me.lblFasesTfascon_p)
        Me.TabPage1.Controls.Add(Me.txtFasesTfascon_p)
        Me.TabPage1.Controls.Add(Me.lblQuantFiosTfascon_p)
        Me.TabPage1.Controls.Add(Me.txtQuantFiosTfascon_p)
        Me.TabPage1.Controls.Add(Me.btLimparFasesConexao_p)
        Me.TabPage1.Controls.Add(Me.lblCodIdTfascon_p)
        Me.TabPage1.Controls.Add(Me.btLocalizaFasesConexao_p)
        Me.TabPage1.Controls.Add(Me.txtCodIdTfascon_p)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(909, 37)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Fases Conexão Primária"
        'txtIdTfascon_p
        Me.txtIdTfascon_p.Enabled = False
        Me.txtIdTfascon_p.Location = New System.Drawing.Point(915, 7)
        Me.txtIdTfascon_p.Name = "txtIdTfascon_p"
        Me.txtIdTfascon_p.ReadOnly = True
        Me.txtIdTfascon_p.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon_p.TabIndex = 541
        Me.txtIdTfascon_p.TabStop = False
        Me.txtIdTfascon_p.Visible = False
        'lblFasesTfascon_p
        Me.lblFasesTfascon_p.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon_p.AutoSize = True
        Me.lblFasesTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon_p.Location = New System.Drawing.Point(591, 10)
        Me.lblFasesTfascon_p.Name = "lblFasesTfascon_p"
        Me.lblFasesTfascon_p.Size = New System.Drawing.Size(77, 15)
        Me.lblFasesTfascon_p.TabIndex = 540
        Me.lblFasesTfascon_p.Text = "Quant. Fases:"
        Me.lblFasesTfascon_p.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtFasesTfascon_p
        Me.txtFasesTfascon_p.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon_p.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon_p.Enabled = False
        Me.txtFasesTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon_p.Location = New System.Drawing.Point(674, 6)
        Me.txtFasesTfascon_p.MaxLength = 11
        Me.txtFasesTfascon_p.Name = "txtFasesTfascon_p"
        Me.txtFasesTfascon_p.Size = New System.Drawing.Size(229, 23)
        Me.txtFasesTfascon_p.TabIndex = 539
        'lblQuantFiosTfascon_p
        Me.lblQuantFiosTfascon_p.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuantFiosTfascon_p.AutoSize = True
        Me.lblQuantFiosTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantFiosTfascon_p.Location = New System.Drawing.Point(349, 10)
        Me.lblQuantFiosTfascon_p.Name = "lblQuantFiosTfascon_p"
        Me.lblQuantFiosTfascon_p.Size = New System.Drawing.Size(96, 15)
        Me.lblQuantFiosTfascon_p.TabIndex = 538
        Me.lblQuantFiosTfascon_p.Text = "Quantidade Fios:"
        Me.lblQuantFiosTfascon_p.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtQuantFiosTfascon_p
        Me.txtQuantFiosTfascon_p.AccessibleDescription = "Quantidade Fios"
        Me.txtQuantFiosTfascon_p.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuantFiosTfascon_p.Enabled = False
        Me.txtQuantFiosTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantFiosTfascon_p.Location = New System.Drawing.Point(451, 6)
        Me.txtQuantFiosTfascon_p.MaxLength = 11
        Me.txtQuantFiosTfascon_p.Name = "txtQuantFiosTfascon_p"
        Me.txtQuantFiosTfascon_p.Size = New System.Drawing.Size(119, 23)
        Me.txtQuantFiosTfascon_p.TabIndex = 537
        'btLimparFasesConexao_p
        Me.btLimparFasesConexao_p.Image = CType(resources.GetObject("btLimparFasesConexao_p.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao_p.Location = New System.Drawing.Point(277, 6)
        Me.btLimparFasesConexao_p.Name = "btLimparFasesConexao_p"
        Me.btLimparFasesConexao_p.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao_p.TabIndex = 3
        Me.btLimparFasesConexao_p.UseVisualStyleBackColor = True
        'lblCodIdTfascon_p
        Me.lblCodIdTfascon_p.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon_p.AutoSize = True
        Me.lblCodIdTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon_p.Location = New System.Drawing.Point(46, 10)
        Me.lblCodIdTfascon_p.Name = "lblCodIdTfascon_p"
        Me.lblCodIdTfascon_p.Size = New System.Drawing.Size(129, 15)
        Me.lblCodIdTfascon_p.TabIndex = 528
        Me.lblCodIdTfascon_p.Text = "Código Fases Conexão:"
        Me.lblCodIdTfascon_p.TextAlign = System.Drawing.ContentAlignment.TopRight
        'btLocalizaFasesConexao_p
        Me.btLocalizaFasesConexao_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao_p.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao_p.Location = New System.Drawing.Point(254, 6)
        Me.btLocalizaFasesConexao_p.Name = "btLocalizaFasesConexao_p"
        Me.btLocalizaFasesConexao_p.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao_p.TabIndex = 2
        Me.btLocalizaFasesConexao_p.UseVisualStyleBackColor = True
        'txtCodIdTfascon_p
        Me.txtCodIdTfascon_p.AccessibleDescription = "Código Fases Conexão Primária"
        Me.txtCodIdTfascon_p.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon_p.Location = New System.Drawing.Point(181, 6)
        Me.txtCodIdTfascon_p.MaxLength = 4
        Me.txtCodIdTfascon_p.Name = "txtCodIdTfascon_p"
        Me.txtCodIdTfascon_p.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon_p.TabIndex = 1
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.btLimparFasesConexao_s)
        Me.TabPage2.Controls.Add(Me.lblFasesTfascon_s)
        Me.TabPage2.Controls.Add(Me.txtFasesTfascon_s)
        Me.TabPage2.Controls.Add(Me.lblQuantFiosTfascon_s)
        Me.TabPage2.Controls.Add(Me.lblCodIdTfascon_s)
        Me.TabPage2.Controls.Add(Me.txtQuantFiosTfascon_s)
        Me.TabPage2.Controls.Add(Me.btLocalizaFasesConexao_s)
        Me.TabPage2.Controls.Add(Me.txtCodIdTfascon_s)
        Me.TabPage2.Controls.Add(Me.txtIdTfascon_s)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(909, 37)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Fases Conexão Secundária"
        'btLimparFasesConexao_s
        Me.btLimparFasesConexao_s.Image = CType(resources.GetObject("btLimparFasesConexao_s.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao_s.Location = New System.Drawing.Point(277, 6)
        Me.btLimparFasesConexao_s.Name = "btLimparFasesConexao_s"
        Me.btLimparFasesConexao_s.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao_s.TabIndex = 3
        Me.btLimparFasesConexao_s.UseVisualStyleBackColor = True
        'lblFasesTfascon_s
        Me.lblFasesTfascon_s.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon_s.AutoSize = True
        Me.lblFasesTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon_s.Location = New System.Drawing.Point(591, 10)
        Me.lblFasesTfascon_s.Name = "lblFasesTfascon_s"
        Me.lblFasesTfascon_s.Size = New System.Drawing.Size(77, 15)
        Me.lblFasesTfascon_s.TabIndex = 554
        Me.lblFasesTfascon_s.Text = "Quant. Fases:"
        Me.lblFasesTfascon_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtFasesTfascon_s
        Me.txtFasesTfascon_s.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon_s.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon_s.Enabled = False
        Me.txtFasesTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon_s.Location = New System.Drawing.Point(674, 6)
        Me.txtFasesTfascon_s.MaxLength = 11
        Me.txtFasesTfascon_s.Name = "txtFasesTfascon_s"
        Me.txtFasesTfascon_s.Size = New System.Drawing.Size(226, 23)
        Me.txtFasesTfascon_s.TabIndex = 553
        'lblQuantFiosTfascon_s
        Me.lblQuantFiosTfascon_s.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuantFiosTfascon_s.AutoSize = True
        Me.lblQuantFiosTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantFiosTfascon_s.Location = New System.Drawing.Point(349, 10)
        Me.lblQuantFiosTfascon_s.Name = "lblQuantFiosTfascon_s"
        Me.lblQuantFiosTfascon_s.Size = New System.Drawing.Size(96, 15)
        Me.lblQuantFiosTfascon_s.TabIndex = 552
        Me.lblQuantFiosTfascon_s.Text = "Quantidade Fios:"
        Me.lblQuantFiosTfascon_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdTfascon_s
        Me.lblCodIdTfascon_s.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon_s.AutoSize = True
        Me.lblCodIdTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon_s.Location = New System.Drawing.Point(46, 10)
        Me.lblCodIdTfascon_s.Name = "lblCodIdTfascon_s"
        Me.lblCodIdTfascon_s.Size = New System.Drawing.Size(129, 15)
        Me.lblCodIdTfascon_s.TabIndex = 551
        Me.lblCodIdTfascon_s.Text = "Código Fases Conexão:"
        Me.lblCodIdTfascon_s.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtQuantFiosTfascon_s
        Me.txtQuantFiosTfascon_s.AccessibleDescription = "Quantidade Fios"
        Me.txtQuantFiosTfascon_s.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuantFiosTfascon_s.Enabled = False
        Me.txtQuantFiosTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantFiosTfascon_s.Location = New System.Drawing.Point(451, 6)
        Me.txtQuantFiosTfascon_s.MaxLength = 11
        Me.txtQuantFiosTfascon_s.Name = "txtQuantFiosTfascon_s"
        Me.txtQuantFiosTfascon_s.Size = New System.Drawing.Size(119, 23)
        Me.txtQuantFiosTfascon_s.TabIndex = 550
        'btLocalizaFasesConexao_s
        Me.btLocalizaFasesConexao_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao_s.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao_s.Location = New System.Drawing.Point(254, 6)
        Me.btLocalizaFasesConexao_s.Name = "btLocalizaFasesConexao_s"
        Me.btLocalizaFasesConexao_s.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao_s.TabIndex = 2
        Me.btLocalizaFasesConexao_s.UseVisualStyleBackColor = True
        'txtCodIdTfascon_s
        Me.txtCodIdTfascon_s.AccessibleDescription = "Código Fases Conexão Secundária"
        Me.txtCodIdTfascon_s.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon_s.Location = New System.Drawing.Point(181, 6)
        Me.txtCodIdTfascon_s.MaxLength = 4
        Me.txtCodIdTfascon_s.Name = "txtCodIdTfascon_s"
        Me.txtCodIdTfascon_s.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon_s.TabIndex = 1
        'txtIdTfascon_s
        Me.txtIdTfascon_s.Enabled = False
        Me.txtIdTfascon_s.Location = New System.Drawing.Point(925, 8)
        Me.txtIdTfascon_s.Name = "txtIdTfascon_s"
        Me.txtIdTfascon_s.ReadOnly = True
        Me.txtIdTfascon_s.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon_s.TabIndex = 546
        Me.txtIdTfascon_s.TabStop = False
        Me.txtIdTfascon_s.Visible = False
        'TabPage5
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.txtIdTfascon_t)
        Me.TabPage5.Controls.Add(Me.btLimparFasesConexao_t)
        Me.TabPage5.Controls.Add(Me.lblFasesTfascon_t)
        Me.TabPage5.Controls.Add(Me.txtFasesTfascon_t)
        Me.TabPage5.Controls.Add(Me.lblQuantFiosTfascon_t)
        Me.TabPage5.Controls.Add(Me.lblCodIdTfascon_t)
        Me.TabPage5.Controls.Add(Me.txtQuantFiosTfascon_t)
        Me.TabPage5.Controls.Add(Me.btLocalizaFasesConexao_t)
        Me.TabPage5.Controls.Add(Me.txtCodIdTfascon_t)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(909, 37)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Fases Conexão Terciária"
        'txtIdTfascon_t
        Me.txtIdTfascon_t.Enabled = False
        Me.txtIdTfascon_t.Location = New System.Drawing.Point(916, 7)
        Me.txtIdTfascon_t.Name = "txtIdTfascon_t"
        Me.txtIdTfascon_t.ReadOnly = True
        Me.txtIdTfascon_t.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTfascon_t.TabIndex = 563
        Me.txtIdTfascon_t.TabStop = False
        Me.txtIdTfascon_t.Visible = False
        'btLimparFasesConexao_t
        Me.btLimparFasesConexao_t.Image = CType(resources.GetObject("btLimparFasesConexao_t.Image"), System.Drawing.Image)
        Me.btLimparFasesConexao_t.Location = New System.Drawing.Point(277, 6)
        Me.btLimparFasesConexao_t.Name = "btLimparFasesConexao_t"
        Me.btLimparFasesConexao_t.Size = New System.Drawing.Size(23, 23)
        Me.btLimparFasesConexao_t.TabIndex = 3
        Me.btLimparFasesConexao_t.UseVisualStyleBackColor = True
        'lblFasesTfascon_t
        Me.lblFasesTfascon_t.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFasesTfascon_t.AutoSize = True
        Me.lblFasesTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFasesTfascon_t.Location = New System.Drawing.Point(591, 10)
        Me.lblFasesTfascon_t.Name = "lblFasesTfascon_t"
        Me.lblFasesTfascon_t.Size = New System.Drawing.Size(77, 15)
        Me.lblFasesTfascon_t.TabIndex = 562
        Me.lblFasesTfascon_t.Text = "Quant. Fases:"
        Me.lblFasesTfascon_t.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtFasesTfascon_t
        Me.txtFasesTfascon_t.AccessibleDescription = "Quantidade Fases"
        Me.txtFasesTfascon_t.BackColor = System.Drawing.SystemColors.Control
        Me.txtFasesTfascon_t.Enabled = False
        Me.txtFasesTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFasesTfascon_t.Location = New System.Drawing.Point(671, 6)
        Me.txtFasesTfascon_t.MaxLength = 11
        Me.txtFasesTfascon_t.Name = "txtFasesTfascon_t"
        Me.txtFasesTfascon_t.Size = New System.Drawing.Size(235, 23)
        Me.txtFasesTfascon_t.TabIndex = 561
        'lblQuantFiosTfascon_t
        Me.lblQuantFiosTfascon_t.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuantFiosTfascon_t.AutoSize = True
        Me.lblQuantFiosTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantFiosTfascon_t.Location = New System.Drawing.Point(349, 10)
        Me.lblQuantFiosTfascon_t.Name = "lblQuantFiosTfascon_t"
        Me.lblQuantFiosTfascon_t.Size = New System.Drawing.Size(96, 15)
        Me.lblQuantFiosTfascon_t.TabIndex = 560
        Me.lblQuantFiosTfascon_t.Text = "Quantidade Fios:"
        Me.lblQuantFiosTfascon_t.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdTfascon_t
        Me.lblCodIdTfascon_t.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTfascon_t.AutoSize = True
        Me.lblCodIdTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTfascon_t.Location = New System.Drawing.Point(46, 10)
        Me.lblCodIdTfascon_t.Name = "lblCodIdTfascon_t"
        Me.lblCodIdTfascon_t.Size = New System.Drawing.Size(129, 15)
        Me.lblCodIdTfascon_t.TabIndex = 559
        Me.lblCodIdTfascon_t.Text = "Código Fases Conexão:"
        Me.lblCodIdTfascon_t.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtQuantFiosTfascon_t
        Me.txtQuantFiosTfascon_t.AccessibleDescription = "Quantidade Fios"
        Me.txtQuantFiosTfascon_t.BackColor = System.Drawing.SystemColors.Control
        Me.txtQuantFiosTfascon_t.Enabled = False
        Me.txtQuantFiosTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantFiosTfascon_t.Location = New System.Drawing.Point(451, 6)
        Me.txtQuantFiosTfascon_t.MaxLength = 11
        Me.txtQuantFiosTfascon_t.Name = "txtQuantFiosTfascon_t"
        Me.txtQuantFiosTfascon_t.Size = New System.Drawing.Size(119, 23)
        Me.txtQuantFiosTfascon_t.TabIndex = 558
        'btLocalizaFasesConexao_t
        Me.btLocalizaFasesConexao_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaFasesConexao_t.Image = My.Resources.Resources.search1
        Me.btLocalizaFasesConexao_t.Location = New System.Drawing.Point(254, 6)
        Me.btLocalizaFasesConexao_t.Name = "btLocalizaFasesConexao_t"
        Me.btLocalizaFasesConexao_t.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaFasesConexao_t.TabIndex = 2
        Me.btLocalizaFasesConexao_t.UseVisualStyleBackColor = True
        'txtCodIdTfascon_t
        Me.txtCodIdTfascon_t.AccessibleDescription = "Código Fases de Conexão Terciária"
        Me.txtCodIdTfascon_t.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTfascon_t.Location = New System.Drawing.Point(181, 6)
        Me.txtCodIdTfascon_t.MaxLength = 4
        Me.txtCodIdTfascon_t.Name = "txtCodIdTfascon_t"
        Me.txtCodIdTfascon_t.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTfascon_t.TabIndex = 1
        'txtDescr
        Me.txtDescr.AccessibleDescription = "Descrição Livre"
        Me.txtDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(586, 618)
        Me.txtDescr.MaxLength = 255
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(347, 23)
        Me.txtDescr.TabIndex = 49
        'lblDescr
        Me.lblDescr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.Location = New System.Drawing.Point(491, 622)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(89, 15)
        Me.lblDescr.TabIndex = 627
        Me.lblDescr.Text = "Descrição Livre:"
        'TabControl2
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(16, 491)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(917, 121)
        Me.TabControl2.TabIndex = 46
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.txtEnes_01)
        Me.TabPage3.Controls.Add(Me.txtEnes_10)
        Me.TabPage3.Controls.Add(Me.lblEne_p_09)
        Me.TabPage3.Controls.Add(Me.txtEnes_04)
        Me.TabPage3.Controls.Add(Me.lblEne_p_08)
        Me.TabPage3.Controls.Add(Me.txtEnes_09)
        Me.TabPage3.Controls.Add(Me.lblEne_p_04)
        Me.TabPage3.Controls.Add(Me.lblEne_p_10)
        Me.TabPage3.Controls.Add(Me.lblEne_p_05)
        Me.TabPage3.Controls.Add(Me.txtEnes_03)
        Me.TabPage3.Controls.Add(Me.txtEnes_08)
        Me.TabPage3.Controls.Add(Me.lblEne_p_11)
        Me.TabPage3.Controls.Add(Me.lblEne_p_03)
        Me.TabPage3.Controls.Add(Me.lblEne_p_01)
        Me.TabPage3.Controls.Add(Me.txtEnes_11)
        Me.TabPage3.Controls.Add(Me.txtEnes_02)
        Me.TabPage3.Controls.Add(Me.txtEnes_05)
        Me.TabPage3.Controls.Add(Me.lblEne_p_12)
        Me.TabPage3.Controls.Add(Me.txtEnes_07)
        Me.TabPage3.Controls.Add(Me.lblEne_p_06)
        Me.TabPage3.Controls.Add(Me.txtEnes_12)
        Me.TabPage3.Controls.Add(Me.lblEne_p_02)
        Me.TabPage3.Controls.Add(Me.txtEnes_06)
        Me.TabPage3.Controls.Add(Me.lblEne_p_07)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(909, 93)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Energia Ativa Medida no Secundário (kWh)"
        'txtEnes_01
        Me.txtEnes_01.AccessibleDescription = "Energia no Secundário do 1º período (kWh)"
        Me.txtEnes_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_01.Location = New System.Drawing.Point(187, 6)
        Me.txtEnes_01.MaxLength = 14
        Me.txtEnes_01.Name = "txtEnes_01"
        Me.txtEnes_01.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_01.TabIndex = 1
        Me.txtEnes_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtEnes_10
        Me.txtEnes_10.AccessibleDescription = "Energia no Secundário do 10º período (kWh)"
        Me.txtEnes_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_10.Location = New System.Drawing.Point(744, 6)
        Me.txtEnes_10.MaxLength = 14
        Me.txtEnes_10.Name = "txtEnes_10"
        Me.txtEnes_10.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_10.TabIndex = 10
        Me.txtEnes_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_p_09
        Me.lblEne_p_09.AutoSize = True
        Me.lblEne_p_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_09.Location = New System.Drawing.Point(449, 68)
        Me.lblEne_p_09.Name = "lblEne_p_09"
        Me.lblEne_p_09.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_p_09.TabIndex = 40
        Me.lblEne_p_09.Text = "kWh 9º Período:"
        'txtEnes_04
        Me.txtEnes_04.AccessibleDescription = "Energia no Secundário do 4º período (kWh)"
        Me.txtEnes_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_04.Location = New System.Drawing.Point(364, 6)
        Me.txtEnes_04.MaxLength = 14
        Me.txtEnes_04.Name = "txtEnes_04"
        Me.txtEnes_04.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_04.TabIndex = 4
        Me.txtEnes_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_p_08
        Me.lblEne_p_08.AutoSize = True
        Me.lblEne_p_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_08.Location = New System.Drawing.Point(449, 39)
        Me.lblEne_p_08.Name = "lblEne_p_08"
        Me.lblEne_p_08.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_p_08.TabIndex = 38
        Me.lblEne_p_08.Text = "kWh 8º Período:"
        'txtEnes_09
        Me.txtEnes_09.AccessibleDescription = "Energia no Secundário do 9º período (kWh)"
        Me.txtEnes_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_09.Location = New System.Drawing.Point(547, 64)
        Me.txtEnes_09.MaxLength = 14
        Me.txtEnes_09.Name = "txtEnes_09"
        Me.txtEnes_09.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_09.TabIndex = 9
        Me.txtEnes_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_p_04
        Me.lblEne_p_04.AutoSize = True
        Me.lblEne_p_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_04.Location = New System.Drawing.Point(266, 10)
        Me.lblEne_p_04.Name = "lblEne_p_04"
        Me.lblEne_p_04.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_p_04.TabIndex = 30
        Me.lblEne_p_04.Text = "kWh 4º Período:"
        'lblEne_p_10
        Me.lblEne_p_10.AutoSize = True
        Me.lblEne_p_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_10.Location = New System.Drawing.Point(640, 10)
        Me.lblEne_p_10.Name = "lblEne_p_10"
        Me.lblEne_p_10.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_p_10.TabIndex = 42
        Me.lblEne_p_10.Text = "kWh 10º Período:"
        'lblEne_p_05
        Me.lblEne_p_05.AutoSize = True
        Me.lblEne_p_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_05.Location = New System.Drawing.Point(266, 39)
        Me.lblEne_p_05.Name = "lblEne_p_05"
        Me.lblEne_p_05.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_p_05.TabIndex = 32
        Me.lblEne_p_05.Text = "kWh 5º Período:"
        'txtEnes_03
        Me.txtEnes_03.AccessibleDescription = "Energia no Secundário do 3º período (kWh)"
        Me.txtEnes_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_03.Location = New System.Drawing.Point(187, 64)
        Me.txtEnes_03.MaxLength = 14
        Me.txtEnes_03.Name = "txtEnes_03"
        Me.txtEnes_03.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_03.TabIndex = 3
        Me.txtEnes_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtEnes_08
        Me.txtEnes_08.AccessibleDescription = "Energia no Secundário do 8º período (kWh)"
        Me.txtEnes_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_08.Location = New System.Drawing.Point(547, 35)
        Me.txtEnes_08.MaxLength = 14
        Me.txtEnes_08.Name = "txtEnes_08"
        Me.txtEnes_08.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_08.TabIndex = 8
        Me.txtEnes_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_p_11
        Me.lblEne_p_11.AutoSize = True
        Me.lblEne_p_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_11.Location = New System.Drawing.Point(640, 39)
        Me.lblEne_p_11.Name = "lblEne_p_11"
        Me.lblEne_p_11.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_p_11.TabIndex = 44
        Me.lblEne_p_11.Text = "kWh 11º Período:"
        'lblEne_p_03
        Me.lblEne_p_03.AutoSize = True
        Me.lblEne_p_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_03.Location = New System.Drawing.Point(89, 68)
        Me.lblEne_p_03.Name = "lblEne_p_03"
        Me.lblEne_p_03.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_p_03.TabIndex = 28
        Me.lblEne_p_03.Text = "kWh 3º Período:"
        'lblEne_p_01
        Me.lblEne_p_01.AutoSize = True
        Me.lblEne_p_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_01.Location = New System.Drawing.Point(89, 10)
        Me.lblEne_p_01.Name = "lblEne_p_01"
        Me.lblEne_p_01.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_p_01.TabIndex = 24
        Me.lblEne_p_01.Text = "kWh 1º Período:"
        'txtEnes_11
        Me.txtEnes_11.AccessibleDescription = "Energia no Secundário do 11º período (kWh)"
        Me.txtEnes_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_11.Location = New System.Drawing.Point(744, 35)
        Me.txtEnes_11.MaxLength = 14
        Me.txtEnes_11.Name = "txtEnes_11"
        Me.txtEnes_11.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_11.TabIndex = 11
        Me.txtEnes_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtEnes_02
        Me.txtEnes_02.AccessibleDescription = "Energia no Secundário do 2º período (kWh)"
        Me.txtEnes_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_02.Location = New System.Drawing.Point(187, 35)
        Me.txtEnes_02.MaxLength = 14
        Me.txtEnes_02.Name = "txtEnes_02"
        Me.txtEnes_02.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_02.TabIndex = 2
        Me.txtEnes_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtEnes_05
        Me.txtEnes_05.AccessibleDescription = "Energia no Secundário do 5º período (kWh)"
        Me.txtEnes_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_05.Location = New System.Drawing.Point(364, 35)
        Me.txtEnes_05.MaxLength = 14
        Me.txtEnes_05.Name = "txtEnes_05"
        Me.txtEnes_05.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_05.TabIndex = 5
        Me.txtEnes_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_p_12
        Me.lblEne_p_12.AutoSize = True
        Me.lblEne_p_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_12.Location = New System.Drawing.Point(640, 68)
        Me.lblEne_p_12.Name = "lblEne_p_12"
        Me.lblEne_p_12.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_p_12.TabIndex = 46
        Me.lblEne_p_12.Text = "kWh 12º Período:"
        'txtEnes_07
        Me.txtEnes_07.AccessibleDescription = "Energia no Secundário do 7º período (kWh)"
        Me.txtEnes_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_07.Location = New System.Drawing.Point(547, 6)
        Me.txtEnes_07.MaxLength = 14
        Me.txtEnes_07.Name = "txtEnes_07"
        Me.txtEnes_07.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_07.TabIndex = 7
        Me.txtEnes_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_p_06
        Me.lblEne_p_06.AutoSize = True
        Me.lblEne_p_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_06.Location = New System.Drawing.Point(266, 68)
        Me.lblEne_p_06.Name = "lblEne_p_06"
        Me.lblEne_p_06.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_p_06.TabIndex = 34
        Me.lblEne_p_06.Text = "kWh 6º Período:"
        'txtEnes_12
        Me.txtEnes_12.AccessibleDescription = "Energia no Secundário do 12º período (kWh)"
        Me.txtEnes_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_12.Location = New System.Drawing.Point(744, 64)
        Me.txtEnes_12.MaxLength = 14
        Me.txtEnes_12.Name = "txtEnes_12"
        Me.txtEnes_12.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_12.TabIndex = 12
        Me.txtEnes_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_p_02
        Me.lblEne_p_02.AutoSize = True
        Me.lblEne_p_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_02.Location = New System.Drawing.Point(89, 39)
        Me.lblEne_p_02.Name = "lblEne_p_02"
        Me.lblEne_p_02.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_p_02.TabIndex = 26
        Me.lblEne_p_02.Text = "kWh 2º Período:"
        'txtEnes_06
        Me.txtEnes_06.AccessibleDescription = "Energia no Secundário do 6º período (kWh)"
        Me.txtEnes_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnes_06.Location = New System.Drawing.Point(364, 64)
        Me.txtEnes_06.MaxLength = 14
        Me.txtEnes_06.Name = "txtEnes_06"
        Me.txtEnes_06.Size = New System.Drawing.Size(50, 23)
        Me.txtEnes_06.TabIndex = 6
        Me.txtEnes_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_p_07
        Me.lblEne_p_07.AutoSize = True
        Me.lblEne_p_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_p_07.Location = New System.Drawing.Point(449, 10)
        Me.lblEne_p_07.Name = "lblEne_p_07"
        Me.lblEne_p_07.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_p_07.TabIndex = 36
        Me.lblEne_p_07.Text = "kWh 7º Período:"
        'TabPage4
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.txtEnet_01)
        Me.TabPage4.Controls.Add(Me.txtEnet_10)
        Me.TabPage4.Controls.Add(Me.lblEne_f_09)
        Me.TabPage4.Controls.Add(Me.txtEnet_04)
        Me.TabPage4.Controls.Add(Me.lblEne_f_08)
        Me.TabPage4.Controls.Add(Me.txtEnet_09)
        Me.TabPage4.Controls.Add(Me.lblEne_f_04)
        Me.TabPage4.Controls.Add(Me.lblEne_f_10)
        Me.TabPage4.Controls.Add(Me.lblEne_f_05)
        Me.TabPage4.Controls.Add(Me.txtEnet_03)
        Me.TabPage4.Controls.Add(Me.txtEnet_08)
        Me.TabPage4.Controls.Add(Me.lblEne_f_11)
        Me.TabPage4.Controls.Add(Me.lblEne_f_03)
        Me.TabPage4.Controls.Add(Me.lblEne_f_01)
        Me.TabPage4.Controls.Add(Me.txtEnet_11)
        Me.TabPage4.Controls.Add(Me.txtEnet_02)
        Me.TabPage4.Controls.Add(Me.txtEnet_05)
        Me.TabPage4.Controls.Add(Me.lblEne_f_12)
        Me.TabPage4.Controls.Add(Me.txtEnet_07)
        Me.TabPage4.Controls.Add(Me.lblEne_f_06)
        Me.TabPage4.Controls.Add(Me.txtEnet_12)
        Me.TabPage4.Controls.Add(Me.lblEne_f_02)
        Me.TabPage4.Controls.Add(Me.txtEnet_06)
        Me.TabPage4.Controls.Add(Me.lblEne_f_07)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(909, 93)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Energia Ativa Medida no Terciário (kWh)"
        'txtEnet_01
        Me.txtEnet_01.AccessibleDescription = "Energia no Terciário do 1º período (kWh)"
        Me.txtEnet_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_01.Location = New System.Drawing.Point(187, 6)
        Me.txtEnet_01.MaxLength = 14
        Me.txtEnet_01.Name = "txtEnet_01"
        Me.txtEnet_01.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_01.TabIndex = 1
        Me.txtEnet_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtEnet_10
        Me.txtEnet_10.AccessibleDescription = "Energia no Terciário do 10º período (kWh)"
        Me.txtEnet_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_10.Location = New System.Drawing.Point(744, 6)
        Me.txtEnet_10.MaxLength = 14
        Me.txtEnet_10.Name = "txtEnet_10"
        Me.txtEnet_10.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_10.TabIndex = 10
        Me.txtEnet_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_f_09
        Me.lblEne_f_09.AutoSize = True
        Me.lblEne_f_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_09.Location = New System.Drawing.Point(449, 68)
        Me.lblEne_f_09.Name = "lblEne_f_09"
        Me.lblEne_f_09.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_09.TabIndex = 64
        Me.lblEne_f_09.Text = "kWh 9º Período:"
        'txtEnet_04
        Me.txtEnet_04.AccessibleDescription = "Energia no Terciário do 4º período (kWh)"
        Me.txtEnet_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_04.Location = New System.Drawing.Point(364, 6)
        Me.txtEnet_04.MaxLength = 14
        Me.txtEnet_04.Name = "txtEnet_04"
        Me.txtEnet_04.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_04.TabIndex = 4
        Me.txtEnet_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_f_08
        Me.lblEne_f_08.AutoSize = True
        Me.lblEne_f_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_08.Location = New System.Drawing.Point(449, 39)
        Me.lblEne_f_08.Name = "lblEne_f_08"
        Me.lblEne_f_08.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_08.TabIndex = 62
        Me.lblEne_f_08.Text = "kWh 8º Período:"
        'txtEnet_09
        Me.txtEnet_09.AccessibleDescription = "Energia no Terciário do 9º período (kWh)"
        Me.txtEnet_09.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_09.Location = New System.Drawing.Point(547, 64)
        Me.txtEnet_09.MaxLength = 14
        Me.txtEnet_09.Name = "txtEnet_09"
        Me.txtEnet_09.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_09.TabIndex = 9
        Me.txtEnet_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_f_04
        Me.lblEne_f_04.AutoSize = True
        Me.lblEne_f_04.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_04.Location = New System.Drawing.Point(266, 10)
        Me.lblEne_f_04.Name = "lblEne_f_04"
        Me.lblEne_f_04.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_04.TabIndex = 54
        Me.lblEne_f_04.Text = "kWh 4º Período:"
        'lblEne_f_10
        Me.lblEne_f_10.AutoSize = True
        Me.lblEne_f_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_10.Location = New System.Drawing.Point(640, 10)
        Me.lblEne_f_10.Name = "lblEne_f_10"
        Me.lblEne_f_10.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_f_10.TabIndex = 66
        Me.lblEne_f_10.Text = "kWh 10º Período:"
        'lblEne_f_05
        Me.lblEne_f_05.AutoSize = True
        Me.lblEne_f_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_05.Location = New System.Drawing.Point(266, 39)
        Me.lblEne_f_05.Name = "lblEne_f_05"
        Me.lblEne_f_05.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_05.TabIndex = 56
        Me.lblEne_f_05.Text = "kWh 5º Período:"
        'txtEnet_03
        Me.txtEnet_03.AccessibleDescription = "Energia no Terciário do 3º período (kWh)"
        Me.txtEnet_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_03.Location = New System.Drawing.Point(187, 64)
        Me.txtEnet_03.MaxLength = 14
        Me.txtEnet_03.Name = "txtEnet_03"
        Me.txtEnet_03.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_03.TabIndex = 3
        Me.txtEnet_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtEnet_08
        Me.txtEnet_08.AccessibleDescription = "Energia no Terciário do 8º período (kWh)"
        Me.txtEnet_08.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_08.Location = New System.Drawing.Point(547, 35)
        Me.txtEnet_08.MaxLength = 14
        Me.txtEnet_08.Name = "txtEnet_08"
        Me.txtEnet_08.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_08.TabIndex = 8
        Me.txtEnet_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_f_11
        Me.lblEne_f_11.AutoSize = True
        Me.lblEne_f_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_11.Location = New System.Drawing.Point(640, 39)
        Me.lblEne_f_11.Name = "lblEne_f_11"
        Me.lblEne_f_11.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_f_11.TabIndex = 68
        Me.lblEne_f_11.Text = "kWh 11º Período:"
        'lblEne_f_03
        Me.lblEne_f_03.AutoSize = True
        Me.lblEne_f_03.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_03.Location = New System.Drawing.Point(89, 68)
        Me.lblEne_f_03.Name = "lblEne_f_03"
        Me.lblEne_f_03.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_03.TabIndex = 52
        Me.lblEne_f_03.Text = "kWh 3º Período:"
        'lblEne_f_01
        Me.lblEne_f_01.AutoSize = True
        Me.lblEne_f_01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_01.Location = New System.Drawing.Point(89, 10)
        Me.lblEne_f_01.Name = "lblEne_f_01"
        Me.lblEne_f_01.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_01.TabIndex = 48
        Me.lblEne_f_01.Text = "kWh 1º Período:"
        'txtEnet_11
        Me.txtEnet_11.AccessibleDescription = "Energia no Terciário do 11º período (kWh)"
        Me.txtEnet_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_11.Location = New System.Drawing.Point(744, 35)
        Me.txtEnet_11.MaxLength = 14
        Me.txtEnet_11.Name = "txtEnet_11"
        Me.txtEnet_11.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_11.TabIndex = 11
        Me.txtEnet_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtEnet_02
        Me.txtEnet_02.AccessibleDescription = "Energia no Terciário do 2º período (kWh)"
        Me.txtEnet_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_02.Location = New System.Drawing.Point(187, 35)
        Me.txtEnet_02.MaxLength = 14
        Me.txtEnet_02.Name = "txtEnet_02"
        Me.txtEnet_02.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_02.TabIndex = 2
        Me.txtEnet_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtEnet_05
        Me.txtEnet_05.AccessibleDescription = "Energia no Terciário do 5º período (kWh)"
        Me.txtEnet_05.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_05.Location = New System.Drawing.Point(364, 35)
        Me.txtEnet_05.MaxLength = 14
        Me.txtEnet_05.Name = "txtEnet_05"
        Me.txtEnet_05.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_05.TabIndex = 5
        Me.txtEnet_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_f_12
        Me.lblEne_f_12.AutoSize = True
        Me.lblEne_f_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_12.Location = New System.Drawing.Point(640, 68)
        Me.lblEne_f_12.Name = "lblEne_f_12"
        Me.lblEne_f_12.Size = New System.Drawing.Size(98, 15)
        Me.lblEne_f_12.TabIndex = 70
        Me.lblEne_f_12.Text = "kWh 12º Período:"
        'txtEnet_07
        Me.txtEnet_07.AccessibleDescription = "Energia no Terciário do 7º período (kWh)"
        Me.txtEnet_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_07.Location = New System.Drawing.Point(547, 6)
        Me.txtEnet_07.MaxLength = 14
        Me.txtEnet_07.Name = "txtEnet_07"
        Me.txtEnet_07.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_07.TabIndex = 7
        Me.txtEnet_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_f_06
        Me.lblEne_f_06.AutoSize = True
        Me.lblEne_f_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_06.Location = New System.Drawing.Point(266, 68)
        Me.lblEne_f_06.Name = "lblEne_f_06"
        Me.lblEne_f_06.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_06.TabIndex = 58
        Me.lblEne_f_06.Text = "kWh 6º Período:"
        'txtEnet_12
        Me.txtEnet_12.AccessibleDescription = "Energia no Terciário do 12º período (kWh)"
        Me.txtEnet_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_12.Location = New System.Drawing.Point(744, 64)
        Me.txtEnet_12.MaxLength = 14
        Me.txtEnet_12.Name = "txtEnet_12"
        Me.txtEnet_12.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_12.TabIndex = 12
        Me.txtEnet_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_f_02
        Me.lblEne_f_02.AutoSize = True
        Me.lblEne_f_02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_02.Location = New System.Drawing.Point(89, 39)
        Me.lblEne_f_02.Name = "lblEne_f_02"
        Me.lblEne_f_02.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_02.TabIndex = 50
        Me.lblEne_f_02.Text = "kWh 2º Período:"
        'txtEnet_06
        Me.txtEnet_06.AccessibleDescription = "Energia no Terciário do 6º período (kWh)"
        Me.txtEnet_06.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnet_06.Location = New System.Drawing.Point(364, 64)
        Me.txtEnet_06.MaxLength = 14
        Me.txtEnet_06.Name = "txtEnet_06"
        Me.txtEnet_06.Size = New System.Drawing.Size(50, 23)
        Me.txtEnet_06.TabIndex = 6
        Me.txtEnet_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblEne_f_07
        Me.lblEne_f_07.AutoSize = True
        Me.lblEne_f_07.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEne_f_07.Location = New System.Drawing.Point(449, 10)
        Me.lblEne_f_07.Name = "lblEne_f_07"
        Me.lblEne_f_07.Size = New System.Drawing.Size(92, 15)
        Me.lblEne_f_07.TabIndex = 60
        Me.lblEne_f_07.Text = "kWh 7º Período:"
        'txtMun
        Me.txtMun.AccessibleDescription = "Municipal Digital"
        Me.txtMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMun.Location = New System.Drawing.Point(201, 618)
        Me.txtMun.MaxLength = 11
        Me.txtMun.Name = "txtMun"
        Me.txtMun.Size = New System.Drawing.Size(70, 23)
        Me.txtMun.TabIndex = 47
        Me.txtMun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblMun
        Me.lblMun.AutoSize = True
        Me.lblMun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMun.Location = New System.Drawing.Point(95, 622)
        Me.lblMun.Name = "lblMun"
        Me.lblMun.Size = New System.Drawing.Size(100, 15)
        Me.lblMun.TabIndex = 624
        Me.lblMun.Text = "Municipal Digital:"
        'lblDat_con
        Me.lblDat_con.AutoSize = True
        Me.lblDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDat_con.Location = New System.Drawing.Point(290, 622)
        Me.lblDat_con.Name = "lblDat_con"
        Me.lblDat_con.Size = New System.Drawing.Size(83, 15)
        Me.lblDat_con.TabIndex = 622
        Me.lblDat_con.Text = "Data Conexão:"
        'dtpDat_con
        Me.dtpDat_con.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDat_con.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDat_con.Location = New System.Drawing.Point(379, 618)
        Me.dtpDat_con.Name = "dtpDat_con"
        Me.dtpDat_con.Size = New System.Drawing.Size(96, 23)
        Me.dtpDat_con.TabIndex = 48
        'chkBanc
        Me.chkBanc.AutoSize = True
        Me.chkBanc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBanc.Location = New System.Drawing.Point(649, 464)
        Me.chkBanc.Name = "chkBanc"
        Me.chkBanc.Size = New System.Drawing.Size(284, 19)
        Me.chkBanc.TabIndex = 45
        Me.chkBanc.Text = "Unidade é Composta de Banco de Equipamentos"
        'txtPer_tot
        Me.txtPer_tot.AccessibleDescription = "Percentual Perda Total (%)"
        Me.txtPer_tot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPer_tot.Location = New System.Drawing.Point(532, 462)
        Me.txtPer_tot.MaxLength = 6
        Me.txtPer_tot.Name = "txtPer_tot"
        Me.txtPer_tot.Size = New System.Drawing.Size(70, 23)
        Me.txtPer_tot.TabIndex = 44
        Me.txtPer_tot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblPer_tot
        Me.lblPer_tot.AutoSize = True
        Me.lblPer_tot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPer_tot.Location = New System.Drawing.Point(376, 466)
        Me.lblPer_tot.Name = "lblPer_tot"
        Me.lblPer_tot.Size = New System.Drawing.Size(150, 15)
        Me.lblPer_tot.TabIndex = 619
        Me.lblPer_tot.Text = "Percentual Perda Total (%):"
        'txtPer_fer
        Me.txtPer_fer.AccessibleDescription = "Percentual Perda no Ferro (%)"
        Me.txtPer_fer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPer_fer.Location = New System.Drawing.Point(201, 462)
        Me.txtPer_fer.MaxLength = 6
        Me.txtPer_fer.Name = "txtPer_fer"
        Me.txtPer_fer.Size = New System.Drawing.Size(70, 23)
        Me.txtPer_fer.TabIndex = 43
        Me.txtPer_fer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblPer_fer
        Me.lblPer_fer.AutoSize = True
        Me.lblPer_fer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPer_fer.Location = New System.Drawing.Point(28, 466)
        Me.lblPer_fer.Name = "lblPer_fer"
        Me.lblPer_fer.Size = New System.Drawing.Size(167, 15)
        Me.lblPer_fer.TabIndex = 617
        Me.lblPer_fer.Text = "Percentual Perda no Ferro (%):"
        'txtPot_f02
        Me.txtPot_f02.AccessibleDescription = "Potência Nominal Ventil. Forc. 02 (MVA)"
        Me.txtPot_f02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPot_f02.Location = New System.Drawing.Point(863, 433)
        Me.txtPot_f02.MaxLength = 14
        Me.txtPot_f02.Name = "txtPot_f02"
        Me.txtPot_f02.Size = New System.Drawing.Size(70, 23)
        Me.txtPot_f02.TabIndex = 42
        Me.txtPot_f02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblPot_f02
        Me.lblPot_f02.AutoSize = True
        Me.lblPot_f02.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPot_f02.Location = New System.Drawing.Point(635, 437)
        Me.lblPot_f02.Name = "lblPot_f02"
        Me.lblPot_f02.Size = New System.Drawing.Size(222, 15)
        Me.lblPot_f02.TabIndex = 615
        Me.lblPot_f02.Text = "Potência Nominal Ventil. Forc. 02 (MVA):"
        'txtPot_f01
        Me.txtPot_f01.AccessibleDescription = "Potência Nominal Ventil. Forc. 01 (MVA)"
        Me.txtPot_f01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPot_f01.Location = New System.Drawing.Point(532, 433)
        Me.txtPot_f01.MaxLength = 14
        Me.txtPot_f01.Name = "txtPot_f01"
        Me.txtPot_f01.Size = New System.Drawing.Size(70, 23)
        Me.txtPot_f01.TabIndex = 41
        Me.txtPot_f01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblPot_f01
        Me.lblPot_f01.AutoSize = True
        Me.lblPot_f01.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPot_f01.Location = New System.Drawing.Point(304, 437)
        Me.lblPot_f01.Name = "lblPot_f01"
        Me.lblPot_f01.Size = New System.Drawing.Size(222, 15)
        Me.lblPot_f01.TabIndex = 613
        Me.lblPot_f01.Text = "Potência Nominal Ventil. Forc. 01 (MVA):"
        'txtPot_nom
        Me.txtPot_nom.AccessibleDescription = "Potência Nominal (MVA)"
        Me.txtPot_nom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPot_nom.Location = New System.Drawing.Point(201, 433)
        Me.txtPot_nom.MaxLength = 14
        Me.txtPot_nom.Name = "txtPot_nom"
        Me.txtPot_nom.Size = New System.Drawing.Size(70, 23)
        Me.txtPot_nom.TabIndex = 40
        Me.txtPot_nom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblPot_nom
        Me.lblPot_nom.AutoSize = True
        Me.lblPot_nom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPot_nom.Location = New System.Drawing.Point(53, 437)
        Me.lblPot_nom.Name = "lblPot_nom"
        Me.lblPot_nom.Size = New System.Drawing.Size(142, 15)
        Me.lblPot_nom.TabIndex = 611
        Me.lblPot_nom.Text = "Potência Nominal (MVA):"
        'Panel4
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(16, 426)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(918, 1)
        Me.Panel4.TabIndex = 609
        'txtIdTalcprd
        Me.txtIdTalcprd.Enabled = False
        Me.txtIdTalcprd.Location = New System.Drawing.Point(1057, 326)
        Me.txtIdTalcprd.Name = "txtIdTalcprd"
        Me.txtIdTalcprd.ReadOnly = True
        Me.txtIdTalcprd.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTalcprd.TabIndex = 608
        Me.txtIdTalcprd.TabStop = False
        Me.txtIdTalcprd.Visible = False
        'btLimparNivelAlocacaoPerdas
        Me.btLimparNivelAlocacaoPerdas.Image = CType(resources.GetObject("btLimparNivelAlocacaoPerdas.Image"), System.Drawing.Image)
        Me.btLimparNivelAlocacaoPerdas.Location = New System.Drawing.Point(297, 326)
        Me.btLimparNivelAlocacaoPerdas.Name = "btLimparNivelAlocacaoPerdas"
        Me.btLimparNivelAlocacaoPerdas.Size = New System.Drawing.Size(23, 23)
        Me.btLimparNivelAlocacaoPerdas.TabIndex = 38
        Me.btLimparNivelAlocacaoPerdas.UseVisualStyleBackColor = True
        'lblDescrTalcprd
        Me.lblDescrTalcprd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTalcprd.AutoSize = True
        Me.lblDescrTalcprd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTalcprd.Location = New System.Drawing.Point(332, 330)
        Me.lblDescrTalcprd.Name = "lblDescrTalcprd"
        Me.lblDescrTalcprd.Size = New System.Drawing.Size(129, 15)
        Me.lblDescrTalcprd.TabIndex = 607
        Me.lblDescrTalcprd.Text = "Descrição Aloc. Perdas:"
        Me.lblDescrTalcprd.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdTalcprd
        Me.lblCodIdTalcprd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTalcprd.AutoSize = True
        Me.lblCodIdTalcprd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTalcprd.Location = New System.Drawing.Point(26, 330)
        Me.lblCodIdTalcprd.Name = "lblCodIdTalcprd"
        Me.lblCodIdTalcprd.Size = New System.Drawing.Size(169, 15)
        Me.lblCodIdTalcprd.TabIndex = 606
        Me.lblCodIdTalcprd.Text = "Código Nível Alocação Perdas:"
        Me.lblCodIdTalcprd.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDescrTalcprd
        Me.txtDescrTalcprd.AccessibleDescription = "Área Localização"
        Me.txtDescrTalcprd.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTalcprd.Enabled = False
        Me.txtDescrTalcprd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTalcprd.Location = New System.Drawing.Point(471, 326)
        Me.txtDescrTalcprd.MaxLength = 255
        Me.txtDescrTalcprd.Name = "txtDescrTalcprd"
        Me.txtDescrTalcprd.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTalcprd.TabIndex = 605
        'btLocalizaNivelAlocacaoPerdas
        Me.btLocalizaNivelAlocacaoPerdas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaNivelAlocacaoPerdas.Image = My.Resources.Resources.search1
        Me.btLocalizaNivelAlocacaoPerdas.Location = New System.Drawing.Point(274, 326)
        Me.btLocalizaNivelAlocacaoPerdas.Name = "btLocalizaNivelAlocacaoPerdas"
        Me.btLocalizaNivelAlocacaoPerdas.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaNivelAlocacaoPerdas.TabIndex = 37
        Me.btLocalizaNivelAlocacaoPerdas.UseVisualStyleBackColor = True
        'txtCodIdTalcprd
        Me.txtCodIdTalcprd.AccessibleDescription = "Código Nível Alocação Perdas"
        Me.txtCodIdTalcprd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTalcprd.Location = New System.Drawing.Point(201, 326)
        Me.txtCodIdTalcprd.MaxLength = 2
        Me.txtCodIdTalcprd.Name = "txtCodIdTalcprd"
        Me.txtCodIdTalcprd.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTalcprd.TabIndex = 36
        'txtIdTtranf
        Me.txtIdTtranf.Enabled = False
        Me.txtIdTtranf.Location = New System.Drawing.Point(1057, 297)
        Me.txtIdTtranf.Name = "txtIdTtranf"
        Me.txtIdTtranf.ReadOnly = True
        Me.txtIdTtranf.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTtranf.TabIndex = 601
        Me.txtIdTtranf.TabStop = False
        Me.txtIdTtranf.Visible = False
        'btLimparTipoTransformador
        Me.btLimparTipoTransformador.Image = CType(resources.GetObject("btLimparTipoTransformador.Image"), System.Drawing.Image)
        Me.btLimparTipoTransformador.Location = New System.Drawing.Point(297, 297)
        Me.btLimparTipoTransformador.Name = "btLimparTipoTransformador"
        Me.btLimparTipoTransformador.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTipoTransformador.TabIndex = 35
        Me.btLimparTipoTransformador.UseVisualStyleBackColor = True
        'lblDescrTtranf
        Me.lblDescrTtranf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTtranf.AutoSize = True
        Me.lblDescrTtranf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTtranf.Location = New System.Drawing.Point(338, 300)
        Me.lblDescrTtranf.Name = "lblDescrTtranf"
        Me.lblDescrTtranf.Size = New System.Drawing.Size(127, 15)
        Me.lblDescrTtranf.TabIndex = 600
        Me.lblDescrTtranf.Text = "Descrição Tipo Transf.:"
        Me.lblDescrTtranf.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdTtranf
        Me.lblCodIdTtranf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTtranf.AutoSize = True
        Me.lblCodIdTtranf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTtranf.Location = New System.Drawing.Point(37, 301)
        Me.lblCodIdTtranf.Name = "lblCodIdTtranf"
        Me.lblCodIdTtranf.Size = New System.Drawing.Size(158, 15)
        Me.lblCodIdTtranf.TabIndex = 599
        Me.lblCodIdTtranf.Text = "Código Tipo Transformador:"
        Me.lblCodIdTtranf.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDescrTtranf
        Me.txtDescrTtranf.AccessibleDescription = "Área Localização"
        Me.txtDescrTtranf.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTtranf.Enabled = False
        Me.txtDescrTtranf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTtranf.Location = New System.Drawing.Point(471, 297)
        Me.txtDescrTtranf.MaxLength = 255
        Me.txtDescrTtranf.Name = "txtDescrTtranf"
        Me.txtDescrTtranf.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTtranf.TabIndex = 598
        'btLocalizaTipoTransformador
        Me.btLocalizaTipoTransformador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTipoTransformador.Image = My.Resources.Resources.search1
        Me.btLocalizaTipoTransformador.Location = New System.Drawing.Point(274, 297)
        Me.btLocalizaTipoTransformador.Name = "btLocalizaTipoTransformador"
        Me.btLocalizaTipoTransformador.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTipoTransformador.TabIndex = 34
        Me.btLocalizaTipoTransformador.UseVisualStyleBackColor = True
        'txtCodIdTtranf
        Me.txtCodIdTtranf.AccessibleDescription = "Código Tipo Transformador"
        Me.txtCodIdTtranf.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTtranf.Location = New System.Drawing.Point(201, 297)
        Me.txtCodIdTtranf.MaxLength = 2
        Me.txtCodIdTtranf.Name = "txtCodIdTtranf"
        Me.txtCodIdTtranf.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTtranf.TabIndex = 33
        'txtIdConj
        Me.txtIdConj.Enabled = False
        Me.txtIdConj.Location = New System.Drawing.Point(1057, 268)
        Me.txtIdConj.Name = "txtIdConj"
        Me.txtIdConj.ReadOnly = True
        Me.txtIdConj.Size = New System.Drawing.Size(50, 23)
        Me.txtIdConj.TabIndex = 594
        Me.txtIdConj.TabStop = False
        Me.txtIdConj.Visible = False
        'btLimparConjunto
        Me.btLimparConjunto.Image = CType(resources.GetObject("btLimparConjunto.Image"), System.Drawing.Image)
        Me.btLimparConjunto.Location = New System.Drawing.Point(297, 268)
        Me.btLimparConjunto.Name = "btLimparConjunto"
        Me.btLimparConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLimparConjunto.TabIndex = 32
        Me.btLimparConjunto.UseVisualStyleBackColor = True
        'chkSistInteConj
        Me.chkSistInteConj.AutoSize = True
        Me.chkSistInteConj.Enabled = False
        Me.chkSistInteConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistInteConj.Location = New System.Drawing.Point(596, 270)
        Me.chkSistInteConj.Name = "chkSistInteConj"
        Me.chkSistInteConj.Size = New System.Drawing.Size(192, 19)
        Me.chkSistInteConj.TabIndex = 592
        Me.chkSistInteConj.Text = "Pertence ao Sistema Interligado"
        'chkSistSsubtConj
        Me.chkSistSsubtConj.AutoSize = True
        Me.chkSistSsubtConj.Enabled = False
        Me.chkSistSsubtConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSistSsubtConj.Location = New System.Drawing.Point(790, 270)
        Me.chkSistSsubtConj.Name = "chkSistSsubtConj"
        Me.chkSistSsubtConj.Size = New System.Drawing.Size(143, 19)
        Me.chkSistSsubtConj.TabIndex = 593
        Me.chkSistSsubtConj.Text = "Conjunto Subterrâneo"
        'lblNomConj
        Me.lblNomConj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomConj.AutoSize = True
        Me.lblNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomConj.Location = New System.Drawing.Point(352, 272)
        Me.lblNomConj.Name = "lblNomConj"
        Me.lblNomConj.Size = New System.Drawing.Size(113, 15)
        Me.lblNomConj.TabIndex = 591
        Me.lblNomConj.Text = "Nome do Conjunto:"
        Me.lblNomConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdConj
        Me.lblCodIdConj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdConj.AutoSize = True
        Me.lblCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdConj.Location = New System.Drawing.Point(76, 272)
        Me.lblCodIdConj.Name = "lblCodIdConj"
        Me.lblCodIdConj.Size = New System.Drawing.Size(119, 15)
        Me.lblCodIdConj.TabIndex = 590
        Me.lblCodIdConj.Text = "Código do Conjunto:"
        Me.lblCodIdConj.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtNomConj
        Me.txtNomConj.AccessibleDescription = "Nome do Conjunto"
        Me.txtNomConj.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomConj.Enabled = False
        Me.txtNomConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomConj.Location = New System.Drawing.Point(471, 268)
        Me.txtNomConj.MaxLength = 255
        Me.txtNomConj.Name = "txtNomConj"
        Me.txtNomConj.Size = New System.Drawing.Size(119, 23)
        Me.txtNomConj.TabIndex = 589
        'btLocalizaConjunto
        Me.btLocalizaConjunto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaConjunto.Image = My.Resources.Resources.search1
        Me.btLocalizaConjunto.Location = New System.Drawing.Point(274, 268)
        Me.btLocalizaConjunto.Name = "btLocalizaConjunto"
        Me.btLocalizaConjunto.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaConjunto.TabIndex = 31
        Me.btLocalizaConjunto.UseVisualStyleBackColor = True
        'txtCodIdConj
        Me.txtCodIdConj.AccessibleDescription = "Código do Conjunto"
        Me.txtCodIdConj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdConj.Location = New System.Drawing.Point(201, 268)
        Me.txtCodIdConj.MaxLength = 2
        Me.txtCodIdConj.Name = "txtCodIdConj"
        Me.txtCodIdConj.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdConj.TabIndex = 30
        'txtIdTare
        Me.txtIdTare.Enabled = False
        Me.txtIdTare.Location = New System.Drawing.Point(1057, 239)
        Me.txtIdTare.Name = "txtIdTare"
        Me.txtIdTare.ReadOnly = True
        Me.txtIdTare.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTare.TabIndex = 585
        Me.txtIdTare.TabStop = False
        Me.txtIdTare.Visible = False
        'txtIdTpos
        Me.txtIdTpos.Enabled = False
        Me.txtIdTpos.Location = New System.Drawing.Point(1057, 210)
        Me.txtIdTpos.Name = "txtIdTpos"
        Me.txtIdTpos.ReadOnly = True
        Me.txtIdTpos.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTpos.TabIndex = 584
        Me.txtIdTpos.TabStop = False
        Me.txtIdTpos.Visible = False
        'btLimparAreaLocalizacao
        Me.btLimparAreaLocalizacao.Image = CType(resources.GetObject("btLimparAreaLocalizacao.Image"), System.Drawing.Image)
        Me.btLimparAreaLocalizacao.Location = New System.Drawing.Point(297, 239)
        Me.btLimparAreaLocalizacao.Name = "btLimparAreaLocalizacao"
        Me.btLimparAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparAreaLocalizacao.TabIndex = 29
        Me.btLimparAreaLocalizacao.UseVisualStyleBackColor = True
        'lblDescrTare
        Me.lblDescrTare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTare.AutoSize = True
        Me.lblDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTare.Location = New System.Drawing.Point(367, 243)
        Me.lblDescrTare.Name = "lblDescrTare"
        Me.lblDescrTare.Size = New System.Drawing.Size(98, 15)
        Me.lblDescrTare.TabIndex = 583
        Me.lblDescrTare.Text = "Área Localização:"
        Me.lblDescrTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdTare
        Me.lblCodIdTare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTare.AutoSize = True
        Me.lblCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTare.Location = New System.Drawing.Point(39, 243)
        Me.lblCodIdTare.Name = "lblCodIdTare"
        Me.lblCodIdTare.Size = New System.Drawing.Size(156, 15)
        Me.lblCodIdTare.TabIndex = 582
        Me.lblCodIdTare.Text = "Código Área de Localização:"
        Me.lblCodIdTare.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDescrTare
        Me.txtDescrTare.AccessibleDescription = "Área Localização"
        Me.txtDescrTare.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTare.Enabled = False
        Me.txtDescrTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTare.Location = New System.Drawing.Point(471, 239)
        Me.txtDescrTare.MaxLength = 255
        Me.txtDescrTare.Name = "txtDescrTare"
        Me.txtDescrTare.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTare.TabIndex = 581
        'btLocalizaAreaLocalizacao
        Me.btLocalizaAreaLocalizacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaAreaLocalizacao.Image = My.Resources.Resources.search1
        Me.btLocalizaAreaLocalizacao.Location = New System.Drawing.Point(274, 239)
        Me.btLocalizaAreaLocalizacao.Name = "btLocalizaAreaLocalizacao"
        Me.btLocalizaAreaLocalizacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaAreaLocalizacao.TabIndex = 28
        Me.btLocalizaAreaLocalizacao.UseVisualStyleBackColor = True
        'txtCodIdTare
        Me.txtCodIdTare.AccessibleDescription = "Código Área de Localização"
        Me.txtCodIdTare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTare.Location = New System.Drawing.Point(201, 239)
        Me.txtCodIdTare.MaxLength = 2
        Me.txtCodIdTare.Name = "txtCodIdTare"
        Me.txtCodIdTare.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTare.TabIndex = 27
        'btLimparPosse
        Me.btLimparPosse.Image = CType(resources.GetObject("btLimparPosse.Image"), System.Drawing.Image)
        Me.btLimparPosse.Location = New System.Drawing.Point(297, 210)
        Me.btLimparPosse.Name = "btLimparPosse"
        Me.btLimparPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLimparPosse.TabIndex = 26
        Me.btLimparPosse.UseVisualStyleBackColor = True
        'lblDescrTpos
        Me.lblDescrTpos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTpos.AutoSize = True
        Me.lblDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTpos.Location = New System.Drawing.Point(371, 214)
        Me.lblDescrTpos.Name = "lblDescrTpos"
        Me.lblDescrTpos.Size = New System.Drawing.Size(94, 15)
        Me.lblDescrTpos.TabIndex = 580
        Me.lblDescrTpos.Text = "Descrição Posse:"
        Me.lblDescrTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdTpos
        Me.lblCodIdTpos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTpos.AutoSize = True
        Me.lblCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTpos.Location = New System.Drawing.Point(38, 214)
        Me.lblCodIdTpos.Name = "lblCodIdTpos"
        Me.lblCodIdTpos.Size = New System.Drawing.Size(157, 15)
        Me.lblCodIdTpos.TabIndex = 579
        Me.lblCodIdTpos.Text = "Código Propriedade (posse):"
        Me.lblCodIdTpos.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDescrTpos
        Me.txtDescrTpos.AccessibleDescription = "Descrição Poss"
        Me.txtDescrTpos.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTpos.Enabled = False
        Me.txtDescrTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTpos.Location = New System.Drawing.Point(471, 210)
        Me.txtDescrTpos.MaxLength = 255
        Me.txtDescrTpos.Name = "txtDescrTpos"
        Me.txtDescrTpos.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTpos.TabIndex = 578
        'btLocalizaPosse
        Me.btLocalizaPosse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaPosse.Image = My.Resources.Resources.search1
        Me.btLocalizaPosse.Location = New System.Drawing.Point(274, 210)
        Me.btLocalizaPosse.Name = "btLocalizaPosse"
        Me.btLocalizaPosse.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaPosse.TabIndex = 25
        Me.btLocalizaPosse.UseVisualStyleBackColor = True
        'txtCodIdTpos
        Me.txtCodIdTpos.AccessibleDescription = "Código Propriedade (posse)"
        Me.txtCodIdTpos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTpos.Location = New System.Drawing.Point(201, 210)
        Me.txtCodIdTpos.MaxLength = 2
        Me.txtCodIdTpos.Name = "txtCodIdTpos"
        Me.txtCodIdTpos.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTpos.TabIndex = 24
        'txtIdTsitati
        Me.txtIdTsitati.Enabled = False
        Me.txtIdTsitati.Location = New System.Drawing.Point(1057, 152)
        Me.txtIdTsitati.Name = "txtIdTsitati"
        Me.txtIdTsitati.ReadOnly = True
        Me.txtIdTsitati.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTsitati.TabIndex = 571
        Me.txtIdTsitati.TabStop = False
        Me.txtIdTsitati.Visible = False
        'txtIdTuni
        Me.txtIdTuni.Enabled = False
        Me.txtIdTuni.Location = New System.Drawing.Point(1057, 181)
        Me.txtIdTuni.Name = "txtIdTuni"
        Me.txtIdTuni.ReadOnly = True
        Me.txtIdTuni.Size = New System.Drawing.Size(50, 23)
        Me.txtIdTuni.TabIndex = 570
        Me.txtIdTuni.TabStop = False
        Me.txtIdTuni.Visible = False
        'btLimparTipoUnidade
        Me.btLimparTipoUnidade.Image = CType(resources.GetObject("btLimparTipoUnidade.Image"), System.Drawing.Image)
        Me.btLimparTipoUnidade.Location = New System.Drawing.Point(297, 181)
        Me.btLimparTipoUnidade.Name = "btLimparTipoUnidade"
        Me.btLimparTipoUnidade.Size = New System.Drawing.Size(23, 23)
        Me.btLimparTipoUnidade.TabIndex = 23
        Me.btLimparTipoUnidade.UseVisualStyleBackColor = True
        'lblDescrTuni
        Me.lblDescrTuni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTuni.AutoSize = True
        Me.lblDescrTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTuni.Location = New System.Drawing.Point(627, 185)
        Me.lblDescrTuni.Name = "lblDescrTuni"
        Me.lblDescrTuni.Size = New System.Drawing.Size(61, 15)
        Me.lblDescrTuni.TabIndex = 569
        Me.lblDescrTuni.Text = "Descrição:"
        Me.lblDescrTuni.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDescrTuni
        Me.txtDescrTuni.AccessibleDescription = "Descrição"
        Me.txtDescrTuni.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTuni.Enabled = False
        Me.txtDescrTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTuni.Location = New System.Drawing.Point(694, 181)
        Me.txtDescrTuni.MaxLength = 255
        Me.txtDescrTuni.Name = "txtDescrTuni"
        Me.txtDescrTuni.Size = New System.Drawing.Size(239, 23)
        Me.txtDescrTuni.TabIndex = 568
        'lblUnidadeTuni
        Me.lblUnidadeTuni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUnidadeTuni.AutoSize = True
        Me.lblUnidadeTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnidadeTuni.Location = New System.Drawing.Point(368, 185)
        Me.lblUnidadeTuni.Name = "lblUnidadeTuni"
        Me.lblUnidadeTuni.Size = New System.Drawing.Size(97, 15)
        Me.lblUnidadeTuni.TabIndex = 567
        Me.lblUnidadeTuni.Text = "Tipo da Unidade:"
        Me.lblUnidadeTuni.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdTuni
        Me.lblCodIdTuni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTuni.AutoSize = True
        Me.lblCodIdTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTuni.Location = New System.Drawing.Point(72, 185)
        Me.lblCodIdTuni.Name = "lblCodIdTuni"
        Me.lblCodIdTuni.Size = New System.Drawing.Size(123, 15)
        Me.lblCodIdTuni.TabIndex = 566
        Me.lblCodIdTuni.Text = "Código Tipo Unidade:"
        Me.lblCodIdTuni.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtUnidadeTuni
        Me.txtUnidadeTuni.AccessibleDescription = "Tipo da Unidade"
        Me.txtUnidadeTuni.BackColor = System.Drawing.SystemColors.Control
        Me.txtUnidadeTuni.Enabled = False
        Me.txtUnidadeTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnidadeTuni.Location = New System.Drawing.Point(471, 181)
        Me.txtUnidadeTuni.MaxLength = 255
        Me.txtUnidadeTuni.Name = "txtUnidadeTuni"
        Me.txtUnidadeTuni.Size = New System.Drawing.Size(119, 23)
        Me.txtUnidadeTuni.TabIndex = 565
        'btLocalizaTipoUnidade
        Me.btLocalizaTipoUnidade.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaTipoUnidade.Image = My.Resources.Resources.search1
        Me.btLocalizaTipoUnidade.Location = New System.Drawing.Point(274, 181)
        Me.btLocalizaTipoUnidade.Name = "btLocalizaTipoUnidade"
        Me.btLocalizaTipoUnidade.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaTipoUnidade.TabIndex = 22
        Me.btLocalizaTipoUnidade.UseVisualStyleBackColor = True
        'txtCodIdTuni
        Me.txtCodIdTuni.AccessibleDescription = "Código Tipo Unidade"
        Me.txtCodIdTuni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTuni.Location = New System.Drawing.Point(201, 181)
        Me.txtCodIdTuni.MaxLength = 3
        Me.txtCodIdTuni.Name = "txtCodIdTuni"
        Me.txtCodIdTuni.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTuni.TabIndex = 21
        'btLimparSituacaoAtivacao
        Me.btLimparSituacaoAtivacao.Image = CType(resources.GetObject("btLimparSituacaoAtivacao.Image"), System.Drawing.Image)
        Me.btLimparSituacaoAtivacao.Location = New System.Drawing.Point(297, 152)
        Me.btLimparSituacaoAtivacao.Name = "btLimparSituacaoAtivacao"
        Me.btLimparSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSituacaoAtivacao.TabIndex = 20
        Me.btLimparSituacaoAtivacao.UseVisualStyleBackColor = True
        'lblDescrTsitati
        Me.lblDescrTsitati.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescrTsitati.AutoSize = True
        Me.lblDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrTsitati.Location = New System.Drawing.Point(361, 156)
        Me.lblDescrTsitati.Name = "lblDescrTsitati"
        Me.lblDescrTsitati.Size = New System.Drawing.Size(104, 15)
        Me.lblDescrTsitati.TabIndex = 564
        Me.lblDescrTsitati.Text = "Situação Ativação:"
        Me.lblDescrTsitati.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdTsitati
        Me.lblCodIdTsitati.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdTsitati.AutoSize = True
        Me.lblCodIdTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdTsitati.Location = New System.Drawing.Point(49, 156)
        Me.lblCodIdTsitati.Name = "lblCodIdTsitati"
        Me.lblCodIdTsitati.Size = New System.Drawing.Size(146, 15)
        Me.lblCodIdTsitati.TabIndex = 563
        Me.lblCodIdTsitati.Text = "Código Situação Ativação:"
        Me.lblCodIdTsitati.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDescrTsitati
        Me.txtDescrTsitati.AccessibleDescription = "Situação Ativação"
        Me.txtDescrTsitati.BackColor = System.Drawing.SystemColors.Control
        Me.txtDescrTsitati.Enabled = False
        Me.txtDescrTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrTsitati.Location = New System.Drawing.Point(471, 152)
        Me.txtDescrTsitati.MaxLength = 255
        Me.txtDescrTsitati.Name = "txtDescrTsitati"
        Me.txtDescrTsitati.Size = New System.Drawing.Size(462, 23)
        Me.txtDescrTsitati.TabIndex = 562
        'btLocalizaSituacaoAtivacao
        Me.btLocalizaSituacaoAtivacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSituacaoAtivacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSituacaoAtivacao.Location = New System.Drawing.Point(274, 152)
        Me.btLocalizaSituacaoAtivacao.Name = "btLocalizaSituacaoAtivacao"
        Me.btLocalizaSituacaoAtivacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSituacaoAtivacao.TabIndex = 19
        Me.btLocalizaSituacaoAtivacao.UseVisualStyleBackColor = True
        'txtCodIdTsitati
        Me.txtCodIdTsitati.AccessibleDescription = "Código Situação Ativação"
        Me.txtCodIdTsitati.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdTsitati.Location = New System.Drawing.Point(201, 152)
        Me.txtCodIdTsitati.MaxLength = 2
        Me.txtCodIdTsitati.Name = "txtCodIdTsitati"
        Me.txtCodIdTsitati.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdTsitati.TabIndex = 18
        'Panel2
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(16, 145)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(918, 1)
        Me.Panel2.TabIndex = 406
        'btLimparBarramento3
        Me.btLimparBarramento3.Image = CType(resources.GetObject("btLimparBarramento3.Image"), System.Drawing.Image)
        Me.btLimparBarramento3.Location = New System.Drawing.Point(790, 116)
        Me.btLimparBarramento3.Name = "btLimparBarramento3"
        Me.btLimparBarramento3.Size = New System.Drawing.Size(23, 23)
        Me.btLimparBarramento3.TabIndex = 17
        Me.btLimparBarramento3.UseVisualStyleBackColor = True
        'lblCodIdBar_3
        Me.lblCodIdBar_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdBar_3.AutoSize = True
        Me.lblCodIdBar_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdBar_3.Location = New System.Drawing.Point(607, 120)
        Me.lblCodIdBar_3.Name = "lblCodIdBar_3"
        Me.lblCodIdBar_3.Size = New System.Drawing.Size(81, 15)
        Me.lblCodIdBar_3.TabIndex = 519
        Me.lblCodIdBar_3.Text = "Barramento 3:"
        Me.lblCodIdBar_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        'btLocalizaBarramento3
        Me.btLocalizaBarramento3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaBarramento3.Image = My.Resources.Resources.search1
        Me.btLocalizaBarramento3.Location = New System.Drawing.Point(767, 116)
        Me.btLocalizaBarramento3.Name = "btLocalizaBarramento3"
        Me.btLocalizaBarramento3.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaBarramento3.TabIndex = 16
        Me.btLocalizaBarramento3.UseVisualStyleBackColor = True
        'txtCodIdBar_3
        Me.txtCodIdBar_3.AccessibleDescription = "Código Barramento 3"
        Me.txtCodIdBar_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdBar_3.Location = New System.Drawing.Point(694, 116)
        Me.txtCodIdBar_3.MaxLength = 20
        Me.txtCodIdBar_3.Name = "txtCodIdBar_3"
        Me.txtCodIdBar_3.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdBar_3.TabIndex = 15
        'btLimparBarramento2
        Me.btLimparBarramento2.Image = CType(resources.GetObject("btLimparBarramento2.Image"), System.Drawing.Image)
        Me.btLimparBarramento2.Location = New System.Drawing.Point(567, 116)
        Me.btLimparBarramento2.Name = "btLimparBarramento2"
        Me.btLimparBarramento2.Size = New System.Drawing.Size(23, 23)
        Me.btLimparBarramento2.TabIndex = 14
        Me.btLimparBarramento2.UseVisualStyleBackColor = True
        'lblCodIdBar_2
        Me.lblCodIdBar_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdBar_2.AutoSize = True
        Me.lblCodIdBar_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdBar_2.Location = New System.Drawing.Point(384, 120)
        Me.lblCodIdBar_2.Name = "lblCodIdBar_2"
        Me.lblCodIdBar_2.Size = New System.Drawing.Size(81, 15)
        Me.lblCodIdBar_2.TabIndex = 515
        Me.lblCodIdBar_2.Text = "Barramento 2:"
        Me.lblCodIdBar_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'btLocalizaBarramento2
        Me.btLocalizaBarramento2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaBarramento2.Image = My.Resources.Resources.search1
        Me.btLocalizaBarramento2.Location = New System.Drawing.Point(544, 116)
        Me.btLocalizaBarramento2.Name = "btLocalizaBarramento2"
        Me.btLocalizaBarramento2.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaBarramento2.TabIndex = 13
        Me.btLocalizaBarramento2.UseVisualStyleBackColor = True
        'txtCodIdBar_2
        Me.txtCodIdBar_2.AccessibleDescription = "Código Barramento 2"
        Me.txtCodIdBar_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdBar_2.Location = New System.Drawing.Point(471, 116)
        Me.txtCodIdBar_2.MaxLength = 20
        Me.txtCodIdBar_2.Name = "txtCodIdBar_2"
        Me.txtCodIdBar_2.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdBar_2.TabIndex = 12
        'txtIdBar_1
        Me.txtIdBar_1.Enabled = False
        Me.txtIdBar_1.Location = New System.Drawing.Point(1057, 116)
        Me.txtIdBar_1.Name = "txtIdBar_1"
        Me.txtIdBar_1.ReadOnly = True
        Me.txtIdBar_1.Size = New System.Drawing.Size(50, 23)
        Me.txtIdBar_1.TabIndex = 511
        Me.txtIdBar_1.TabStop = False
        Me.txtIdBar_1.Visible = False
        'txtIdBar_2
        Me.txtIdBar_2.Enabled = False
        Me.txtIdBar_2.Location = New System.Drawing.Point(1113, 117)
        Me.txtIdBar_2.Name = "txtIdBar_2"
        Me.txtIdBar_2.ReadOnly = True
        Me.txtIdBar_2.Size = New System.Drawing.Size(50, 23)
        Me.txtIdBar_2.TabIndex = 510
        Me.txtIdBar_2.TabStop = False
        Me.txtIdBar_2.Visible = False
        'txtIdBar_3
        Me.txtIdBar_3.Enabled = False
        Me.txtIdBar_3.Location = New System.Drawing.Point(1169, 117)
        Me.txtIdBar_3.Name = "txtIdBar_3"
        Me.txtIdBar_3.ReadOnly = True
        Me.txtIdBar_3.Size = New System.Drawing.Size(50, 23)
        Me.txtIdBar_3.TabIndex = 509
        Me.txtIdBar_3.TabStop = False
        Me.txtIdBar_3.Visible = False
        'btLimparBarramento1
        Me.btLimparBarramento1.Image = CType(resources.GetObject("btLimparBarramento1.Image"), System.Drawing.Image)
        Me.btLimparBarramento1.Location = New System.Drawing.Point(297, 116)
        Me.btLimparBarramento1.Name = "btLimparBarramento1"
        Me.btLimparBarramento1.Size = New System.Drawing.Size(23, 23)
        Me.btLimparBarramento1.TabIndex = 11
        Me.btLimparBarramento1.UseVisualStyleBackColor = True
        'lblCodIdBar_1
        Me.lblCodIdBar_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdBar_1.AutoSize = True
        Me.lblCodIdBar_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdBar_1.Location = New System.Drawing.Point(72, 120)
        Me.lblCodIdBar_1.Name = "lblCodIdBar_1"
        Me.lblCodIdBar_1.Size = New System.Drawing.Size(123, 15)
        Me.lblCodIdBar_1.TabIndex = 508
        Me.lblCodIdBar_1.Text = "Código Barramento 1:"
        Me.lblCodIdBar_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        'btLocalizaBarramento1
        Me.btLocalizaBarramento1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaBarramento1.Image = My.Resources.Resources.search1
        Me.btLocalizaBarramento1.Location = New System.Drawing.Point(274, 116)
        Me.btLocalizaBarramento1.Name = "btLocalizaBarramento1"
        Me.btLocalizaBarramento1.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaBarramento1.TabIndex = 10
        Me.btLocalizaBarramento1.UseVisualStyleBackColor = True
        'txtCodIdBar_1
        Me.txtCodIdBar_1.AccessibleDescription = "Código Barramento 1"
        Me.txtCodIdBar_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdBar_1.Location = New System.Drawing.Point(201, 116)
        Me.txtCodIdBar_1.MaxLength = 20
        Me.txtCodIdBar_1.Name = "txtCodIdBar_1"
        Me.txtCodIdBar_1.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdBar_1.TabIndex = 9
        'txtIdSub
        Me.txtIdSub.Enabled = False
        Me.txtIdSub.Location = New System.Drawing.Point(1057, 87)
        Me.txtIdSub.Name = "txtIdSub"
        Me.txtIdSub.ReadOnly = True
        Me.txtIdSub.Size = New System.Drawing.Size(50, 23)
        Me.txtIdSub.TabIndex = 504
        Me.txtIdSub.TabStop = False
        Me.txtIdSub.Visible = False
        'btLimparSubestacao
        Me.btLimparSubestacao.Image = CType(resources.GetObject("btLimparSubestacao.Image"), System.Drawing.Image)
        Me.btLimparSubestacao.Location = New System.Drawing.Point(297, 87)
        Me.btLimparSubestacao.Name = "btLimparSubestacao"
        Me.btLimparSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLimparSubestacao.TabIndex = 8
        Me.btLimparSubestacao.UseVisualStyleBackColor = True
        'lblNomSub
        Me.lblNomSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomSub.AutoSize = True
        Me.lblNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomSub.Location = New System.Drawing.Point(343, 91)
        Me.lblNomSub.Name = "lblNomSub"
        Me.lblNomSub.Size = New System.Drawing.Size(122, 15)
        Me.lblNomSub.TabIndex = 502
        Me.lblNomSub.Text = "Nome da Subestação:"
        Me.lblNomSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCodIdSub
        Me.lblCodIdSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodIdSub.AutoSize = True
        Me.lblCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodIdSub.Location = New System.Drawing.Point(83, 91)
        Me.lblCodIdSub.Name = "lblCodIdSub"
        Me.lblCodIdSub.Size = New System.Drawing.Size(112, 15)
        Me.lblCodIdSub.TabIndex = 501
        Me.lblCodIdSub.Text = "Código Subestação:"
        Me.lblCodIdSub.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtNomSub
        Me.txtNomSub.AccessibleDescription = "Nome Subestação"
        Me.txtNomSub.BackColor = System.Drawing.SystemColors.Control
        Me.txtNomSub.Enabled = False
        Me.txtNomSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomSub.Location = New System.Drawing.Point(471, 87)
        Me.txtNomSub.MaxLength = 255
        Me.txtNomSub.Name = "txtNomSub"
        Me.txtNomSub.Size = New System.Drawing.Size(462, 23)
        Me.txtNomSub.TabIndex = 500
        'btLocalizaSubestacao
        Me.btLocalizaSubestacao.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLocalizaSubestacao.Image = My.Resources.Resources.search1
        Me.btLocalizaSubestacao.Location = New System.Drawing.Point(274, 87)
        Me.btLocalizaSubestacao.Name = "btLocalizaSubestacao"
        Me.btLocalizaSubestacao.Size = New System.Drawing.Size(23, 23)
        Me.btLocalizaSubestacao.TabIndex = 7
        Me.btLocalizaSubestacao.UseVisualStyleBackColor = True
        'txtCodIdSub
        Me.txtCodIdSub.AccessibleDescription = "Código Subestação"
        Me.txtCodIdSub.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodIdSub.Location = New System.Drawing.Point(201, 87)
        Me.txtCodIdSub.MaxLength = 20
        Me.txtCodIdSub.Name = "txtCodIdSub"
        Me.txtCodIdSub.Size = New System.Drawing.Size(70, 23)
        Me.txtCodIdSub.TabIndex = 6
        'Panel1
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(16, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(918, 1)
        Me.Panel1.TabIndex = 405
        'txtPac_3
        Me.txtPac_3.AccessibleDescription = "Ponto Acopl. Comum Elétrico 3"
        Me.txtPac_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_3.Location = New System.Drawing.Point(747, 51)
        Me.txtPac_3.MaxLength = 20
        Me.txtPac_3.Name = "txtPac_3"
        Me.txtPac_3.Size = New System.Drawing.Size(186, 23)
        Me.txtPac_3.TabIndex = 5
        'lblPac_3
        Me.lblPac_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPac_3.AutoSize = True
        Me.lblPac_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_3.Location = New System.Drawing.Point(564, 55)
        Me.lblPac_3.Name = "lblPac_3"
        Me.lblPac_3.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_3.TabIndex = 404
        Me.lblPac_3.Text = "Ponto Acopl. Comum Elétrico 3:"
        Me.lblPac_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtPac_2
        Me.txtPac_2.AccessibleDescription = "Ponto Acopl. Comum Elétrico 2"
        Me.txtPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_2.Location = New System.Drawing.Point(471, 51)
        Me.txtPac_2.MaxLength = 20
        Me.txtPac_2.Name = "txtPac_2"
        Me.txtPac_2.Size = New System.Drawing.Size(70, 23)
        Me.txtPac_2.TabIndex = 4
        'lblPac_2
        Me.lblPac_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPac_2.AutoSize = True
        Me.lblPac_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_2.Location = New System.Drawing.Point(288, 55)
        Me.lblPac_2.Name = "lblPac_2"
        Me.lblPac_2.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_2.TabIndex = 402
        Me.lblPac_2.Text = "Ponto Acopl. Comum Elétrico 2:"
        Me.lblPac_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtPac_1
        Me.txtPac_1.AccessibleDescription = "Ponto Acopl. Comum Elétrico 1"
        Me.txtPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPac_1.Location = New System.Drawing.Point(201, 51)
        Me.txtPac_1.MaxLength = 20
        Me.txtPac_1.Name = "txtPac_1"
        Me.txtPac_1.Size = New System.Drawing.Size(70, 23)
        Me.txtPac_1.TabIndex = 3
        'lblPac_1
        Me.lblPac_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPac_1.AutoSize = True
        Me.lblPac_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPac_1.Location = New System.Drawing.Point(18, 55)
        Me.lblPac_1.Name = "lblPac_1"
        Me.lblPac_1.Size = New System.Drawing.Size(177, 15)
        Me.lblPac_1.TabIndex = 401
        Me.lblPac_1.Text = "Ponto Acopl. Comum Elétrico 1:"
        Me.lblPac_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDist
        Me.txtDist.AccessibleDescription = "Código da Distr. ANEEL"
        Me.txtDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDist.Location = New System.Drawing.Point(471, 22)
        Me.txtDist.MaxLength = 255
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(462, 23)
        Me.txtDist.TabIndex = 2
        'lblDist
        Me.lblDist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDist.AutoSize = True
        Me.lblDist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDist.Location = New System.Drawing.Point(332, 26)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(133, 15)
        Me.lblDist.TabIndex = 400
        Me.lblDist.Text = "Código da Distr. ANEEL:"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        'lblCod_id
        Me.lblCod_id.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCod_id.AutoSize = True
        Me.lblCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCod_id.Location = New System.Drawing.Point(76, 26)
        Me.lblCod_id.Name = "lblCod_id"
        Me.lblCod_id.Size = New System.Drawing.Size(119, 15)
        Me.lblCod_id.TabIndex = 399
        Me.lblCod_id.Text = "Código Identificador:"
        Me.lblCod_id.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtCod_id
        Me.txtCod_id.AccessibleDescription = "Código Identificador"
        Me.txtCod_id.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod_id.Location = New System.Drawing.Point(201, 22)
        Me.txtCod_id.MaxLength = 20
        Me.txtCod_id.Name = "txtCod_id"
        Me.txtCod_id.Size = New System.Drawing.Size(70, 23)
        Me.txtCod_id.TabIndex = 1
        'txtId
        Me.txtId.Location = New System.Drawing.Point(895, 28)
        Me.txtId.Name = "txtId"
        Me.txtId.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(50, 23)
        Me.txtId.TabIndex = 503
        Me.txtId.TabStop = False
        'frmCadastroUnidadeTransformadoraSubestacao
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 725)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroUnidadeTransformadoraSubestacao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro - Unidade Transformadora de Subestação"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
