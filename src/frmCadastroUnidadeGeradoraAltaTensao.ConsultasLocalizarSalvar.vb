Imports ADODB
Imports VB = Microsoft.VisualBasic
Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeGeradoraAltaTensao
    Inherits System.Windows.Forms.Form


#Region "Eventos dos botões"
    ''' <summary>
    ''' Excluir asks for confirmation itself and does nothing when txtId is empty, so the button
    ''' needs no checks of its own and can be pressed with an empty form.
    ''' </summary>
    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click

        Call Excluir()

    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click

        ' The search receives this form and the string "Localizar", which matches the name of this
        ' form's public Localizar method; the third argument is left empty, unlike the two voltage
        ' searches further down.
        Call modPesquisa.PesquisarUGAT(Me, "Localizar", "")

    End Sub

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click

        ' Closing the form here does not call Salvar, so any edits still in the boxes are dropped
        ' unless they were saved first.
        Me.Close()

    End Sub

    ' Lookups: the search button, F3 and Enter in the id box, and Limpar.
    Private Sub btPesquisarPONNOT1_Click(sender As Object, e As EventArgs) Handles btPesquisarPONNOT1.Click
        ' The string "LocalizarPONNOT" matches the method that refills only the connection-point
        ' boxes, whereas btPesquisar passes "Localizar", the method that reloads the whole unit.
        Call modPesquisa.PesquisarPONNOT(Me, "LocalizarPONNOT", "")
    End Sub

    ''' <summary>
    ''' The id box and its code box are cleared together so they never disagree; a later Salvar then
    ''' stores Val("") = 0 as id_ponnot_1 and an empty pn_con_1.
    ''' </summary>
    Private Sub btLimparPONNOT1_Click(sender As Object, e As EventArgs) Handles btLimparPONNOT1.Click
        Me.txtId_ponnot.Clear()
        Me.txtPn_con.Clear()
        ' Focus goes back to the id box so a new id can be typed at once, with Enter or F3 there
        ' starting the next lookup.
        Me.txtId_ponnot.Select()
    End Sub

    ''' <summary>
    ''' F3 and Enter drive the same lookups as the buttons; Enter with text that IsNumeric rejects
    ''' falls through and does nothing. For example, typing 12 and pressing Enter calls
    ''' LocalizarPONNOT(12), which shows the box again as "00012".
    ''' </summary>
    Private Sub txtId_ponnot_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_ponnot.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' SuppressKeyPress stops the key from also raising KeyPress on the box, so neither F3
            ' nor Enter reaches the character filters below.
            e.SuppressKeyPress = True
            Me.btPesquisarPONNOT1.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.txtId_ponnot.Text) Then
            e.SuppressKeyPress = True
            ' CInt rounds a decimal entry to the nearest even integer, so "7.5" looks up 8 and
            ' "6.5" looks up 6, and numeric text beyond the Integer range makes it throw before
            ' any query runs.
            Call Me.LocalizarPONNOT(CInt(Me.txtId_ponnot.Text))
        End If
    End Sub

    ''' <summary>
    ''' The circuit search is given "LocalizarCTAT", the name of the method below that fills the
    ''' three circuit boxes.
    ''' </summary>
    Private Sub btPesquisarCTAT_Click(sender As Object, e As EventArgs) Handles btPesquisarCTAT.Click
        Call modPesquisa.PesquisarCircuitoAltaTensao(Me, "LocalizarCTAT", "")
    End Sub

    ''' <summary>
    ''' These are the same three boxes LocalizarCTAT clears; Salvar would store the emptied id as 0
    ''' and the code and name as empty strings.
    ''' </summary>
    Private Sub btLimparCTAT_Click(sender As Object, e As EventArgs) Handles btLimparCTAT.Click
        Me.txtId_ctat.Clear()
        Me.txtCtat.Clear()
        Me.txtDs_ctat.Clear()
        Me.txtId_ctat.Select()
    End Sub

    ''' <summary>
    ''' Same keyboard pattern as the connection-point box, routed to LocalizarCTAT; only digits
    ''' typed here pass the SomenteInteger filter below.
    ''' </summary>
    Private Sub txtId_ctat_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_ctat.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.btPesquisarCTAT.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.txtId_ctat.Text) Then
            e.SuppressKeyPress = True
            Call Me.LocalizarCTAT(CInt(Me.txtId_ctat.Text))
        End If
    End Sub

    Private Sub btPesquisarSUB_Click(sender As Object, e As EventArgs) Handles btPesquisarSUB.Click
        ' Paired with "LocalizarSUB", which fills the substation id, code and name boxes.
        Call modPesquisa.PesquisarSUB(Me, "LocalizarSUB", "")
    End Sub

    Private Sub btLimparSUB_Click(sender As Object, e As EventArgs) Handles btLimparSUB.Click
        Me.txtId_sub.Clear()
        Me.txtSub.Clear()
        Me.txtDs_sub.Clear()
        Me.txtId_sub.Select()
    End Sub

    ''' <summary>
    ''' F3 opens the substation search and Enter with a numeric id loads that substation directly
    ''' through LocalizarSUB.
    ''' </summary>
    Private Sub txtId_sub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_sub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.btPesquisarSUB.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.txtId_sub.Text) Then
            e.SuppressKeyPress = True
            Call Me.LocalizarSUB(CInt(Me.txtId_sub.Text))
        End If
    End Sub

    Private Sub btPesquisarCONJ_Click(sender As Object, e As EventArgs) Handles btPesquisarCONJ.Click
        ' Paired with "LocalizarCONJ", which fills the three conjunto boxes from the conj table.
        Call modPesquisa.PesquisarCONJ(Me, "LocalizarCONJ", "")
    End Sub

    Private Sub btLimparCONJ_Click(sender As Object, e As EventArgs) Handles btLimparCONJ.Click
        Me.txtId_conj.Clear()
        Me.txtConj.Clear()
        Me.txtDs_conj.Clear()
        Me.txtId_conj.Select()
    End Sub

    ''' <summary>
    ''' Enter with a numeric id calls LocalizarCONJ, which clears and refills only the conjunto
    ''' boxes.
    ''' </summary>
    Private Sub txtId_conj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_conj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.btPesquisarCONJ.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.txtId_conj.Text) Then
            e.SuppressKeyPress = True
            Call Me.LocalizarCONJ(CInt(Me.txtId_conj.Text))
        End If
    End Sub

    Private Sub btPesquisarCnae_Click(sender As Object, e As EventArgs) Handles btPesquisarCnae.Click
        ' Paired with "LocalizarCNAE", which reads the codigo and descricao columns instead of
        ' cod_id and nom.
        Call modPesquisa.PesquisarCnae(Me, "LocalizarCNAE", "")
    End Sub

    Private Sub btLimparCnae_Click(sender As Object, e As EventArgs) Handles btLimparCnae.Click
        Me.txtId_cnae.Clear()
        Me.txtCnae.Clear()
        Me.txtDs_cnae.Clear()
        Me.txtId_cnae.Select()
    End Sub

    ''' <summary>
    ''' The cnae id box is not in the SomenteInteger handler list, so its typing is not filtered;
    ''' Enter still acts only when IsNumeric accepts the whole text.
    ''' </summary>
    Private Sub txtId_cnae_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_cnae.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.btPesquisarCnae.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.txtId_cnae.Text) Then
            e.SuppressKeyPress = True
            Call Me.LocalizarCNAE(CInt(Me.txtId_cnae.Text))
        End If
    End Sub

    Private Sub btPesquisarTFASCON_Click(sender As Object, e As EventArgs) Handles btPesquisarTFASCON.Click
        ' Paired with "LocalizarTFASCON", the one lookup that fills four boxes, including wire
        ' count and phases.
        Call modPesquisa.PesquisarTFASCON(Me, "LocalizarTFASCON", "")
    End Sub

    Private Sub btLimparTFASCON_Click(sender As Object, e As EventArgs) Handles btLimparTFASCON.Click
        ' All four phase boxes are cleared, the same set LocalizarTFASCON clears before its query.
        Me.txtId_tfascon.Clear()
        Me.txtFas_con.Clear()
        Me.txtQuant_fios_tfascon.Clear()
        Me.txtFases_tfascon.Clear()
        Me.txtId_tfascon.Select()
    End Sub

    ''' <summary>
    ''' Enter with a numeric id calls LocalizarTFASCON, which reads from BD_Dda_Nss rather than
    ''' BD_Bdgd.
    ''' </summary>
    Private Sub txtId_tfascon_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_tfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.btPesquisarTFASCON.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.txtId_tfascon.Text) Then
            e.SuppressKeyPress = True
            Call Me.LocalizarTFASCON(CInt(Me.txtId_tfascon.Text))
        End If
    End Sub

    Private Sub btPesquisarGrupoTensao_Click(sender As Object, e As EventArgs) Handles btPesquisarGrupoTensao.Click
        ' Unlike the other searches, this one goes through the shared
        ' Pesquisar_DDA_Tabela_Padrao_1 routine and names its table, "tgruten", as the third
        ' argument.
        Call modPesquisa.Pesquisar_DDA_Tabela_Padrao_1(Me, "LocalizarTGRUTEN", "tgruten")
    End Sub

    Private Sub btLimparGrupoTensao_Click(sender As Object, e As EventArgs) Handles btLimparGrupoTensao.Click
        Me.txtId_tgruten.Clear()
        Me.txtGru_ten.Clear()
        Me.txtDs_tgruten.Clear()
        Me.txtId_tgruten.Select()
    End Sub

    ''' <summary>
    ''' The voltage group id box is also outside the SomenteInteger list; Enter loads through
    ''' LocalizarTGRUTEN only when the text is numeric.
    ''' </summary>
    Private Sub txtId_tgruten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_tgruten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.btPesquisarGrupoTensao.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.txtId_tgruten.Text) Then
            e.SuppressKeyPress = True
            Call Me.LocalizarTGRUTEN(CInt(Me.txtId_tgruten.Text))
        End If
    End Sub

    Private Sub btPesquisarTensaoFornecimento_Click(sender As Object, e As EventArgs) Handles btPesquisarTensaoFornecimento.Click
        ' The supply voltage search uses its own routine, Pesquisar_DDA_Tabela_tten, and names the
        ' table "tten" as the third argument.
        Call modPesquisa.Pesquisar_DDA_Tabela_tten(Me, "LocalizarTTEN", "tten")
    End Sub

    Private Sub btLimparTensaoFornecimento_Click(sender As Object, e As EventArgs) Handles btLimparTensaoFornecimento.Click
        ' All four voltage boxes are cleared, matching the set LocalizarTTEN clears, including the
        ' crossed pair txtTen_tten and txtTen_forn.
        Me.txtId_tten.Clear()
        Me.txtTen_tten.Clear()
        Me.txtTen_forn.Clear()
        Me.txtDs_tten.Clear()
        Me.txtId_tten.Select()
    End Sub

    ''' <summary>
    ''' Enter with a numeric id calls LocalizarTTEN, which refills the four voltage boxes from
    ''' BD_Dda_Nss.
    ''' </summary>
    Private Sub txtId_tten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_tten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.btPesquisarTensaoFornecimento.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.txtId_tten.Text) Then
            e.SuppressKeyPress = True
            Call Me.LocalizarTTEN(CInt(Me.txtId_tten.Text))
        End If
    End Sub

    Private Sub btPesquisarTSITATI_Click(sender As Object, e As EventArgs) Handles btPesquisarTSITATI.Click
        ' Paired with "LocalizarTSITATI", which fills the activation status id, code and
        ' description boxes.
        Call modPesquisa.PesquisarTSITATI(Me, "LocalizarTSITATI", "")
    End Sub

    Private Sub btLimparTSITATI_Click(sender As Object, e As EventArgs) Handles btLimparTSITATI.Click
        Me.txtId_tsitati.Clear()
        Me.txtSit_ativ.Clear()
        Me.txtDs_tsitati.Clear()
        Me.txtId_tsitati.Select()
    End Sub

    ''' <summary>
    ''' Enter with a numeric id calls LocalizarTSITATI; this id box is not in the SomenteInteger
    ''' list either.
    ''' </summary>
    Private Sub txtId_tsitati_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_tsitati.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Me.btPesquisarTSITATI.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.txtId_tsitati.Text) Then
            e.SuppressKeyPress = True
            Call Me.LocalizarTSITATI(CInt(Me.txtId_tsitati.Text))
        End If
    End Sub

    ''' <summary>
    ''' Only five id boxes are wired to SomenteInteger here: ponnot, ctat, sub, conj and tfascon.
    ''' The cnae, tgruten, tten and tsitati id boxes are not listed, so their typing is not filtered
    ''' by this handler.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtId_ponnot.KeyPress, txtId_ctat.KeyPress, txtId_sub.KeyPress, txtId_conj.KeyPress,
            txtId_tfascon.KeyPress
        Call SomenteInteger(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' This handler covers all 48 monthly boxes, twelve for each of the dem_p, dem_f, ene_p and
    ''' ene_f series; pot_inst, pot_cont, dic and fic are not in the list, though Salvar converts
    ''' them with Numero too.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDem_p_01.KeyPress, txtDem_p_02.KeyPress, txtDem_p_03.KeyPress, txtDem_p_04.KeyPress,
            txtDem_p_05.KeyPress, txtDem_p_06.KeyPress, txtDem_p_07.KeyPress, txtDem_p_08.KeyPress,
            txtDem_p_09.KeyPress, txtDem_p_10.KeyPress, txtDem_p_11.KeyPress, txtDem_p_12.KeyPress,
            txtDem_f_01.KeyPress, txtDem_f_02.KeyPress, txtDem_f_03.KeyPress, txtDem_f_04.KeyPress,
            txtDem_f_05.KeyPress, txtDem_f_06.KeyPress, txtDem_f_07.KeyPress, txtDem_f_08.KeyPress,
            txtDem_f_09.KeyPress, txtDem_f_10.KeyPress, txtDem_f_11.KeyPress, txtDem_f_12.KeyPress,
            txtEne_p_01.KeyPress, txtEne_p_02.KeyPress, txtEne_p_03.KeyPress, txtEne_p_04.KeyPress,
            txtEne_p_05.KeyPress, txtEne_p_06.KeyPress, txtEne_p_07.KeyPress, txtEne_p_08.KeyPress,
            txtEne_p_09.KeyPress, txtEne_p_10.KeyPress, txtEne_p_11.KeyPress, txtEne_p_12.KeyPress,
            txtEne_f_01.KeyPress, txtEne_f_02.KeyPress, txtEne_f_03.KeyPress, txtEne_f_04.KeyPress,
            txtEne_f_05.KeyPress, txtEne_f_06.KeyPress, txtEne_f_07.KeyPress, txtEne_f_08.KeyPress,
            txtEne_f_09.KeyPress, txtEne_f_10.KeyPress, txtEne_f_11.KeyPress, txtEne_f_12.KeyPress
        Call SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' txtCod_id, txtDist and txtPac share TrataCampoCodIdModulo10, which receives each typed
    ''' character together with the box it came from.
    ''' </summary>
    Private Sub txtCod_id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCod_id.KeyPress, txtDist.KeyPress, txtPac.KeyPress
        Clas_Main.TrataCampoCodIdModulo10(e.KeyChar, sender)
    End Sub
#End Region

#Region "Funções"

    ''' <summary>
    ''' Loads one unit by id into every box of the form, including the codes and descriptions of its
    ''' linked lookups.
    ''' </summary>
    Public Sub Localizar(pId As Integer)

        ' strSQL is built in three steps: column list, schema-qualified table taken from
        ' Me.tabela, and the id filter.
        Dim strSQL As String = ""
        Dim rst As New Recordset

        ' The whole form is cleared before querying, so a missing id or a failed query never
        ' leaves the previous unit's values on screen.
        Form_Clear(Me)

        strSQL = "SELECT * "
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Bdgd & "." & Me.tabela & " "
        ' pId is an Integer, so only its digits reach the WHERE clause; for pId = 42 the query
        ' ends with "WHERE `id` = 42".
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        ' When Query_Consult returns False, no message is shown and the cleared form stays empty.
        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            ' RecordCount > 0 is the only check, so when several rows share an id the fields read
            ' are those of the row the recordset is positioned on.
            If rst.RecordCount > 0 Then

                ' Ids are shown zero-padded to five digits, so 42 becomes "00042". Ids above 99999
                ' keep all their digits, so 123456 stays "123456".
                Me.txtId.Text = VB.Format(pId, "00000")
                ' A database NULL arrives as DBNull, whose ToString is an empty string, so the
                ' columns read through ToString simply leave their box blank.
                Me.txtCod_id.Text = rst.Fields("cod_id").Value.ToString
                ' The unit stores its connection point as id_ponnot_1 and pn_con_1.
                ' LocalizarPONNOT fills the same two boxes from the ponnot table.
                Me.txtId_ponnot.Text = VB.Format(rst.Fields("id_ponnot_1").Value, "00000")
                Me.txtPn_con.Text = rst.Fields("pn_con_1").Value.ToString
                Me.txtDist.Text = rst.Fields("dist").Value.ToString
                Me.txtPac.Text = rst.Fields("pac").Value.ToString
                Me.txtCeg.Text = rst.Fields("ceg").Value.ToString
                ' Each lookup id is padded like txtId; a stored 7 shows as "00007", which Val in
                ' Salvar and the lookup Enter handlers read back as 7.
                Me.txtId_ctat.Text = VB.Format(rst.Fields("id_ctat").Value, "00000")
                Me.txtCtat.Text = rst.Fields("ctat").Value.ToString
                Me.txtDs_ctat.Text = rst.Fields("ds_ctat").Value.ToString
                Me.txtId_sub.Text = VB.Format(rst.Fields("id_sub").Value, "00000")
                Me.txtSub.Text = rst.Fields("sub").Value.ToString
                Me.txtDs_sub.Text = rst.Fields("ds_sub").Value.ToString
                Me.txtId_conj.Text = VB.Format(rst.Fields("id_conj").Value, "00000")
                Me.txtConj.Text = rst.Fields("conj").Value.ToString
                Me.txtDs_conj.Text = rst.Fields("ds_conj").Value.ToString
                ' Unlike most fields above, these values are assigned without ToString, so each of
                ' these columns is expected to hold a value for the unit.
                Me.txtMun.Text = rst.Fields("mun").Value
                Me.txtLgrd.Text = rst.Fields("lgrd").Value.ToString
                Me.txtBrr.Text = rst.Fields("brr").Value.ToString
                Me.txtCep.Text = rst.Fields("cep").Value.ToString
                Me.txtId_cnae.Text = VB.Format(rst.Fields("id_cnae").Value, "00000")
                Me.txtCnae.Text = rst.Fields("cnae").Value.ToString
                Me.txtDs_cnae.Text = rst.Fields("ds_cnae").Value.ToString
                Me.txtId_tfascon.Text = VB.Format(rst.Fields("id_tfascon").Value, "00000")
                Me.txtFas_con.Text = rst.Fields("fas_con").Value.ToString
                ' The wire count and phases boxes take the raw field values here, while
                ' LocalizarTFASCON fills the same boxes through ToString.
                Me.txtQuant_fios_tfascon.Text = rst.Fields("quant_fios_tfascon").Value
                Me.txtFases_tfascon.Text = rst.Fields("fases_tfascon").Value
                Me.txtId_tgruten.Text = VB.Format(rst.Fields("id_tgruten").Value, "00000")
                Me.txtGru_ten.Text = rst.Fields("gru_ten").Value.ToString
                Me.txtDs_tgruten.Text = rst.Fields("ds_tgruten").Value.ToString
                Me.txtId_tten.Text = VB.Format(rst.Fields("id_tten").Value, "00000")
                ' The voltage pair is crossed: ten_forn goes into txtTen_tten and ten_tten into
                ' txtTen_forn. Salvar writes them back crossed the same way, so loading and then
                ' saving keeps each column's value; changing only one side would swap them.
                Me.txtTen_tten.Text = rst.Fields("ten_forn").Value.ToString
                Me.txtTen_forn.Text = rst.Fields("ten_tten").Value
                Me.txtDs_tten.Text = rst.Fields("ds_tten").Value.ToString
                Me.txtId_tsitati.Text = VB.Format(rst.Fields("id_tsitati").Value, "00000")
                Me.txtSit_ativ.Text = rst.Fields("sit_ativ").Value.ToString
                Me.txtDs_tsitati.Text = rst.Fields("ds_tsitati").Value.ToString
                ' The text shown for dat_con comes from the implicit conversion of the field value
                ' to String under the current culture, while Salvar parses this box only with the
                ' exact dd/MM/yyyy pattern.
                Me.txtDat_con.Text = rst.Fields("dat_con").Value
                ' The installed and contracted power values fill plain boxes that Salvar later
                ' converts back through Numero.
                Me.txtPot_inst.Text = rst.Fields("pot_inst").Value
                Me.txtPot_cont.Text = rst.Fields("pot_cont").Value
                ' Each series has twelve monthly columns numbered 01 to 12. Every box maps to the
                ' column with the same series and number.
                Me.txtDem_p_01.Text = rst.Fields("dem_p_01").Value
                Me.txtDem_p_02.Text = rst.Fields("dem_p_02").Value
                Me.txtDem_p_03.Text = rst.Fields("dem_p_03").Value
                Me.txtDem_p_04.Text = rst.Fields("dem_p_04").Value
                Me.txtDem_p_05.Text = rst.Fields("dem_p_05").Value
                Me.txtDem_p_06.Text = rst.Fields("dem_p_06").Value
                Me.txtDem_p_07.Text = rst.Fields("dem_p_07").Value
                Me.txtDem_p_08.Text = rst.Fields("dem_p_08").Value
                Me.txtDem_p_09.Text = rst.Fields("dem_p_09").Value
                Me.txtDem_p_10.Text = rst.Fields("dem_p_10").Value
                Me.txtDem_p_11.Text = rst.Fields("dem_p_11").Value
                Me.txtDem_p_12.Text = rst.Fields("dem_p_12").Value
                Me.txtDem_f_01.Text = rst.Fields("dem_f_01").Value
                Me.txtDem_f_02.Text = rst.Fields("dem_f_02").Value
                Me.txtDem_f_03.Text = rst.Fields("dem_f_03").Value
                Me.txtDem_f_04.Text = rst.Fields("dem_f_04").Value
                Me.txtDem_f_05.Text = rst.Fields("dem_f_05").Value
                Me.txtDem_f_06.Text = rst.Fields("dem_f_06").Value
                Me.txtDem_f_07.Text = rst.Fields("dem_f_07").Value
                Me.txtDem_f_08.Text = rst.Fields("dem_f_08").Value
                Me.txtDem_f_09.Text = rst.Fields("dem_f_09").Value
                Me.txtDem_f_10.Text = rst.Fields("dem_f_10").Value
                Me.txtDem_f_11.Text = rst.Fields("dem_f_11").Value
                Me.txtDem_f_12.Text = rst.Fields("dem_f_12").Value
                Me.txtEne_p_01.Text = rst.Fields("ene_p_01").Value
                Me.txtEne_p_02.Text = rst.Fields("ene_p_02").Value
                Me.txtEne_p_03.Text = rst.Fields("ene_p_03").Value
                Me.txtEne_p_04.Text = rst.Fields("ene_p_04").Value
                Me.txtEne_p_05.Text = rst.Fields("ene_p_05").Value
                Me.txtEne_p_06.Text = rst.Fields("ene_p_06").Value
                Me.txtEne_p_07.Text = rst.Fields("ene_p_07").Value
                Me.txtEne_p_08.Text = rst.Fields("ene_p_08").Value
                Me.txtEne_p_09.Text = rst.Fields("ene_p_09").Value
                Me.txtEne_p_10.Text = rst.Fields("ene_p_10").Value
                Me.txtEne_p_11.Text = rst.Fields("ene_p_11").Value
                Me.txtEne_p_12.Text = rst.Fields("ene_p_12").Value
                Me.txtEne_f_01.Text = rst.Fields("ene_f_01").Value
                Me.txtEne_f_02.Text = rst.Fields("ene_f_02").Value
                Me.txtEne_f_03.Text = rst.Fields("ene_f_03").Value
                Me.txtEne_f_04.Text = rst.Fields("ene_f_04").Value
                Me.txtEne_f_05.Text = rst.Fields("ene_f_05").Value
                Me.txtEne_f_06.Text = rst.Fields("ene_f_06").Value
                Me.txtEne_f_07.Text = rst.Fields("ene_f_07").Value
                Me.txtEne_f_08.Text = rst.Fields("ene_f_08").Value
                Me.txtEne_f_09.Text = rst.Fields("ene_f_09").Value
                Me.txtEne_f_10.Text = rst.Fields("ene_f_10").Value
                Me.txtEne_f_11.Text = rst.Fields("ene_f_11").Value
                Me.txtEne_f_12.Text = rst.Fields("ene_f_12").Value
                ' dic and fic are read without ToString like the monthly series, and Salvar sends
                ' them back through Numero.
                Me.txtDic.Text = rst.Fields("dic").Value
                Me.txtFic.Text = rst.Fields("fic").Value
                ' descr is read through ToString, so a NULL description shows as an empty box
                ' rather than failing the load.
                Me.txtDescr.Text = rst.Fields("descr").Value.ToString

            Else
                ' This message appears only when the query succeeded but returned no row; the form
                ' stays as Form_Clear left it, with txtId empty, so a following Salvar inserts.
                MsgBox("Registro não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        ' Focus is set after the If, so it also runs when the record is not found or the query
        ' fails.
        Me.txtCod_id.Select()
        ' SelectAll highlights the code so the user can type over it straight away.
        Me.txtCod_id.SelectAll()

    End Sub

    ''' <summary>
    ''' Each Localizar method below loads a single lookup by id and replaces only that lookup's
    ''' boxes. All other fields on the form are left as they are.
    ''' </summary>
    Public Sub LocalizarPONNOT(pId As Integer)

        Dim strSQL As String = ""
        Dim rst As New Recordset

        ' The lookup boxes are cleared first, so a missing id leaves them empty instead of showing
        ' the previous choice.
        Me.txtId_ponnot.Clear()
        Me.txtPn_con.Clear()

        ' Only cod_id is selected because the connection point has just one text box on this form
        ' besides its id.
        strSQL = "SELECT `cod_id` "
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`ponnot` "
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then

                ' The id box is refilled from pId rather than from a column, padded to five
                ' digits, so 12 shows as "00012".
                Me.txtId_ponnot.Text = VB.Format(pId, "00000")
                ' The connection point's cod_id goes into txtPn_con, the same box Localizar fills
                ' from pn_con_1.
                Me.txtPn_con.Text = rst.Fields("cod_id").Value.ToString

            Else
                ' After this message both boxes stay empty because they were cleared before the
                ' query, so Salvar would store id_ponnot_1 as 0.
                MsgBox("Ponto Notável não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        ' The id box is left selected so the user can type over it to look up another point.
        Me.txtId_ponnot.Select()
        Me.txtId_ponnot.SelectAll()

    End Sub

    ''' <summary>
    ''' Reads cod_id and nom from ctat in BD_Bdgd into the same boxes Localizar fills from the
    ''' unit's own ctat and ds_ctat columns, and Salvar writes those boxes back, so the unit row
    ''' keeps the circuit's code and name as text next to id_ctat.
    ''' </summary>
    Public Sub LocalizarCTAT(pId As Integer)

        Dim strSQL As String = ""
        Dim rst As New Recordset

        Me.txtId_ctat.Clear()
        Me.txtCtat.Clear()
        Me.txtDs_ctat.Clear()

        strSQL = "SELECT `cod_id`, `nom` "
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`ctat` "
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then

                Me.txtId_ctat.Text = VB.Format(pId, "00000")
                Me.txtCtat.Text = rst.Fields("cod_id").Value.ToString
                Me.txtDs_ctat.Text = rst.Fields("nom").Value.ToString

            Else
                ' With the boxes already cleared, a missing circuit leaves txtId_ctat empty, which
                ' Salvar stores as Val("") = 0.
                MsgBox("Circuito de Alta Tensão não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        Me.txtId_ctat.Select()
        Me.txtId_ctat.SelectAll()

    End Sub

    ''' <summary>
    ''' Same steps for the sub table: cod_id goes to txtSub and nom to txtDs_sub, which Salvar saves
    ''' as sub and ds_sub.
    ''' </summary>
    Public Sub LocalizarSUB(pId As Integer)

        Dim strSQL As String = ""
        Dim rst As New Recordset

        Me.txtId_sub.Clear()
        Me.txtSub.Clear()
        Me.txtDs_sub.Clear()

        strSQL = "SELECT `cod_id`, `nom` "
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`sub` "
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then

                Me.txtId_sub.Text = VB.Format(pId, "00000")
                Me.txtSub.Text = rst.Fields("cod_id").Value.ToString
                Me.txtDs_sub.Text = rst.Fields("nom").Value.ToString

            Else
                ' A missing substation leaves its three boxes empty and keeps every other field on
                ' the form unchanged.
                MsgBox("Subestação não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        Me.txtId_sub.Select()
        Me.txtId_sub.SelectAll()

    End Sub

    ''' <summary>
    ''' Same steps for the conj table: cod_id goes to txtConj and nom to txtDs_conj, which Salvar
    ''' saves as conj and ds_conj.
    ''' </summary>
    Public Sub LocalizarCONJ(pId As Integer)

        Dim strSQL As String = ""
        Dim rst As New Recordset

        Me.txtId_conj.Clear()
        Me.txtConj.Clear()
        Me.txtDs_conj.Clear()

        strSQL = "SELECT `cod_id`, `nom` "
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`conj` "
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then

                Me.txtId_conj.Text = VB.Format(pId, "00000")
                Me.txtConj.Text = rst.Fields("cod_id").Value.ToString
                Me.txtDs_conj.Text = rst.Fields("nom").Value.ToString

            Else
                MsgBox("Conjunto não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        Me.txtId_conj.Select()
        Me.txtId_conj.SelectAll()

    End Sub

    ''' <summary>
    ''' The cnae table names its columns codigo and descricao, which land in txtCnae and txtDs_cnae
    ''' and are saved as cnae and ds_cnae.
    ''' </summary>
    Public Sub LocalizarCNAE(pId As Integer)

        Dim strSQL As String = ""
        Dim rst As New Recordset

        Me.txtId_cnae.Clear()
        Me.txtCnae.Clear()
        Me.txtDs_cnae.Clear()

        strSQL = "SELECT `codigo`, `descricao` "
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`cnae` "
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then

                Me.txtId_cnae.Text = VB.Format(pId, "00000")
                Me.txtCnae.Text = rst.Fields("codigo").Value.ToString
                Me.txtDs_cnae.Text = rst.Fields("descricao").Value.ToString

            Else
                MsgBox("CNAE não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        Me.txtId_cnae.Select()
        Me.txtId_cnae.SelectAll()


    End Sub

    ''' <summary>
    ''' Besides the code, this lookup also fills the wire count and phases boxes. All four are
    ''' cleared together before the query.
    ''' </summary>
    Public Sub LocalizarTFASCON(pId As Integer)

        Dim strSQL As String = ""
        Dim rst As New Recordset

        Me.txtId_tfascon.Clear()
        Me.txtFas_con.Clear()
        Me.txtQuant_fios_tfascon.Clear()
        Me.txtFases_tfascon.Clear()

        ' quant_fios and fases from tfascon land in txtQuant_fios_tfascon and txtFases_tfascon,
        ' which Salvar saves through Numero as quant_fios_tfascon and fases_tfascon.
        strSQL = "SELECT `cod_id`, `quant_fios`, `fases` "
        ' The phase, voltage group, voltage and activation status lookups are read from
        ' BD_Dda_Nss, not BD_Bdgd. Each Localizar method must keep its own schema.
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` "
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then

                ' The id box is filled from the requested id, not from a column, so it only
                ' changes when a row is found.
                Me.txtId_tfascon.Text = VB.Format(pId, "00000")
                Me.txtFas_con.Text = rst.Fields("cod_id").Value.ToString
                Me.txtQuant_fios_tfascon.Text = rst.Fields("quant_fios").Value.ToString
                Me.txtFases_tfascon.Text = rst.Fields("fases").Value.ToString

            Else
                ' On this message all four phase boxes stay empty, so the phase-related values
                ' Salvar sends come from empty text.
                MsgBox("Fase de Conexão não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        Me.txtId_tfascon.Select()
        Me.txtId_tfascon.SelectAll()

    End Sub

    ''' <summary>
    ''' Reads cod_id and descr from tgruten in BD_Dda_Nss; Salvar stores these boxes as gru_ten and
    ''' ds_tgruten.
    ''' </summary>
    Public Sub LocalizarTGRUTEN(pId As Integer)
        Dim strSQL As String = ""
        Dim rst As New Recordset

        Me.txtId_tgruten.Clear()
        Me.txtGru_ten.Clear()
        Me.txtDs_tgruten.Clear()

        strSQL = "SELECT `cod_id`, `descr` "
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tgruten` "
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then

                Me.txtId_tgruten.Text = VB.Format(pId, "00000")
                Me.txtGru_ten.Text = rst.Fields("cod_id").Value.ToString
                Me.txtDs_tgruten.Text = rst.Fields("descr").Value.ToString

            Else
                MsgBox("Grupo de Tensão não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        Me.txtId_tgruten.Select()
        Me.txtId_tgruten.SelectAll()

    End Sub

    Public Sub LocalizarTTEN(pId As Integer)
        Dim strSQL As String = ""
        Dim rst As New Recordset

        ' All four voltage boxes are cleared, including txtTen_forn, which this lookup also fills.
        Me.txtId_tten.Clear()
        Me.txtTen_tten.Clear()
        Me.txtTen_forn.Clear()
        Me.txtDs_tten.Clear()

        ' cod_id goes to txtTen_tten and ten to txtTen_forn, matching the crossed pairing in
        ' Localizar; Salvar saves txtTen_tten as ten_forn and Numero of txtTen_forn as ten_tten.
        strSQL = "SELECT `cod_id`, `ten`, `descr` "
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tten` "
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then

                Me.txtId_tten.Text = VB.Format(pId, "00000")
                Me.txtTen_tten.Text = rst.Fields("cod_id").Value.ToString
                Me.txtTen_forn.Text = rst.Fields("ten").Value.ToString
                Me.txtDs_tten.Text = rst.Fields("descr").Value.ToString

            Else
                MsgBox("Tensão de Fornecimento não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        Me.txtId_tten.Select()
        Me.txtId_tten.SelectAll()

    End Sub

    ''' <summary>
    ''' Reads cod_id and descr from tsitati in BD_Dda_Nss; Salvar stores these boxes as sit_ativ and
    ''' ds_tsitati.
    ''' </summary>
    Public Sub LocalizarTSITATI(pId As Integer)
        Dim strSQL As String = ""
        Dim rst As New Recordset

        Me.txtId_tsitati.Clear()
        Me.txtSit_ativ.Clear()
        Me.txtDs_tsitati.Clear()

        strSQL = "SELECT `cod_id`, `descr` "
        strSQL = strSQL & "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitati` "
        strSQL = strSQL & "WHERE `id` = " & CInt(pId) & " "

        If Clas_MySQL.Query_Consult(strSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then

                Me.txtId_tsitati.Text = VB.Format(pId, "00000")
                Me.txtSit_ativ.Text = rst.Fields("cod_id").Value.ToString
                Me.txtDs_tsitati.Text = rst.Fields("descr").Value.ToString

            Else
                MsgBox("Situação da Ativação não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        Me.txtId_tsitati.Select()
        Me.txtId_tsitati.SelectAll()

    End Sub

    ''' <summary>
    ''' Deletes the unit whose id is shown, after a Yes/No confirmation, from the same table
    ''' Localizar reads (Me.tabela in BD_Bdgd).
    ''' </summary>
    Private Sub Excluir()
        ' strCmd holds the DELETE text; the three variables below are handed to Execute with these
        ' starting values and are not read afterwards.
        Dim strCmd As String
        Dim bolRecargas As Boolean = True
        Dim bolRegFechado As Boolean = True
        Dim iRegAfetados As Integer = 0

        ' With txtId empty, no prompt is shown and nothing is deleted. Localizar fills txtId only
        ' when a row is found.
        If Me.txtId.Text.Length > 0 Then

            ' Any answer other than Yes leaves both the form and the database row as they were.
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                ' Val reads the leading digits of the zero-padded id shown in txtId, so "00042"
                ' deletes id 42. Only that number is concatenated into the command.
                strCmd = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & Me.tabela & "` WHERE `id` = " & CLng(Val(Me.txtId.Text))
                ' Execute's return value is not read, so the clearing below runs whether the
                ' DELETE removed a row or not.
                Clas_MySQL.Execute(strCmd, bolRecargas, bolRegFechado, iRegAfetados)

                ' The form is cleared after the DELETE so the removed unit no longer appears on
                ' screen. Focus then returns to the first editable field.
                Call Form_Clear(Me)
                Me.txtDist.Select()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Inserts a new unit when txtId is empty, otherwise updates the loaded one.
    ''' </summary>
    Private Sub Salvar()
        ' strSQL starts as either INSERT or UPDATE and then both share one SET list built from the
        ' same dictionary.
        Dim strSQL As String = ""
        ' An empty txtId is the only sign of a new unit. Localizar fills it only when a row is
        ' found, and a successful insert fills it below, so after either of these the next Salvar
        ' updates instead of inserting.
        Dim bolNovo As Boolean = (Me.txtId.Text = "")

        If bolNovo Then
            ' MySQL accepts the INSERT ... SET form, which lets the insert and the update share
            ' the SET list built by ListaSet.
            strSQL = "INSERT INTO " & Clas_Main.Integracao.BD_Bdgd & ".`" & Me.tabela & "` SET "
        Else
            strSQL = "UPDATE " & Clas_Main.Integracao.BD_Bdgd & ".`" & Me.tabela & "` SET "
        End If

        ' Keys are the table's column names, and the same dictionary goes to ListaSet for the SET
        ' text and to Execute with the statement. Lookup ids use Val, which returns a Double from
        ' the leading digits: Val("00042") is 42 and Val("") is 0. If txtDat_con does not match
        ' dd/MM/yyyy exactly, including when it is empty, ParseExact throws before any SQL runs.
        Dim valores As New Dictionary(Of String, Object) From {
            {"cod_id", Me.txtCod_id.Text},
            {"id_ponnot_1", Val(Me.txtId_ponnot.Text)},
            {"pn_con_1", Me.txtPn_con.Text},
            {"dist", Me.txtDist.Text},
            {"pac", Me.txtPac.Text},
            {"ceg", Me.txtCeg.Text},
            {"id_ctat", Val(Me.txtId_ctat.Text)},
            {"ctat", Me.txtCtat.Text},
            {"ds_ctat", Me.txtDs_ctat.Text},
            {"id_sub", Val(Me.txtId_sub.Text)},
            {"sub", Me.txtSub.Text},
            {"ds_sub", Me.txtDs_sub.Text},
            {"id_conj", Val(Me.txtId_conj.Text)},
            {"conj", Me.txtConj.Text},
            {"ds_conj", Me.txtDs_conj.Text},
            {"mun", Numero(Me.txtMun.Text)},
            {"lgrd", Me.txtLgrd.Text},
            {"brr", Me.txtBrr.Text},
            {"cep", Me.txtCep.Text},
            {"id_cnae", Val(Me.txtId_cnae.Text)},
            {"cnae", Me.txtCnae.Text},
            {"ds_cnae", Me.txtDs_cnae.Text},
            {"id_tfascon", Val(Me.txtId_tfascon.Text)},
            {"fas_con", Me.txtFas_con.Text},
            {"quant_fios_tfascon", Numero(Me.txtQuant_fios_tfascon.Text)},
            {"fases_tfascon", Numero(Me.txtFases_tfascon.Text)},
            {"id_tgruten", Val(Me.txtId_tgruten.Text)},
            {"gru_ten", Me.txtGru_ten.Text},
            {"ds_tgruten", Me.txtDs_tgruten.Text},
            {"id_tten", Val(Me.txtId_tten.Text)},
            {"ten_forn", Me.txtTen_tten.Text},
            {"ten_tten", Numero(Me.txtTen_forn.Text)},
            {"ds_tten", Me.txtDs_tten.Text},
            {"id_tsitati", Val(Me.txtId_tsitati.Text)},
            {"sit_ativ", Me.txtSit_ativ.Text},
            {"ds_tsitati", Me.txtDs_tsitati.Text},
            {"dat_con", Date.ParseExact(Me.txtDat_con.Text, "dd/MM/yyyy", Nothing)}, ' btSalvar has rewritten the date box as dd/MM/yyyy.
            {"pot_inst", Numero(Me.txtPot_inst.Text)},
            {"pot_cont", Numero(Me.txtPot_cont.Text)},
            {"dem_p_01", Numero(Me.txtDem_p_01.Text)},
            {"dem_p_02", Numero(Me.txtDem_p_02.Text)},
            {"dem_p_03", Numero(Me.txtDem_p_03.Text)},
            {"dem_p_04", Numero(Me.txtDem_p_04.Text)},
            {"dem_p_05", Numero(Me.txtDem_p_05.Text)},
            {"dem_p_06", Numero(Me.txtDem_p_06.Text)},
            {"dem_p_07", Numero(Me.txtDem_p_07.Text)},
            {"dem_p_08", Numero(Me.txtDem_p_08.Text)},
            {"dem_p_09", Numero(Me.txtDem_p_09.Text)},
            {"dem_p_10", Numero(Me.txtDem_p_10.Text)},
            {"dem_p_11", Numero(Me.txtDem_p_11.Text)},
            {"dem_p_12", Numero(Me.txtDem_p_12.Text)},
            {"dem_f_01", Numero(Me.txtDem_f_01.Text)},
            {"dem_f_02", Numero(Me.txtDem_f_02.Text)},
            {"dem_f_03", Numero(Me.txtDem_f_03.Text)},
            {"dem_f_04", Numero(Me.txtDem_f_04.Text)},
            {"dem_f_05", Numero(Me.txtDem_f_05.Text)},
            {"dem_f_06", Numero(Me.txtDem_f_06.Text)},
            {"dem_f_07", Numero(Me.txtDem_f_07.Text)},
            {"dem_f_08", Numero(Me.txtDem_f_08.Text)},
            {"dem_f_09", Numero(Me.txtDem_f_09.Text)},
            {"dem_f_10", Numero(Me.txtDem_f_10.Text)},
            {"dem_f_11", Numero(Me.txtDem_f_11.Text)},
            {"dem_f_12", Numero(Me.txtDem_f_12.Text)},
            {"ene_p_01", Numero(Me.txtEne_p_01.Text)},
            {"ene_p_02", Numero(Me.txtEne_p_02.Text)},
            {"ene_p_03", Numero(Me.txtEne_p_03.Text)},
            {"ene_p_04", Numero(Me.txtEne_p_04.Text)},
            {"ene_p_05", Numero(Me.txtEne_p_05.Text)},
            {"ene_p_06", Numero(Me.txtEne_p_06.Text)},
            {"ene_p_07", Numero(Me.txtEne_p_07.Text)},
            {"ene_p_08", Numero(Me.txtEne_p_08.Text)},
            {"ene_p_09", Numero(Me.txtEne_p_09.Text)},
            {"ene_p_10", Numero(Me.txtEne_p_10.Text)},
            {"ene_p_11", Numero(Me.txtEne_p_11.Text)},
            {"ene_p_12", Numero(Me.txtEne_p_12.Text)},
            {"ene_f_01", Numero(Me.txtEne_f_01.Text)},
            {"ene_f_02", Numero(Me.txtEne_f_02.Text)},
            {"ene_f_03", Numero(Me.txtEne_f_03.Text)},
            {"ene_f_04", Numero(Me.txtEne_f_04.Text)},
            {"ene_f_05", Numero(Me.txtEne_f_05.Text)},
            {"ene_f_06", Numero(Me.txtEne_f_06.Text)},
            {"ene_f_07", Numero(Me.txtEne_f_07.Text)},
            {"ene_f_08", Numero(Me.txtEne_f_08.Text)},
            {"ene_f_09", Numero(Me.txtEne_f_09.Text)},
            {"ene_f_10", Numero(Me.txtEne_f_10.Text)},
            {"ene_f_11", Numero(Me.txtEne_f_11.Text)},
            {"ene_f_12", Numero(Me.txtEne_f_12.Text)},
            {"dic", Numero(Me.txtDic.Text)},
            {"fic", Numero(Me.txtFic.Text)},
            {"descr", Me.txtDescr.Text}}
        ' ListaSet runs before "id" is added, so the id is never one of the SET assignments and
        ' appears only in the WHERE clause.
        strSQL = strSQL & ListaSet(valores) & " "

        If Not bolNovo Then
        strSQL = strSQL & "WHERE `id` = @id"
        ' @id comes from the padded txtId, so "00042" updates the row with id 42.
        valores.Add("id", CLng(Val(Me.txtId.Text)))
        End If

        ' When Execute returns False, no message is shown and txtId is left as it was, so a failed
        ' insert keeps the form on the insert path for the next try.
        If Clas_MySQL.Execute(strSQL, True, True, 0, valores) Then
            If bolNovo Then
                ' The new id is read back and padded like other ids, so 137 becomes "00137"; txtId
                ' is then non-empty, so a second Salvar updates this row instead of inserting
                ' another, and Excluir can delete it.
                Me.txtId.Text = VB.Format(Get_Last_Insert_ID(Me.tabela, ""), "00000")
            End If

            ' The confirmation is shown only after Execute succeeds, and after the new id has been
            ' written on the insert path.
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information)
        End If

    End Sub

#End Region

End Class
