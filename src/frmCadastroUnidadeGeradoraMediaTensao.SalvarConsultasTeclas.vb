Partial Public Class frmCadastroUnidadeGeradoraMediaTensao
    Inherits System.Windows.Forms.Form

#Region "Botão Salvar"
    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, showing a message and
    ''' focusing that field. Salvar runs only when every check passes. The order here decides which
    ''' problem the user sees first, so moving a block changes which field is reported.
    ''' </summary>
    Private Sub btSalvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSalvar.Click

        ' Trim removes leading and trailing spaces before the comparison. A box holding only "   "
        ' therefore counts as empty, stops the save here and gets the focus back.
        If Trim(txtCod_id.Text) = "" Then
            ' vbExclamation shows the warning icon. Each message names its field by the on-screen
            ' label, so a renamed label needs its message text changed to match.
            MsgBox("O campo ""Código Identificador"" precisa ser preenchido!", vbExclamation)
            txtCod_id.Select()
            Exit Sub
        End If

        ' The same Trim rule applies as for the code box. Blank-only text fails, while text with
        ' inner spaces such as "A B" passes unchanged, because Trim only touches the ends.
        If Trim(txtDist.Text) = "" Then
            MsgBox("O campo ""Código da Distribuidora"" precisa ser preenchido!", vbExclamation)
            txtDist.Select()
            Exit Sub
        End If

        ' Without Trim, a value of only spaces passes this check, unlike the fields checked with
        ' Trim.
        If txtId_ponnot.Text = "" Then
            MsgBox("O campo ""Ponto Notável Conectado"" precisa ser preenchido!", vbExclamation)
            txtId_ponnot.Select()
            Exit Sub
        End If

        ' This check is reached only when the connected point box is non-empty. Trim again makes
        ' blank-only text fail.
        If Trim(txtPac.Text) = "" Then
            MsgBox("O campo ""Ponto Acopl. Comum Elétr."" precisa ser preenchido!", vbExclamation)
            txtPac.Select()
            Exit Sub
        End If

        If Trim(txtCeg.Text) = "" Then
            MsgBox("O campo ""CEG (Código Único de Empreendimentos de Geração)"" precisa ser preenchido!", vbExclamation)
            txtCeg.Select()
            Exit Sub
        End If

        ' Only an exactly empty box fails this check and the next three. These are the id boxes
        ' that their Limpar buttons empty, so pressing Limpar and then Salvar stops at the first
        ' cleared box in this order.
        If txtId_ctmt.Text = "" Then
            MsgBox("O campo ""Circuito de Média Tensão"" precisa ser preenchido!", vbExclamation)
            txtId_ctmt.Select()
            Exit Sub
        End If

        If txtId_untrs.Text = "" Then
            MsgBox("O campo ""Transformador de Subestação"" precisa ser preenchido!", vbExclamation)
            txtId_untrs.Select()
            Exit Sub
        End If

        If txtId_sub.Text = "" Then
            MsgBox("O campo ""Subestação"" precisa ser preenchido!", vbExclamation)
            txtId_sub.Select()
            Exit Sub
        End If

        If txtId_conj.Text = "" Then
            MsgBox("O campo ""Conjunto"" precisa ser preenchido!", vbExclamation)
            txtId_conj.Select()
            Exit Sub
        End If

        ' SelectAll after Select highlights any blanks left in the box, so the next keystrokes
        ' replace them instead of adding to them.
        If Trim(txtLgrd.Text) = "" Then
            MsgBox("O campo ""Logradouro"" precisa ser preenchido!", vbExclamation)
            txtLgrd.Select()
            txtLgrd.SelectAll()
            Exit Sub
        End If

        If Trim(txtCep.Text) = "" Then
            MsgBox("O campo ""CEP"" precisa ser preenchido!", vbExclamation)
            txtCep.Select()
            txtCep.SelectAll()
            Exit Sub
        End If

        If Trim(txtBrr.Text) = "" Then
            MsgBox("O campo ""Bairro"" precisa ser preenchido!", vbExclamation)
            txtBrr.Select()
            txtBrr.SelectAll()
            Exit Sub
        End If

        If Trim(txtMun.Text) = "" Then
            MsgBox("O campo ""Município"" precisa ser preenchido!", vbExclamation)
            txtMun.Select()
            txtMun.SelectAll()
            Exit Sub
        End If

        ' CNAE, connection phases, voltage group, supply voltage and activation state are each
        ' checked for emptiness only, in that order. An id box holding just a space passes all
        ' five.
        If txtId_cnae.Text = "" Then
            MsgBox("O campo ""CNAE"" precisa ser preenchido!", vbExclamation)
            txtId_cnae.Select()
            Exit Sub
        End If

        If txtId_tfascon.Text = "" Then
            MsgBox("O campo ""Fases de Conexão"" precisa ser preenchido!", vbExclamation)
            txtId_tfascon.Select()
            Exit Sub
        End If

        If txtId_tgruten.Text = "" Then
            MsgBox("O campo ""Grupo de Tensão"" precisa ser preenchido!", vbExclamation)
            txtId_tgruten.Select()
            Exit Sub
        End If

        If txtId_tten.Text = "" Then
            MsgBox("O campo ""Tensão de Fornecimento"" precisa ser preenchido!", vbExclamation)
            txtId_tten.Select()
            Exit Sub
        End If

        If txtId_tsitati.Text = "" Then
            MsgBox("O campo ""Situação de Ativação"" precisa ser preenchido!", vbExclamation)
            txtId_tsitati.Select()
            Exit Sub
        End If

        ' Text of only spaces passes this emptiness test and goes on to IsDate, which rejects it.
        ' The user then sees the "data válida" message rather than the "precisa ser preenchido"
        ' one.
        If txtDat_con.Text = "" Then
            MsgBox("O campo ""Data de Conexão"" precisa ser preenchido!", vbExclamation)
            txtDat_con.Select()
            Exit Sub
        Else
            ' IsDate and Convert.ToDateTime both parse with the current culture, so any text
            ' accepted here also converts on the next line.
            If IsDate(txtDat_con.Text) = False Then
                ' MsgBoxStyle.Exclamation is the same value as the vbExclamation used by the other
                ' messages. The SelectAll that follows marks the rejected text, so the next date
                ' typed replaces it.
                MsgBox("Digite uma data válida no campo ""Data de Conexão""!", MsgBoxStyle.Exclamation)
                txtDat_con.Select()
                txtDat_con.SelectAll()
                Exit Sub
            Else
                ' The box is rewritten to the dd/MM/yyyy pattern before any later check runs, so
                ' Salvar reads this form of the date. The rewrite stays on screen even if a later
                ' check aborts the save. With a day-first culture, "5/3/2020" becomes
                ' "05/03/2020". In a .NET custom format, "/" is the current culture's date
                ' separator.
                txtDat_con.Text = Format(Convert.ToDateTime(txtDat_con.Text), "dd/MM/yyyy")
            End If
        End If

        ' Only emptiness is checked here, so any non-empty text passes, unlike the monthly fields
        ' that follow, which must be numeric.
        If txtPot_inst.Text = "" Then
            MsgBox("O campo ""Potência Instalada (kW)"" precisa ser preenchido!", vbExclamation)
            txtPot_inst.Select()
            Exit Sub
        End If

        ' As with installed power, only emptiness is checked here. The two power values are not
        ' compared, so this handler accepts a contracted maximum above the installed power.
        If txtPot_cont.Text = "" Then
            MsgBox("O campo ""Potência Contratada Máxima (kW)"" precisa ser preenchido!", vbExclamation)
            txtPot_cont.Select()
            Exit Sub
        End If

        ' IsNumeric fails both for empty text and for text that is not a number. Either way the
        ' user sees the same "must be filled" message.
        If IsNumeric(txtDem_01.Text) = False Then
            ' The kW boxes are checked in period order, so with two bad boxes the user is sent to
            ' the lower-numbered one first. For example, if periods 3 and 9 are both empty, the
            ' save stops at period 3.
            MsgBox("O campo ""kW 1º Período"" precisa ser preenchido!", vbExclamation)
            ' The tab is switched before Select so that the reported field is on the visible page.
            ' The twelve demand boxes are on TabPage1.
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_01.Select()
            Exit Sub
        End If

        ' This follows the pattern of period 1: any text that IsNumeric accepts passes. No range
        ' is checked, so a negative value such as "-5" is accepted.
        If IsNumeric(txtDem_02.Text) = False Then
            MsgBox("O campo ""kW 2º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_02.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_03.Text) = False Then
            MsgBox("O campo ""kW 3º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_03.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_04.Text) = False Then
            MsgBox("O campo ""kW 4º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_04.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_05.Text) = False Then
            MsgBox("O campo ""kW 5º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_05.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_06.Text) = False Then
            MsgBox("O campo ""kW 6º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_06.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_07.Text) = False Then
            MsgBox("O campo ""kW 7º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_07.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_08.Text) = False Then
            MsgBox("O campo ""kW 8º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_08.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_09.Text) = False Then
            MsgBox("O campo ""kW 9º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_09.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_10.Text) = False Then
            MsgBox("O campo ""kW 10º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_10.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_11.Text) = False Then
            MsgBox("O campo ""kW 11º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_11.Select()
            Exit Sub
        End If

        If IsNumeric(txtDem_12.Text) = False Then
            MsgBox("O campo ""kW 12º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_12.Select()
            Exit Sub
        End If

        ' All twelve kW boxes are checked before any kWh box. When both pages hold bad values, the
        ' user first lands on TabPage1 and reaches TabPage2 only after every kW value passes.
        If IsNumeric(txtEne_01.Text) = False Then
            MsgBox("O campo ""kWh 1º Período"" precisa ser preenchido!", vbExclamation)
            ' The twelve energy boxes are on TabPage2, so this tab is brought forward before
            ' focusing the field.
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_01.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_02.Text) = False Then
            MsgBox("O campo ""kWh 2º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_02.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_03.Text) = False Then
            MsgBox("O campo ""kWh 3º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_03.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_04.Text) = False Then
            MsgBox("O campo ""kWh 4º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_04.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_05.Text) = False Then
            MsgBox("O campo ""kWh 5º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_05.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_06.Text) = False Then
            MsgBox("O campo ""kWh 6º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_06.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_07.Text) = False Then
            MsgBox("O campo ""kWh 7º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_07.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_08.Text) = False Then
            MsgBox("O campo ""kWh 8º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_08.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_09.Text) = False Then
            MsgBox("O campo ""kWh 9º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_09.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_10.Text) = False Then
            MsgBox("O campo ""kWh 10º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_10.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_11.Text) = False Then
            MsgBox("O campo ""kWh 11º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_11.Select()
            Exit Sub
        End If

        If IsNumeric(txtEne_12.Text) = False Then
            MsgBox("O campo ""kWh 12º Período"" precisa ser preenchido!", vbExclamation)
            Me.TabControl1.SelectedTab = Me.TabPage2
            txtEne_12.Select()
            Exit Sub
        End If

        ' No tab switch is made for the DIC and FIC checks, so the focus goes to the box on
        ' whichever page holds it.
        If IsNumeric(txtDic.Text) = False Then
            ' The hours unit appears only in the message. The test is IsNumeric alone, so any
            ' numeric text is accepted for DIC.
            MsgBox("O campo ""DIC Apurado no Período (hrs)"" precisa ser preenchido!", vbExclamation)
            txtDic.Select()
            Exit Sub
        End If

        ' txtDic and txtFic are not among the boxes handed to SomenteDouble below. For these two
        ' boxes, this IsNumeric test is the only numeric rule this file applies.
        If IsNumeric(txtFic.Text) = False Then
            MsgBox("O campo ""FIC Apurado no Período"" precisa ser preenchido!", vbExclamation)
            txtFic.Select()
            Exit Sub
        End If

        ' Reached only after all checks above pass.
        Salvar()

    End Sub
#End Region

#Region "Botão Excluir Registro"
    ''' <summary>
    ''' Unlike btSalvar_Click, no field check runs here. Excluir is called at once, with whatever
    ''' the form currently shows.
    ''' </summary>
    Private Sub btExcluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub
#End Region

#Region "Botão Pesquisar"
    ''' <summary>
    ''' Most field lookups below also pass an empty third argument. The voltage group and supply
    ''' voltage lookups pass a table name in that position instead.
    ''' </summary>
    Private Sub btPesquisar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisar.Click
        ' This passes the form itself, the text "Localizar" and an empty string to the search
        ' routine.
        modPesquisa.PesquisarUGMT(Me, "Localizar", "")
    End Sub
#End Region

#Region "Botão Fechar"
    ''' <summary>
    ''' Closes without saving. Anything typed since the last Salvar is not stored by this handler.
    ''' </summary>
    Private Sub btFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btFechar.Click
        ' Close runs the form's normal closing sequence, so any FormClosing handling the class has
        ' still takes its turn. Nothing in this handler asks about unsaved changes.
        Close()
    End Sub
#End Region

    ' Lookups: the search button, F3 and Enter in the id box, and Limpar.
    Private Sub btPesquisarPONNOT1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarPONNOT1.Click
        ' The second argument is the same text as the name of LocalizarPONNOT, the method that
        ' Enter in txtId_ponnot calls directly. The button path and the Enter path therefore name
        ' the same lookup.
        Call modPesquisa.PesquisarPONNOT(Me, "LocalizarPONNOT", "")
    End Sub

    ''' <summary>
    ''' The id is cleared together with txtPn_con, the box filled beside it, so no stale text stays
    ''' paired with an empty id. The focus then returns to the id box, where F3 or Enter can start a
    ''' new lookup.
    ''' </summary>
    Private Sub btLimparPONNOT1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparPONNOT1.Click
        txtId_ponnot.Clear()
        txtPn_con.Clear()
        txtId_ponnot.Select()
    End Sub

    Private Sub txtId_ponnot_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_ponnot.KeyDown
        ' F3 is routed through PerformClick, so the key and the button both run
        ' btPesquisarPONNOT1_Click. Changing the button's handler changes what F3 does too.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarPONNOT1.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_ponnot.Text) Then
            ' SuppressKeyPress also cancels the KeyPress event for Enter. The carriage return
            ' therefore never reaches txtSomenteInteger_KeyPress or the text of the box.
            e.SuppressKeyPress = True
            ' IsNumeric guards CInt, which rounds a fractional number to the nearest integer with
            ' ties to even. With "." as the decimal separator, "7.5" becomes 8 and "6.5" becomes
            ' 6. For non-numeric text, Enter is neither suppressed nor acted on.
            Call LocalizarPONNOT(CInt(txtId_ponnot.Text))
        End If
    End Sub

    Private Sub btPesquisarCTMT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarCTMT.Click
        Call modPesquisa.PesquisarCTMT(Me, "LocalizarCTMT", "")
    End Sub

    ''' <summary>
    ''' The id and both companion boxes, txtCtmt and txtDs_ctmt, are emptied. The circuit check in
    ''' btSalvar_Click will then stop any save until a new circuit id is entered.
    ''' </summary>
    Private Sub btLimparCTMT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparCTMT.Click
        txtId_ctmt.Clear()
        txtCtmt.Clear()
        txtDs_ctmt.Clear()
        txtId_ctmt.Select()
    End Sub

    ''' <summary>
    ''' This box uses the same F3 and Enter routing as txtId_ponnot, with LocalizarCTMT receiving
    ''' the integer produced by CInt.
    ''' </summary>
    Private Sub txtId_ctmt_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_ctmt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarCTMT.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_ctmt.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarCTMT(CInt(txtId_ctmt.Text))
        End If
    End Sub

    Private Sub btPesquisarUNTRS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarUNTRS.Click
        Call modPesquisa.PesquisarUNTRS(Me, "LocalizarUNTRS", "")
    End Sub

    ''' <summary>
    ''' Only one companion box, txtUni_tr_s, is cleared here along with the id.
    ''' </summary>
    Private Sub btLimparUNTRS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparUNTRS.Click
        txtId_untrs.Clear()
        txtUni_tr_s.Clear()
        txtId_untrs.Select()
    End Sub

    Private Sub txtId_untrs_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_untrs.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarUNTRS.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_untrs.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarUNTRS(CInt(txtId_untrs.Text))
        End If
    End Sub

    Private Sub btPesquisarSUB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarSUB.Click
        Call modPesquisa.PesquisarSUB(Me, "LocalizarSUB", "")
    End Sub

    Private Sub btLimparSUB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparSUB.Click
        txtId_sub.Clear()
        txtSub.Clear()
        txtDs_sub.Clear()
        txtId_sub.Select()
    End Sub

    ''' <summary>
    ''' Enter in an empty box does nothing, because IsNumeric("") is False. F3 works whether or not
    ''' the box holds text.
    ''' </summary>
    Private Sub txtId_sub_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_sub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarSUB.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_sub.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarSUB(CInt(txtId_sub.Text))
        End If
    End Sub

    Private Sub btPesquisarCONJ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarCONJ.Click
        Call modPesquisa.PesquisarCONJ(Me, "LocalizarCONJ", "")
    End Sub

    Private Sub btLimparCONJ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparCONJ.Click
        txtId_conj.Clear()
        txtConj.Clear()
        txtDs_conj.Clear()
        txtId_conj.Select()
    End Sub

    Private Sub txtId_conj_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_conj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarCONJ.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_conj.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarCONJ(CInt(txtId_conj.Text))
        End If
    End Sub

    ''' <summary>
    ''' The string "LocalizarCNAE" matches the name of the method that Enter in txtId_cnae calls,
    ''' even though the button's own name is spelled Cnae.
    ''' </summary>
    Private Sub btPesquisarCnae_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarCnae.Click
        Call modPesquisa.PesquisarCnae(Me, "LocalizarCNAE", "")
    End Sub

    Private Sub btLimparCnae_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparCnae.Click
        txtId_cnae.Clear()
        txtCnae.Clear()
        txtDs_cnae.Clear()
        txtId_cnae.Select()
    End Sub

    ''' <summary>
    ''' txtId_cnae is not in the integer KeyPress handler below, so this file does not filter what
    ''' is typed here. Enter still needs IsNumeric text before LocalizarCNAE runs.
    ''' </summary>
    Private Sub txtId_cnae_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_cnae.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarCnae.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_cnae.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarCNAE(CInt(txtId_cnae.Text))
        End If
    End Sub

    Private Sub btPesquisarTFASCON_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTFASCON.Click
        Call modPesquisa.PesquisarTFASCON(Me, "LocalizarTFASCON", "")
    End Sub

    ''' <summary>
    ''' Four boxes belong to this lookup: the id, txtFas_con, txtQuant_fios_tfascon and
    ''' txtFases_tfascon. All four are emptied together.
    ''' </summary>
    Private Sub btLimparTFASCON_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTFASCON.Click
        txtId_tfascon.Clear()
        txtFas_con.Clear()
        txtQuant_fios_tfascon.Clear()
        txtFases_tfascon.Clear()
        txtId_tfascon.Select()
    End Sub

    Private Sub txtId_tfascon_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_tfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarTFASCON.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_tfascon.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarTFASCON(CInt(txtId_tfascon.Text))
        End If
    End Sub

    Private Sub btPesquisarGrupoTensao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarGrupoTensao.Click
        ' Unlike most lookups here, this one goes to Pesquisar_DDA_Tabela_Padrao_1 and passes
        ' "tgruten" as the third argument instead of an empty string.
        Call modPesquisa.Pesquisar_DDA_Tabela_Padrao_1(Me, "LocalizarTGRUTEN", "tgruten")
    End Sub

    Private Sub btLimparGrupoTensao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparGrupoTensao.Click
        txtId_tgruten.Clear()
        txtGru_ten.Clear()
        txtDs_tgruten.Clear()
        txtId_tgruten.Select()
    End Sub

    ''' <summary>
    ''' Like txtId_cnae, this id box is not in the integer KeyPress list. In this file it is
    ''' governed only by the IsNumeric test on Enter and the emptiness test in btSalvar_Click.
    ''' </summary>
    Private Sub txtId_tgruten_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_tgruten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarGrupoTensao.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_tgruten.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarTGRUTEN(CInt(txtId_tgruten.Text))
        End If
    End Sub

    Private Sub btPesquisarTensaoFornecimento_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTensaoFornecimento.Click
        ' Pesquisar_DDA_Tabela_tten receives "tten" as its third argument, in the same way the
        ' voltage group lookup passes its table name.
        Call modPesquisa.Pesquisar_DDA_Tabela_tten(Me, "LocalizarTTEN", "tten")
    End Sub

    ''' <summary>
    ''' The supply voltage lookup has four boxes, so Limpar clears the id plus txtTen_tten,
    ''' txtTen_forn and txtDs_tten before refocusing the id.
    ''' </summary>
    Private Sub btLimparTensaoFornecimento_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTensaoFornecimento.Click
        txtId_tten.Clear()
        txtTen_tten.Clear()
        txtTen_forn.Clear()
        txtDs_tten.Clear()
        txtId_tten.Select()
    End Sub

    Private Sub txtId_tten_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_tten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarTensaoFornecimento.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_tten.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarTTEN(CInt(txtId_tten.Text))
        End If
    End Sub

    Private Sub btPesquisarTSITATI_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTSITATI.Click
        Call modPesquisa.PesquisarTSITATI(Me, "LocalizarTSITATI", "")
    End Sub

    Private Sub btLimparTSITATI_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTSITATI.Click
        txtId_tsitati.Clear()
        txtSit_ativ.Clear()
        txtDs_tsitati.Clear()
        txtId_tsitati.Select()
    End Sub

    ''' <summary>
    ''' This is the last of the ten id boxes that follow this F3 and Enter pattern. txtId_tsitati is
    ''' also outside the integer KeyPress list.
    ''' </summary>
    Private Sub txtId_tsitati_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_tsitati.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarTSITATI.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_tsitati.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarTSITATI(CInt(txtId_tsitati.Text))
        End If
    End Sub

    ''' <summary>
    ''' Six of the ten lookup id boxes share this handler. txtId_cnae, txtId_tgruten, txtId_tten and
    ''' txtId_tsitati are not listed. For each key, the character and the box that raised the event
    ''' go to SomenteInteger with False as the third argument.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtId_ponnot.KeyPress, txtId_ctmt.KeyPress, txtId_untrs.KeyPress, txtId_sub.KeyPress,
            txtId_conj.KeyPress, txtId_tfascon.KeyPress
        Call SomenteInteger(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' All twenty-four monthly kW and kWh boxes share this handler. btSalvar_Click also checks each
    ''' of them with IsNumeric, so text that gets past the key filter is still tested before Salvar.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtDem_01.KeyPress, txtDem_02.KeyPress, txtDem_03.KeyPress, txtDem_04.KeyPress,
            txtDem_05.KeyPress, txtDem_06.KeyPress, txtDem_07.KeyPress, txtDem_08.KeyPress,
            txtDem_09.KeyPress, txtDem_10.KeyPress, txtDem_11.KeyPress, txtDem_12.KeyPress,
            txtEne_01.KeyPress, txtEne_02.KeyPress, txtEne_03.KeyPress, txtEne_04.KeyPress,
            txtEne_05.KeyPress, txtEne_06.KeyPress, txtEne_07.KeyPress, txtEne_08.KeyPress,
            txtEne_09.KeyPress, txtEne_10.KeyPress, txtEne_11.KeyPress, txtEne_12.KeyPress
        ' The key character and the sender box are handed to SomenteDouble with False, the same
        ' third argument given to SomenteInteger.
        Call SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' The code, distributor and common coupling point boxes share one handler, which passes each
    ''' typed character and the raising box to Clas_Main.TrataCampoCodIdModulo10. All three boxes
    ''' are also Trim-checked in btSalvar_Click.
    ''' </summary>
    Private Sub txtCod_id_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtCod_id.KeyPress, txtDist.KeyPress, txtPac.KeyPress
        Clas_Main.TrataCampoCodIdModulo10(e.KeyChar, sender)
    End Sub

End Class
