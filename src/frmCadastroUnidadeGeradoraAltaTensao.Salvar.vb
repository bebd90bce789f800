Imports ADODB
Partial Public Class frmCadastroUnidadeGeradoraAltaTensao
    Inherits Form

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure: it shows a message, puts
    ''' focus on that control and leaves without saving. Salvar is called only when every check
    ''' passes. Reordering the branches changes which field the user is sent to first.
    ''' </summary>
    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click

        ' Some fields are trimmed before the empty test and others are compared as typed. Changing
        ' either form changes what counts as filled in.
        If Trim(txtCod_id.Text) = "" Then
            ' MsgBox is modal, so the Select call below runs only after the user closes the
            ' warning. Inside the literal, each doubled quote prints one quote mark, so the field
            ' label appears in quotes in the message. This test trims first, so a box holding only
            ' "   " counts as empty and fails here.
            MsgBox("O campo ""Código Identificador"" precisa ser preenchido!", vbExclamation)
            ' Select gives the box focus but does not highlight its text. Only the address fields
            ' and the invalid-date branch follow Select with SelectAll.
            txtCod_id.Select()
            ' Exit Sub ends the handler at the first failure. One click shows at most one message,
            ' and fields later in the chain are not looked at until this one passes on a later
            ' click.
            Exit Sub
        ElseIf (Trim(txtDist.Text) = "") Then
            ' The trimmed test fails " " but passes " 12 ". The box still holds the spaces
            ' afterwards, because only the comparison ignores them.
            MsgBox("O campo ""Código da Distribuidora"" precisa ser preenchido!", vbExclamation)
            txtDist.Select()
            Exit Sub
        ElseIf txtId_ponnot.Text = "" Then
            ' This comparison is not trimmed, so a single space counts as filled in. The checks
            ' just before and just after this one trim their text.
            MsgBox("O campo ""Ponto Notável Conectado"" precisa ser preenchido!", vbExclamation)
            txtId_ponnot.Select()
            Exit Sub
        ElseIf (Trim(txtPac.Text) = "") Then
            MsgBox("O campo ""Ponto Acopl. Comum Elétr."" precisa ser preenchido!", vbExclamation)
            txtPac.Select()
            Exit Sub
        ElseIf (Trim(txtCeg.Text) = "") Then
            ' This is the last trimmed check before three untrimmed ones. From here on, the trim
            ' behaviour alternates between groups of fields.
            MsgBox("O campo ""CEG (Código Único de Empreendimentos de Geração)"" precisa ser preenchido!", vbExclamation)
            txtCeg.Select()
            Exit Sub
        ElseIf txtId_ctat.Text = "" Then
            ' This comparison and the two after it, Subestação and Conjunto, use the raw text.
            ' Only a box that is truly empty stops the save here; whitespace passes.
            MsgBox("O campo ""Circuito de Alta Tensão"" precisa ser preenchido!", vbExclamation)
            txtId_ctat.Select()
            Exit Sub
        ElseIf txtId_sub.Text = "" Then
            MsgBox("O campo ""Subestação"" precisa ser preenchido!", vbExclamation)
            txtId_sub.Select()
            Exit Sub
        ElseIf txtId_conj.Text = "" Then
            MsgBox("O campo ""Conjunto"" precisa ser preenchido!", vbExclamation)
            txtId_conj.Select()
            Exit Sub
        ElseIf (Trim(txtLgrd.Text) = "") Then
            MsgBox("O campo ""Logradouro"" precisa ser preenchido!", vbExclamation)
            ' The four address checks that start here trim their text and also highlight it. A box
            ' of spaces fails, and its content is selected, ready to be typed over.
            txtLgrd.Select()
            ' SelectAll highlights the existing text, so typing replaces it. After a trimmed check
            ' fails on a box that holds only spaces, those spaces are selected and overwritten.
            txtLgrd.SelectAll()
            Exit Sub
        ElseIf (Trim(txtCep.Text) = "") Then
            MsgBox("O campo ""CEP"" precisa ser preenchido!", vbExclamation)
            txtCep.Select()
            ' CEP is only tested for non-blank content. No length or format check occurs, so any
            ' text that is not blank, such as "abc", passes.
            txtCep.SelectAll()
            Exit Sub
        ElseIf (Trim(txtBrr.Text) = "") Then
            MsgBox("O campo ""Bairro"" precisa ser preenchido!", vbExclamation)
            txtBrr.Select()
            txtBrr.SelectAll()
            Exit Sub
        ElseIf (Trim(txtMun.Text) = "") Then
            MsgBox("O campo ""Município"" precisa ser preenchido!", vbExclamation)
            txtMun.Select()
            ' Município is the last field that is trimmed and highlighted. Every remaining
            ' presence check compares the text exactly as typed.
            txtMun.SelectAll()
            Exit Sub
        ElseIf txtId_cnae.Text = "" Then
            ' CNAE through Situação de Ativação are compared untrimmed with "". Only an empty box
            ' fails, and the caret lands in it without any text being selected.
            MsgBox("O campo ""CNAE"" precisa ser preenchido!", vbExclamation)
            txtId_cnae.Select()
            Exit Sub
        ElseIf txtId_tfascon.Text = "" Then
            MsgBox("O campo ""Fases de Conexão"" precisa ser preenchido!", vbExclamation)
            txtId_tfascon.Select()
            Exit Sub
        ElseIf txtId_tgruten.Text = "" Then
            MsgBox("O campo ""Grupo de Tensão"" precisa ser preenchido!", vbExclamation)
            txtId_tgruten.Select()
            Exit Sub
        ElseIf txtId_tten.Text = "" Then
            ' Any non-empty text passes here, numeric or not, because this branch only tests for
            ' "".
            MsgBox("O campo ""Tensão de Fornecimento"" precisa ser preenchido!", vbExclamation)
            txtId_tten.Select()
            Exit Sub
        ElseIf txtId_tsitati.Text = "" Then
            MsgBox("O campo ""Situação de Ativação"" precisa ser preenchido!", vbExclamation)
            txtId_tsitati.Select()
            Exit Sub
        ElseIf txtDat_con.Text = "" Then
            ' This emptiness test comes before IsDate so that an empty box gets the "precisa ser
            ' preenchido" text. IsDate("") is also False, so without this branch an empty box
            ' would get the invalid-date message instead. A box holding only spaces is not "", so
            ' it skips this branch and fails IsDate below.
            MsgBox("O campo ""Data de Conexão"" precisa ser preenchido!", vbExclamation)
            txtDat_con.Select()
            Exit Sub

        ElseIf Not IsDate(txtDat_con.Text) Then
            ' With a day-first culture, "31/12/2020" passes IsDate, while "12/31/2020" and
            ' "31/02/2020" fail and end up here. SelectAll highlights the rejected text so the
            ' next keystroke replaces it.
            MsgBox("Digite uma data válida no campo ""Data de Conexão""!", vbExclamation)
            txtDat_con.Select()
            txtDat_con.SelectAll()
            Exit Sub
        Else
            ' The box is rewritten before the checks below run, so the date stays reformatted even
            ' if a later field fails. IsDate and Convert.ToDateTime both use the current culture.
            ' Under a day-first culture, "5/3/2020" becomes "05/03/2020". In the format string,
            ' "/" stands for the culture's date separator, not a literal slash.
            txtDat_con.Text = Format(Convert.ToDateTime(txtDat_con.Text), "dd/MM/yyyy")

            ' These two power fields are only tested for emptiness. The monthly fields below go
            ' through IsNumeric instead.
            If txtPot_inst.Text = "" Then
                MsgBox("O campo ""Potência Instalada (kW)"" precisa ser preenchido!", vbExclamation)
                ' Only "" fails, so "abc" or a lone space both pass. No TabControl1 page is chosen
                ' before Select here, unlike in the monthly branches.
                txtPot_inst.Select()
                Exit Sub
            ElseIf txtPot_cont.Text = "" Then
                MsgBox("O campo ""Potência Contratada Máxima (kW)"" precisa ser preenchido!", vbExclamation)
                txtPot_cont.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_01.Text) = False Then
                ' IsNumeric("") is False, so this single test catches both an empty box and text
                ' such as "12a", even though the message only asks for the field to be filled in.
                ' A value such as "150" passes.
                MsgBox("O campo ""kW 1º Período"" precisa ser preenchido!", vbExclamation)
                ' The tab is switched before Select because a control on a hidden tab page cannot
                ' take focus. Keep this order, or the user is left on the wrong page with focus
                ' unchanged.
                TabControl1.SelectedTab = TabPage1
                ' All twelve txtDem_p branches switch to TabPage1 before focusing their box. Each
                ' one repeats the page switch, so it does not matter which tab was showing when
                ' the click happened.
                txtDem_p_01.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_02.Text) = False Then
                MsgBox("O campo ""kW 2º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_02.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_03.Text) = False Then
                MsgBox("O campo ""kW 3º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_03.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_04.Text) = False Then
                MsgBox("O campo ""kW 4º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_04.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_05.Text) = False Then
                MsgBox("O campo ""kW 5º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_05.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_06.Text) = False Then
                MsgBox("O campo ""kW 6º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_06.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_07.Text) = False Then
                MsgBox("O campo ""kW 7º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_07.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_08.Text) = False Then
                MsgBox("O campo ""kW 8º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_08.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_09.Text) = False Then
                MsgBox("O campo ""kW 9º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_09.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_10.Text) = False Then
                MsgBox("O campo ""kW 10º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_10.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_11.Text) = False Then
                MsgBox("O campo ""kW 11º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                ' The txtDem_p series is checked in month order, so with several bad months the
                ' user is sent to the lowest-numbered one first.
                txtDem_p_11.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_p_12.Text) = False Then
                MsgBox("O campo ""kW 12º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage1
                txtDem_p_12.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_01.Text) = False Then
                ' The txtDem_f messages reuse the exact text of the txtDem_p ones, for example "kW
                ' 1º Período". The message alone cannot tell the two series apart; the switch to
                ' TabPage3 shows the user which series failed.
                MsgBox("O campo ""kW 1º Período"" precisa ser preenchido!", vbExclamation)
                ' The pages are checked in the order TabPage1, TabPage3, TabPage2, TabPage4, not
                ' in page-number order. With bad values on both TabPage2 and TabPage3, the user is
                ' sent to TabPage3 first and reaches TabPage2 only after fixing it.
                TabControl1.SelectedTab = TabPage3
                txtDem_f_01.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_02.Text) = False Then
                MsgBox("O campo ""kW 2º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_02.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_03.Text) = False Then
                MsgBox("O campo ""kW 3º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_03.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_04.Text) = False Then
                MsgBox("O campo ""kW 4º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_04.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_05.Text) = False Then
                MsgBox("O campo ""kW 5º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_05.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_06.Text) = False Then
                MsgBox("O campo ""kW 6º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_06.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_07.Text) = False Then
                MsgBox("O campo ""kW 7º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_07.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_08.Text) = False Then
                MsgBox("O campo ""kW 8º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_08.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_09.Text) = False Then
                MsgBox("O campo ""kW 9º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_09.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_10.Text) = False Then
                MsgBox("O campo ""kW 10º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_10.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_11.Text) = False Then
                MsgBox("O campo ""kW 11º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_11.Select()
                Exit Sub
            ElseIf IsNumeric(txtDem_f_12.Text) = False Then
                MsgBox("O campo ""kW 12º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage3
                txtDem_f_12.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_01.Text) = False Then
                ' The kWh series on TabPage2 is checked only after all 24 kW boxes pass. Its
                ' twelve branches follow the same test, message, switch and Select pattern as the
                ' kW branches.
                MsgBox("O campo ""kWh 1º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_01.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_02.Text) = False Then
                MsgBox("O campo ""kWh 2º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_02.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_03.Text) = False Then
                MsgBox("O campo ""kWh 3º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_03.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_04.Text) = False Then
                MsgBox("O campo ""kWh 4º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_04.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_05.Text) = False Then
                MsgBox("O campo ""kWh 5º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_05.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_06.Text) = False Then
                MsgBox("O campo ""kWh 6º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_06.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_07.Text) = False Then
                MsgBox("O campo ""kWh 7º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_07.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_08.Text) = False Then
                MsgBox("O campo ""kWh 8º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_08.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_09.Text) = False Then
                MsgBox("O campo ""kWh 9º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_09.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_10.Text) = False Then
                MsgBox("O campo ""kWh 10º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_10.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_11.Text) = False Then
                MsgBox("O campo ""kWh 11º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_11.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_p_12.Text) = False Then
                MsgBox("O campo ""kWh 12º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage2
                txtEne_p_12.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_01.Text) = False Then
                ' These messages match the txtEne_p ones word for word, so TabPage4 is the only
                ' thing that separates the two series. This group holds the last twelve of the 48
                ' monthly checks.
                MsgBox("O campo ""kWh 1º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_01.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_02.Text) = False Then
                MsgBox("O campo ""kWh 2º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_02.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_03.Text) = False Then
                MsgBox("O campo ""kWh 3º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_03.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_04.Text) = False Then
                MsgBox("O campo ""kWh 4º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_04.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_05.Text) = False Then
                MsgBox("O campo ""kWh 5º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_05.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_06.Text) = False Then
                MsgBox("O campo ""kWh 6º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_06.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_07.Text) = False Then
                MsgBox("O campo ""kWh 7º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_07.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_08.Text) = False Then
                MsgBox("O campo ""kWh 8º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_08.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_09.Text) = False Then
                MsgBox("O campo ""kWh 9º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_09.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_10.Text) = False Then
                MsgBox("O campo ""kWh 10º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_10.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_11.Text) = False Then
                MsgBox("O campo ""kWh 11º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                txtEne_f_11.Select()
                Exit Sub
            ElseIf IsNumeric(txtEne_f_12.Text) = False Then
                MsgBox("O campo ""kWh 12º Período"" precisa ser preenchido!", vbExclamation)
                TabControl1.SelectedTab = TabPage4
                ' At this point all 48 monthly boxes hold text that IsNumeric accepts.
                txtEne_f_12.Select()
                Exit Sub
            ElseIf IsNumeric(txtDic.Text) = False Then
                ' No TabControl1 page is selected before Select for DIC and FIC. The visible tab
                ' stays whichever one was last shown, for example one set by an earlier failed
                ' click.
                MsgBox("O campo ""DIC Apurado no Período (hrs)"" precisa ser preenchido!", vbExclamation)
                txtDic.Select()
                Exit Sub
            ElseIf IsNumeric(txtFic.Text) = False Then
                ' FIC gets the same IsNumeric test as DIC: "" and "abc" fail, while a number
                ' written in the current culture's format passes. The message again only asks for
                ' the field to be filled in.
                MsgBox("O campo ""FIC Apurado no Período"" precisa ser preenchido!", vbExclamation)
                txtFic.Select()
                ' This is the final early exit. If FIC passes, control falls to the Else branch,
                ' which calls Salvar.
                Exit Sub
            Else
                ' Reached only after every required field is non-empty, the connection date is
                ' reformatted, and all 48 monthly values plus DIC and FIC pass IsNumeric.
                Salvar()
            End If
        End If

    End Sub

End Class
