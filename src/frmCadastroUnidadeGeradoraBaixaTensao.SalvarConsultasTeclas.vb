Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeGeradoraBaixaTensao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts a blank unit. The whole form is cleared, so txtId ends up empty, and Salvar treats an
    ''' empty txtId as a new record and builds an INSERT rather than an UPDATE. A unit loaded before
    ''' this click is left as it is in the database; only the screen is reset.
    ''' </summary>
    Private Sub btNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNovo.Click

        ' Clearing also empties every reference group, so each lookup (ponnot, untrd, ctmt and the
        ' rest) has to be filled again before btSalvar lets the save through.
        Call Form_Clear(Me)
        ' Focus goes to the identifier, which is the first field Save checks.
        Me.txtCod_id.Select()

    End Sub


    ''' <summary>
    ''' Checks run top to bottom and stop at the first failure, so the user sees one message at a
    ''' time, and focus moves to the field that failed. Salvar is reached only when every check has
    ''' passed.
    ''' </summary>
    Private Sub btSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalvar.Click

        ' The identifier is checked first, matching where btNovo puts the cursor.
        If Trim(txtCod_id.Text) = "" Then
            ' Inside a VB string a doubled quote is one literal quote, so the message shows the
            ' field label in quotes, for example O campo "Código Identificador" precisa ser
            ' preenchido!. Every message below follows the same pattern.
            MsgBox("O campo ""Código Identificador"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtCod_id.Select()
            ' Exit Sub ends the handler here, so none of the later checks run and Salvar is not
            ' reached until this box has text.
            Exit Sub
        End If

        ' Trim makes a box holding only spaces count as empty, so "   " fails just as "" does.
        ' txtDist is also where Excluir puts the cursor after a delete.
        If Trim(txtDist.Text) = "" Then
            MsgBox("O campo ""Código da Distribuidora"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtDist.Select()
            Exit Sub
        End If

        ' This test has no Trim, so only a box that is truly empty is rejected here. Text made of
        ' spaces passes. The same goes for the other id fields, the date and the power fields.
        If (txtId_ponnot.Text) = "" Then
            MsgBox("O campo ""Ponto Notável Conectado"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_ponnot.Select()
            Exit Sub
        End If

        ' txtPac shares the KeyPress handler at the end of this file with the identifier and
        ' distributor boxes, and like them it is trimmed here before the test.
        If Trim(txtPac.Text) = "" Then
            MsgBox("O campo ""Ponto Acopl. Comum Elétr."" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtPac.Select()
            Exit Sub
        End If

        ' The CEG box has no KeyPress handler in this file, so any text is accepted as long as
        ' something other than spaces remains after Trim.
        If Trim(txtCeg.Text) = "" Then
            MsgBox("O campo ""CEG (Código Único de Empreendimentos de Geração)"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtCeg.Select()
            Exit Sub
        End If

        ' Only emptiness is tested. LocalizarUNTRD writes this box only when the transformer row
        ' exists, but text that was typed in and never looked up with Enter or F3 also passes, and
        ' Salvar stores it through Val as id_untrd.
        If (txtId_untrd.Text) = "" Then
            MsgBox("O campo ""Transformador de Distribuição"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_untrd.Select()
            Exit Sub
        End If

        ' For the medium voltage circuit only the id box is tested; txtDs_ctmt is not, and Salvar
        ' writes ds_ctmt as whatever text that box holds.
        If (txtId_ctmt.Text) = "" Then
            MsgBox("O campo ""Circuito de Média Tensão"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_ctmt.Select()
            Exit Sub
        End If

        If (txtId_untrs.Text) = "" Then
            MsgBox("O campo ""Transformador de Subestação"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_untrs.Select()
            Exit Sub
        End If

        ' Salvar turns this box into a number with Val, which reads the leading digits: "00012"
        ' gives 12, so the zero padding written by LocalizarSUB has no effect on the stored
        ' id_sub.
        If (txtId_sub.Text) = "" Then
            MsgBox("O campo ""Subestação"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_sub.Select()
            Exit Sub
        End If

        If (txtId_conj.Text) = "" Then
            MsgBox("O campo ""Conjunto"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_conj.Select()
            Exit Sub
        End If

        ' The address fields are trimmed, so text made only of spaces is rejected. SelectAll
        ' highlights what is in the box so the user can type straight over it.
        If Trim(txtLgrd.Text) = "" Then
            ' The address checks run in the order street, CEP, neighbourhood, municipality, and
            ' this order decides which message the user sees first when several of these boxes are
            ' blank.
            MsgBox("O campo ""Logradouro"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtLgrd.Select()
            txtLgrd.SelectAll()
            Exit Sub
        End If

        If Trim(txtCep.Text) = "" Then
            MsgBox("O campo ""CEP"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtCep.Select()
            txtCep.SelectAll()
            Exit Sub
        End If

        If Trim(txtBrr.Text) = "" Then
            MsgBox("O campo ""Bairro"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtBrr.Select()
            txtBrr.SelectAll()
            Exit Sub
        End If

        ' Of the four address boxes only the municipality goes through Numero in Salvar; street,
        ' CEP and neighbourhood are saved as plain text.
        If Trim(txtMun.Text) = "" Then
            MsgBox("O campo ""Município"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtMun.Select()
            txtMun.SelectAll()
            Exit Sub
        End If

        ' txtId_cnae is not in the SomenteInteger handler below, unlike the ponnot to tfascon id
        ' boxes. Its Enter handler still calls LocalizarCNAE only when IsNumeric accepts the text.
        If (txtId_cnae.Text) = "" Then
            MsgBox("O campo ""CNAE"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_cnae.Select()
            Exit Sub
        End If

        ' Only txtId_tfascon is required here; the wire count and phase boxes that
        ' LocalizarTFASCON fills are not tested, though Salvar feeds both through Numero.
        If (txtId_tfascon.Text) = "" Then
            MsgBox("O campo ""Fases de Conexão"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tfascon.Select()
            Exit Sub
        End If

        If (txtId_tgruten.Text) = "" Then
            MsgBox("O campo ""Grupo de Tensão"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tgruten.Select()
            Exit Sub
        End If

        ' The voltage group has four boxes, and only its id box is required here.
        If (txtId_tten.Text) = "" Then
            MsgBox("O campo ""Tensão de Fornecimento"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tten.Select()
            Exit Sub
        End If

        If (txtId_tsitati.Text) = "" Then
            MsgBox("O campo ""Situação de Ativação"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tsitati.Select()
            Exit Sub
        End If

        If (txtDat_con.Text) = "" Then
            MsgBox("O campo ""Data de Conexão"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtDat_con.Select()
            Exit Sub
        End If

        ' This runs only after the empty check above, so a blank date gets the "must be filled"
        ' message rather than the "invalid date" one. IsDate and Convert.ToDateTime both read the
        ' text in the current culture.
        If Not (IsDate(txtDat_con.Text)) Then
            ' SelectAll is used here, unlike in the empty case above, because the box holds text
            ' the user can overwrite in one go.
            MsgBox("Digite uma data válida no campo ""Data de Conexão""!", MsgBoxStyle.Exclamation)
            txtDat_con.Select()
            txtDat_con.SelectAll()
            Exit Sub
        Else
            ' The box is rewritten as dd/MM/yyyy before Salvar runs, so Salvar always sees a
            ' two-digit day and month and a four-digit year, whatever the user typed. For example,
            ' a day of 5 and a month of 3 come out as 05 and 03. If a later check fails, the
            ' reformatted text stays in the box.
            txtDat_con.Text = Format(Convert.ToDateTime(txtDat_con.Text), "dd/MM/yyyy")
        End If

        ' Both power fields are only checked for being non-empty here. Unlike the energy readings
        ' and DIC/FIC, they are not tested with IsNumeric.
        If (txtPot_inst.Text) = "" Then
            ' Salvar passes this value through Numero, so what reaches the database depends on
            ' that conversion, not on any check made here.
            MsgBox("O campo ""Potência Instalada (kW)"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtPot_inst.Select()
            Exit Sub
        End If

        If (txtPot_cont.Text) = "" Then
            MsgBox("O campo ""Potência Contratada Máxima (kW)"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtPot_cont.Select()
            Exit Sub
        End If

        ' IsNumeric is False for empty text, so this one test rejects both a blank box and a
        ' non-numeric one. That is why the message only says the field must be filled. The same
        ' holds for all twelve readings and for DIC and FIC.
        If Not (IsNumeric(txtEne_01.Text)) Then
            ' The twelve kWh boxes share the SomenteDouble KeyPress handler below, yet this test
            ' still checks the full text as it stands when Save is pressed.
            MsgBox("O campo ""kWh 1º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_01.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_02.Text)) Then
            MsgBox("O campo ""kWh 2º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_02.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_03.Text)) Then
            MsgBox("O campo ""kWh 3º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_03.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_04.Text)) Then
            MsgBox("O campo ""kWh 4º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_04.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_05.Text)) Then
            MsgBox("O campo ""kWh 5º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_05.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_06.Text)) Then
            MsgBox("O campo ""kWh 6º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_06.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_07.Text)) Then
            MsgBox("O campo ""kWh 7º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_07.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_08.Text)) Then
            MsgBox("O campo ""kWh 8º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_08.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_09.Text)) Then
            MsgBox("O campo ""kWh 9º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_09.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_10.Text)) Then
            MsgBox("O campo ""kWh 10º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_10.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_11.Text)) Then
            MsgBox("O campo ""kWh 11º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_11.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtEne_12.Text)) Then
            MsgBox("O campo ""kWh 12º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_12.Select()
            Exit Sub
        End If

        ' txtDic and txtFic are not in the SomenteDouble handler list, so this IsNumeric test is
        ' the only numeric check they get in this file.
        If Not (IsNumeric(txtDic.Text)) Then
            MsgBox("O campo ""DIC Apurado no Período (hrs)"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtDic.Select()
            Exit Sub
        End If

        If Not (IsNumeric(txtFic.Text)) Then
            MsgBox("O campo ""FIC Apurado no Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtFic.Select()
            Exit Sub
        End If

        ' By this point every required box has text, every reading and indicator is numeric, and
        ' the connection date has been normalised.
        Call Salvar()

    End Sub

    ''' <summary>
    ''' Excluir works only from txtId, so a unit has to be loaded, through btPesquisar or Localizar,
    ''' before this button has any effect.
    ''' </summary>
    Private Sub btExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExcluir.Click

        ' Delete runs without any of the field checks that Save makes.
        Call Excluir()

    End Sub

    ''' <summary>
    ''' "Localizar" is the name of this form's public Sub Localizar(pId), which loads one unit into
    ''' every box. Each search button below passes the name of its matching Localizar* method in the
    ''' same way.
    ''' </summary>
    Private Sub btPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPesquisar.Click

        Call PesquisarUGBT(Me, "Localizar", "")

    End Sub

    Private Sub btFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFechar.Click

        ' Close follows the usual Windows Forms path, so any FormClosing handler still runs.
        Me.Close()

    End Sub

    ' Lookups: the search button, F3 and Enter in the id box, and Limpar.
    Private Sub btPesquisarPONNOT1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarPONNOT1.Click
        ' "LocalizarPONNOT" matches the public lookup method for this group by name only, so
        ' renaming that method would leave this string naming a method that no longer exists.
        Call modPesquisa.PesquisarPONNOT(Me, "LocalizarPONNOT", "")
    End Sub

    ''' <summary>
    ''' Limpar empties only the two ponnot boxes and runs no query. The empty id then fails the
    ''' ponnot check in btSalvar until a new point is chosen.
    ''' </summary>
    Private Sub btLimparPONNOT1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparPONNOT1.Click
        txtId_ponnot.Clear()
        txtPn_con.Clear()
        txtId_ponnot.Select()
    End Sub

    ''' <summary>
    ''' F3 opens the search through the button's own Click handler, so the keyboard and the mouse
    ''' follow one path. Enter looks the id up directly: typing 42 and pressing Enter calls
    ''' LocalizarPONNOT(42), which shows 00042 when the row exists.
    ''' </summary>
    Private Sub txtId_ponnot_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_ponnot.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' SuppressKeyPress keeps the key from reaching the text box as input, so F3 adds
            ' nothing to the text.
            e.SuppressKeyPress = True
            btPesquisarPONNOT1.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_ponnot.Text) Then
            ' Because the condition also tests IsNumeric, Enter on an empty or non-numeric box
            ' falls through unhandled and no lookup is made.
            e.SuppressKeyPress = True
            ' CInt turns the text into the Integer parameter and drops leading zeros, so "00042"
            ' and "42" look up the same row.
            Call LocalizarPONNOT(CInt(txtId_ponnot.Text))
        End If
    End Sub

    Private Sub btPesquisarUNTRD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarUNTRD.Click
        Call modPesquisa.PesquisarUNTRD(Me, "LocalizarUNTRD", "")
    End Sub

    ''' <summary>
    ''' Clearing the transformer boxes leaves every other group as it is, in the same way that
    ''' LocalizarUNTRD clears only this group.
    ''' </summary>
    Private Sub btLimparUNTRD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparUNTRD.Click
        txtId_untrd.Clear()
        txtUni_tr_d.Clear()
        txtId_untrd.Select()
    End Sub

    ''' <summary>
    ''' Same key handling as the ponnot box: F3 searches, and Enter with numeric text loads the
    ''' transformer by id.
    ''' </summary>
    Private Sub txtId_untrd_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_untrd.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarUNTRD.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_untrd.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarUNTRD(CInt(txtId_untrd.Text))
        End If
    End Sub

    Private Sub btPesquisarCTMT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarCTMT.Click
        Call modPesquisa.PesquisarCTMT(Me, "LocalizarCTMT", "")
    End Sub

    Private Sub btLimparCTMT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparCTMT.Click
        txtId_ctmt.Clear()
        txtCtmt.Clear()
        ' The circuit group also has a description box, so Limpar clears three boxes here against
        ' two for the transformer groups.
        txtDs_ctmt.Clear()
        txtId_ctmt.Select()
    End Sub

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
    ''' This box has no SomenteInteger handler in this file. If its text is not numeric, Enter does
    ''' nothing, and only F3 or a numeric id leads to a lookup.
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
    ''' Four boxes are cleared, matching the four that LocalizarTFASCON fills: id, code, wire count
    ''' and phases.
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

    ''' <summary>
    ''' Unlike most search calls here, this one passes a table name, "tgruten", as the third
    ''' argument. It is the same table that LocalizarTGRUTEN reads from the BD_Dda_Nss schema.
    ''' </summary>
    Private Sub btPesquisarGrupoTensao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarGrupoTensao.Click
        Call modPesquisa.Pesquisar_DDA_Tabela_Padrao_1(Me, "LocalizarTGRUTEN", "tgruten")
    End Sub

    Private Sub btLimparGrupoTensao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparGrupoTensao.Click
        txtId_tgruten.Clear()
        txtGru_ten.Clear()
        txtDs_tgruten.Clear()
        txtId_tgruten.Select()
    End Sub

    Private Sub txtId_tgruten_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_tgruten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            btPesquisarGrupoTensao.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(txtId_tgruten.Text) Then
            e.SuppressKeyPress = True
            Call LocalizarTGRUTEN(CInt(txtId_tgruten.Text))
        End If
    End Sub

    ''' <summary>
    ''' The supply voltage search has its own routine and also receives its table name, "tten",
    ''' which is the table LocalizarTTEN queries.
    ''' </summary>
    Private Sub btPesquisarTensaoFornecimento_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTensaoFornecimento.Click
        Call modPesquisa.Pesquisar_DDA_Tabela_tten(Me, "LocalizarTTEN", "tten")
    End Sub

    ''' <summary>
    ''' Four boxes are cleared here, the same four that LocalizarTTEN clears before its query.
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

    ''' <summary>
    ''' The activation status table is also read from BD_Dda_Nss, yet its search call passes an
    ''' empty third argument, as the BD_Bdgd groups do.
    ''' </summary>
    Private Sub btPesquisarTSITATI_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTSITATI.Click
        Call modPesquisa.PesquisarTSITATI(Me, "LocalizarTSITATI", "")
    End Sub

    Private Sub btLimparTSITATI_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTSITATI.Click
        txtId_tsitati.Clear()
        txtSit_ativ.Clear()
        txtDs_tsitati.Clear()
        txtId_tsitati.Select()
    End Sub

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
    ''' One KeyPress handler serves seven id boxes, from ponnot to tfascon; the cnae, tgruten, tten
    ''' and tsitati id boxes are not in this list.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtId_ponnot.KeyPress, txtId_untrd.KeyPress, txtId_ctmt.KeyPress, txtId_untrs.KeyPress,
            txtId_sub.KeyPress, txtId_conj.KeyPress, txtId_tfascon.KeyPress
        ' Passing sender lets the one routine act on whichever box raised the event.
        Call SomenteInteger(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' Only the twelve energy boxes are listed; the two power boxes, DIC and FIC are not in this
    ''' list.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtEne_01.KeyPress, txtEne_02.KeyPress, txtEne_03.KeyPress, txtEne_04.KeyPress,
            txtEne_05.KeyPress, txtEne_06.KeyPress, txtEne_07.KeyPress, txtEne_08.KeyPress,
            txtEne_09.KeyPress, txtEne_10.KeyPress, txtEne_11.KeyPress, txtEne_12.KeyPress
        Call SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' The identifier, distributor and PAC boxes share one handler. These boxes are the first,
    ''' second and fourth checks in btSalvar, and all three are trimmed there.
    ''' </summary>
    Private Sub txtCod_id_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtCod_id.KeyPress, txtDist.KeyPress, txtPac.KeyPress
        ' The routine receives the typed character and the box that raised the event, so this one
        ' call covers all three boxes.
        Clas_Main.TrataCampoCodIdModulo10(e.KeyChar, sender)
    End Sub

End Class
