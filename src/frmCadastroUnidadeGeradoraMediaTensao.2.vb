Partial Public Class frmCadastroUnidadeGeradoraMediaTensao
    Inherits System.Windows.Forms.Form

#Region "Botão Salvar"
    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, showing a message and
    ''' focusing that field. Salvar runs only when every check passes. The order here decides which
    ''' problem the user sees first, so moving a block changes which field is reported.
    ''' </summary>
    Private Sub btSalvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSalvar.Click

        If Trim(txtCod_id.Text) = "" Then
            MsgBox("O campo ""Código Identificador"" precisa ser preenchido!", vbExclamation)
            txtCod_id.Select()
            Exit Sub
        End If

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

        If txtDat_con.Text = "" Then
            MsgBox("O campo ""Data de Conexão"" precisa ser preenchido!", vbExclamation)
            txtDat_con.Select()
            Exit Sub
        Else
            ' IsDate and Convert.ToDateTime both parse with the current culture, so any text
            ' accepted here also converts on the next line.
            If IsDate(txtDat_con.Text) = False Then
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

        If txtPot_cont.Text = "" Then
            MsgBox("O campo ""Potência Contratada Máxima (kW)"" precisa ser preenchido!", vbExclamation)
            txtPot_cont.Select()
            Exit Sub
        End If

        ' IsNumeric fails both for empty text and for text that is not a number. Either way the
        ' user sees the same "must be filled" message.
        If IsNumeric(txtDem_01.Text) = False Then
            MsgBox("O campo ""kW 1º Período"" precisa ser preenchido!", vbExclamation)
            ' The tab is switched before Select so that the reported field is on the visible page.
            ' The twelve demand boxes are on TabPage1.
            Me.TabControl1.SelectedTab = Me.TabPage1
            txtDem_01.Select()
            Exit Sub
        End If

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
            MsgBox("O campo ""DIC Apurado no Período (hrs)"" precisa ser preenchido!", vbExclamation)
            txtDic.Select()
            Exit Sub
        End If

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
    Private Sub btExcluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub
#End Region

#Region "Botão Pesquisar"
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
        Close()
    End Sub
#End Region

End Class
