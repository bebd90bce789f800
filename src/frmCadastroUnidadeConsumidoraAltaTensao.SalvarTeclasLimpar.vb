' Saves one record of the table named by tabela, and supplies the form's key shortcuts and
' per-lookup clear buttons. Salvar checks a fixed list of inputs with TestarCampos, then builds a
' single MySQL statement whose SET list serves both insert and update; the hidden txtId decides
' which one runs. Each lookup code box answers F3 by opening a search that receives this form and
' the name of a Localizar routine, and answers Enter by calling that routine directly with the
' typed code. The id, code and description boxes filled by those lookups are the ones Salvar
' writes and the Limpar buttons empty, so the three stay in step.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_MySQL

Partial Public Class frmCadastroUnidadeConsumidoraAltaTensao
    Inherits Form

    ''' <summary>
    ''' Salvar picks insert or update only from txtId, so a new record is created after this only if
    ''' Form_Clear leaves txtId empty; focus then goes to the first code box.
    ''' </summary>
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    ''' <summary>
    ''' Builds and runs the statement in one pass: validate, choose the verb, append every column
    ''' assignment in a fixed order, add a WHERE for updates, execute, then keep the new id after an
    ''' insert.
    ''' </summary>
    Private Sub Salvar()

        ' Controls passed to validation: the typed code boxes, the address fields, txtCar_inst,
        ' the 48 monthly values and txtDic and txtFic. Hidden id boxes, description boxes, txtCeg
        ' and txtDescr are not in this array, so they are not checked here.
        Dim c() As Control = {txtCod_id,
          txtCodidPonnot, txtDist, txtPac, txtCodIdCtat, txtCodIdSub, txtCodIdConj, txtMun, txtLgrd, txtBrr, txtCep, txtCodIdTclasubcla, txtCodigoCnae, txtTip_cc, txtCodIdTfascon, txtCodIdTgruten, txtCodIdTten, txtCodIdTgrutar, txtCodIdTsitati, txtCar_inst, txtCodIdTare,
          txtDem_p_01, txtDem_p_02, txtDem_p_03, txtDem_p_04, txtDem_p_05, txtDem_p_06, txtDem_p_07, txtDem_p_08, txtDem_p_09, txtDem_p_10, txtDem_p_11, txtDem_p_12,
          txtDem_f_01, txtDem_f_02, txtDem_f_03, txtDem_f_04, txtDem_f_05, txtDem_f_06, txtDem_f_07, txtDem_f_08, txtDem_f_09, txtDem_f_10, txtDem_f_11, txtDem_f_12,
          txtEne_p_01, txtEne_p_02, txtEne_p_03, txtEne_p_04, txtEne_p_05, txtEne_p_06, txtEne_p_07, txtEne_p_08, txtEne_p_09, txtEne_p_10, txtEne_p_11, txtEne_p_12,
          txtEne_f_01, txtEne_f_02, txtEne_f_03, txtEne_f_04, txtEne_f_05, txtEne_f_06, txtEne_f_07, txtEne_f_08, txtEne_f_09, txtEne_f_10, txtEne_f_11, txtEne_f_12, txtDic, txtFic}
        ' TestarCampos returns a message text; an empty string means the check passed.
        Dim strCnt As String = TestarCampos(c)

        ' A non-empty message is shown and the method returns before any SQL is built, so nothing
        ' is written.
        If strCnt.Length > 0 Then
            MsgBox(strCnt, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If

        ' MySQL accepts INSERT ... SET, which lets the insert and the update share the same
        ' assignment list built below; only the verb and the WHERE clause differ.
        Dim ins = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

        ' A non-empty txtId marks a row that already exists, so the statement becomes an update of
        ' that row.
        If txtId.Text.Length > 0 Then
            ins = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If

        ' Text columns put the Set_String_MySql result inside single quotes; numeric columns
        ' further down place the Set_Double_MySql result with no quotes, so whatever that call
        ' returns becomes bare SQL.
        ins += "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"

        ' Each lookup group writes the hidden id, the typed code and, where present, the
        ' description that the Localizar routine filled in; for the notable point only the id and
        ' code are saved.
        ins += "`id_ponnot`=" & Set_Double_MySql(txtIdPonnot.Text) & ","
        ins += "`pn_con`='" & Set_String_MySql(txtCodidPonnot.Text, True) & "',"
        ins += "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
        ins += "`pac`='" & Set_String_MySql(txtPac.Text, True) & "',"
        ' txtCeg is saved as typed and is not part of the validation array.
        ins += "`ceg`='" & Set_String_MySql(txtCeg.Text, True) & "',"

        ins += "`id_ctat`=" & Set_Double_MySql(txtIdCtat.Text) & ","
        ins += "`ctat`='" & Set_String_MySql(txtCodIdCtat.Text, True) & "',"
        ins += "`ds_ctat`='" & Set_String_MySql(txtNomCtat.Text, True) & "',"

        ins += "`id_sub`=" & Set_Double_MySql(txtIdSub.Text) & ","
        ins += "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
        ins += "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"

        ins += "`id_conj`=" & Set_Double_MySql(txtIdConj.Text) & ","
        ins += "`conj`='" & Set_String_MySql(txtCodIdConj.Text, True) & "',"
        ins += "`ds_conj`='" & Set_String_MySql(txtNomConj.Text, True) & "',"

        ' Concatenating a Boolean with a String in VB yields "True" or "False", which MySQL reads
        ' as the keywords TRUE and FALSE, that is 1 and 0.
        ins += "`sist_inte_conj` = " & chkSistInteConj.Checked & ", "
        ins += "`sist_subt_conj` = " & chkSistSsubtConj.Checked & ", "

        ' mun goes through the numeric path; the txtMun key handler below limits what can be typed
        ' into it.
        ins += "`mun`=" & Set_Double_MySql(txtMun.Text) & ","
        ins += "`lgrd`='" & Set_String_MySql(txtLgrd.Text, True) & "',"
        ins += "`brr`='" & Set_String_MySql(txtBrr.Text, True) & "',"
        ins += "`cep`='" & Set_String_MySql(txtCep.Text, True) & "',"

        ins += "`id_tclasubcla`=" & Set_Double_MySql(txtIdTclasubcla.Text) & ","
        ins += "`clas_sub`='" & Set_String_MySql(txtCodIdTclasubcla.Text, True) & "',"
        ins += "`ds_tclasubcla`='" & Set_String_MySql(txtDescrTclasubcla.Text, True) & "',"

        ins += "`id_cnae`=" & Set_Double_MySql(txtIdCnae.Text) & ","
        ins += "`cnae`='" & Set_String_MySql(txtCodigoCnae.Text, True) & "',"
        ins += "`ds_cnae`='" & Set_String_MySql(txtDescricaoCnae.Text, True) & "',"
        ins += "`tip_cc`='" & Set_String_MySql(txtTip_cc.Text, True) & "',"

        ins += "`id_tfascon`=" & Set_Double_MySql(txtIdTfascon.Text) & ","
        ins += "`fas_con`='" & Set_String_MySql(txtCodIdTfascon.Text, True) & "',"
        ' The phase-connection lookup writes two numeric columns instead of a description, and
        ' btLimparFasesConexao clears both of them.
        ins += "`quant_fios_tfascon`=" & Set_Double_MySql(txtQuantFiosTfascon.Text) & ","
        ins += "`fases_tfascon`=" & Set_Double_MySql(txtFasesTfascon.Text) & ","

        ins += "`id_tgruten`=" & Set_Double_MySql(txtIdTgruten.Text) & ","
        ins += "`gru_ten`='" & Set_String_MySql(txtCodIdTgruten.Text, True) & "',"
        ins += "`ds_tgruten`='" & Set_String_MySql(txtDescrTgruten.Text, True) & "',"

        ins += "`id_tten`=" & Set_Double_MySql(txtIdTten.Text) & ","
        ins += "`ten_forn`='" & Set_String_MySql(txtCodIdTten.Text, True) & "',"
        ' ten_tten is numeric while ten_forn and ds_tten are text, so the voltage lookup fills one
        ' numeric box and two text boxes.
        ins += "`ten_tten`=" & Set_Double_MySql(txtTenTten.Text) & ","
        ins += "`ds_tten`='" & Set_String_MySql(txtDescrTten.Text, True) & "',"

        ins += "`id_tgrutar`=" & Set_Double_MySql(txtIdTgrutar.Text) & ","
        ins += "`gru_tar`='" & Set_String_MySql(txtCodIdTgrutar.Text, True) & "',"
        ins += "`ds_tgrutar`='" & Set_String_MySql(txtDescrTgrutar.Text, True) & "',"

        ins += "`id_tsitati`=" & Set_Double_MySql(txtIdTsitati.Text) & ","
        ins += "`sit_ativ`='" & Set_String_MySql(txtCodIdTsitati.Text, True) & "',"
        ins += "`ds_tsitati`='" & Set_String_MySql(txtDescrTsitati.Text, True) & "',"

        ' The date picker value is written in year-month-day form with a four-digit year and
        ' two-digit month and day, so the text does not depend on the machine's culture settings.
        ins += "`dat_con`='" & Format(dtpDat_con.Value, "yyyy-MM-dd") & "',"
        ins += "`car_inst`=" & Set_Double_MySql(txtCar_inst.Text) & ","

        ' liv uses the same Boolean-to-text conversion as the other checkboxes.
        ins += "`liv` = " & chkLiv.Checked & ", "

        ins += "`id_tare`=" & Set_Double_MySql(txtIdTare.Text) & ","
        ins += "`are_loc`='" & Set_String_MySql(txtCodIdTare.Text, True) & "',"
        ins += "`ds_tare`='" & Set_String_MySql(txtDescrTare.Text, True) & "',"

        ' Four blocks of twelve monthly columns follow, suffixes 01 to 12; each box here is also
        ' wired to txtSomenteDouble_KeyPress and listed in the validation array.
        ins += "`dem_p_01`=" & Set_Double_MySql(txtDem_p_01.Text) & ","
        ins += "`dem_p_02`=" & Set_Double_MySql(txtDem_p_02.Text) & ","
        ins += "`dem_p_03`=" & Set_Double_MySql(txtDem_p_03.Text) & ","
        ins += "`dem_p_04`=" & Set_Double_MySql(txtDem_p_04.Text) & ","
        ins += "`dem_p_05`=" & Set_Double_MySql(txtDem_p_05.Text) & ","
        ins += "`dem_p_06`=" & Set_Double_MySql(txtDem_p_06.Text) & ","
        ins += "`dem_p_07`=" & Set_Double_MySql(txtDem_p_07.Text) & ","
        ins += "`dem_p_08`=" & Set_Double_MySql(txtDem_p_08.Text) & ","
        ins += "`dem_p_09`=" & Set_Double_MySql(txtDem_p_09.Text) & ","
        ins += "`dem_p_10`=" & Set_Double_MySql(txtDem_p_10.Text) & ","
        ins += "`dem_p_11`=" & Set_Double_MySql(txtDem_p_11.Text) & ","
        ins += "`dem_p_12`=" & Set_Double_MySql(txtDem_p_12.Text) & ","

        ins += "`dem_f_01`=" & Set_Double_MySql(txtDem_f_01.Text) & ","
        ins += "`dem_f_02`=" & Set_Double_MySql(txtDem_f_02.Text) & ","
        ins += "`dem_f_03`=" & Set_Double_MySql(txtDem_f_03.Text) & ","
        ins += "`dem_f_04`=" & Set_Double_MySql(txtDem_f_04.Text) & ","
        ins += "`dem_f_05`=" & Set_Double_MySql(txtDem_f_05.Text) & ","
        ins += "`dem_f_06`=" & Set_Double_MySql(txtDem_f_06.Text) & ","
        ins += "`dem_f_07`=" & Set_Double_MySql(txtDem_f_07.Text) & ","
        ins += "`dem_f_08`=" & Set_Double_MySql(txtDem_f_08.Text) & ","
        ins += "`dem_f_09`=" & Set_Double_MySql(txtDem_f_09.Text) & ","
        ins += "`dem_f_10`=" & Set_Double_MySql(txtDem_f_10.Text) & ","
        ins += "`dem_f_11`=" & Set_Double_MySql(txtDem_f_11.Text) & ","
        ins += "`dem_f_12`=" & Set_Double_MySql(txtDem_f_12.Text) & ","

        ins += "`ene_p_01`=" & Set_Double_MySql(txtEne_p_01.Text) & ","
        ins += "`ene_p_02`=" & Set_Double_MySql(txtEne_p_02.Text) & ","
        ins += "`ene_p_03`=" & Set_Double_MySql(txtEne_p_03.Text) & ","
        ins += "`ene_p_04`=" & Set_Double_MySql(txtEne_p_04.Text) & ","
        ins += "`ene_p_05`=" & Set_Double_MySql(txtEne_p_05.Text) & ","
        ins += "`ene_p_06`=" & Set_Double_MySql(txtEne_p_06.Text) & ","
        ins += "`ene_p_07`=" & Set_Double_MySql(txtEne_p_07.Text) & ","
        ins += "`ene_p_08`=" & Set_Double_MySql(txtEne_p_08.Text) & ","
        ins += "`ene_p_09`=" & Set_Double_MySql(txtEne_p_09.Text) & ","
        ins += "`ene_p_10`=" & Set_Double_MySql(txtEne_p_10.Text) & ","
        ins += "`ene_p_11`=" & Set_Double_MySql(txtEne_p_11.Text) & ","
        ins += "`ene_p_12`=" & Set_Double_MySql(txtEne_p_12.Text) & ","

        ins += "`ene_f_01`=" & Set_Double_MySql(txtEne_f_01.Text) & ","
        ins += "`ene_f_02`=" & Set_Double_MySql(txtEne_f_02.Text) & ","
        ins += "`ene_f_03`=" & Set_Double_MySql(txtEne_f_03.Text) & ","
        ins += "`ene_f_04`=" & Set_Double_MySql(txtEne_f_04.Text) & ","
        ins += "`ene_f_05`=" & Set_Double_MySql(txtEne_f_05.Text) & ","
        ins += "`ene_f_06`=" & Set_Double_MySql(txtEne_f_06.Text) & ","
        ins += "`ene_f_07`=" & Set_Double_MySql(txtEne_f_07.Text) & ","
        ins += "`ene_f_08`=" & Set_Double_MySql(txtEne_f_08.Text) & ","
        ins += "`ene_f_09`=" & Set_Double_MySql(txtEne_f_09.Text) & ","
        ins += "`ene_f_10`=" & Set_Double_MySql(txtEne_f_10.Text) & ","
        ins += "`ene_f_11`=" & Set_Double_MySql(txtEne_f_11.Text) & ","
        ins += "`ene_f_12`=" & Set_Double_MySql(txtEne_f_12.Text) & ","

        ' dic and fic close the numeric values and share the same key filter.
        ins += "`dic`=" & Set_Double_MySql(txtDic.Text) & ","
        ins += "`fic`=" & Set_Double_MySql(txtFic.Text) & ","

        ' descr is the last assignment and has no trailing comma, so the optional WHERE can be
        ' appended straight after it; a new column must go before it, or this line must gain a
        ' comma.
        ins += "`semred` = " & chkSemred.Checked & ", "
        ins += "`descr`='" & Clas_Main.Set_String_MySql(txtDescr.Text, True) & "'"

        ' The update targets the row whose id equals txtId, compared as a quoted string.
        If txtId.Text.Length > 0 Then
            ins += " where `id` ='" & Set_String_MySql(txtId.Text, True) & "'"
        End If

        ' Execute reports success as a Boolean; on False there is no success message and txtId
        ' stays as it was.
        If Clas_MySQL.Execute(ins, True, True, 0) Then
            ' After a successful insert, the new key is stored in txtId so that a second Salvar on
            ' the same screen runs as an update rather than inserting the record again.
            If txtId.Text.Length = 0 Then
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If

            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If

    End Sub

    ''' <summary>
    ''' One handler serves every box saved through Set_Double_MySql except the hidden lookup ids and
    ''' the phase and voltage numbers, which are filled by lookups; the key filtering itself is done
    ''' by SomenteDouble with the pressed character and the box.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCar_inst.KeyPress, txtDem_p_01.KeyPress, txtDem_p_10.KeyPress, txtDem_p_04.KeyPress, txtDem_p_09.KeyPress, txtDem_p_03.KeyPress, txtDem_p_08.KeyPress, txtDem_p_11.KeyPress, txtDem_p_02.KeyPress, txtDem_p_05.KeyPress, txtDem_p_07.KeyPress, txtDem_p_12.KeyPress, txtDem_p_06.KeyPress, txtDem_f_01.KeyPress, txtDem_f_10.KeyPress, txtDem_f_04.KeyPress, txtDem_f_09.KeyPress, txtDem_f_03.KeyPress, txtDem_f_08.KeyPress, txtDem_f_11.KeyPress, txtDem_f_02.KeyPress, txtDem_f_05.KeyPress, txtDem_f_07.KeyPress, txtDem_f_12.KeyPress, txtDem_f_06.KeyPress, txtEne_p_01.KeyPress, txtEne_p_10.KeyPress, txtEne_p_04.KeyPress, txtEne_p_09.KeyPress, txtEne_p_03.KeyPress, txtEne_p_08.KeyPress, txtEne_p_11.KeyPress, txtEne_p_02.KeyPress, txtEne_p_05.KeyPress, txtEne_p_07.KeyPress, txtEne_p_12.KeyPress, txtEne_p_06.KeyPress, txtEne_f_01.KeyPress, txtEne_f_10.KeyPress, txtEne_f_04.KeyPress, txtEne_f_09.KeyPress, txtEne_f_03.KeyPress, txtEne_f_08.KeyPress, txtEne_f_11.KeyPress, txtEne_f_02.KeyPress, txtEne_f_05.KeyPress, txtEne_f_07.KeyPress, txtEne_f_12.KeyPress, txtEne_f_06.KeyPress, txtFic.KeyPress, txtDic.KeyPress
        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' txtMun gets the integer filter instead of the decimal one.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMun.KeyPress
        SomenteInteger(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' Every lookup code box follows this pattern: F3 opens a search, Enter runs the matching
    ''' Localizar on the typed code. SuppressKeyPress stops the key from reaching the text box. The
    ''' two tests cannot both match, because KeyCode holds one key.
    ''' </summary>
    Private Sub txtCodidPonnot_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodidPonnot.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The search receives this form and a routine name as a string; the string matches the
            ' routine the Enter branch calls, so renaming that routine means updating this text as
            ' well.
            PesquisarPontoNotavel(Me, "LocalizarPontoNotavel", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty box is ignored on Enter, so no lookup runs for a blank code.
            If txtCodidPonnot.Text <> "" Then LocalizarPontoNotavel(txtCodidPonnot.Text)
        End If
    End Sub

    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Same F3 and Enter pattern for the substation code.
            PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then LocalizarSubestacao(txtCodIdSub.Text)
        End If
    End Sub

    Private Sub txtCodIdConj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The search routine here carries a 1 suffix, while the callback name passed to it is
            ' LocalizarConjunto, the routine the Enter branch calls.
            PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdConj.Text <> "" Then LocalizarConjunto(txtCodIdConj.Text)
        End If
    End Sub

    Private Sub txtCodIdCtat_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdCtat.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The high-voltage circuit search also has a 1 suffix and names
            ' LocalizarCircuitoAltaTensao as its callback.
            PesquisarCircuitoAltaTensao1(Me, "LocalizarCircuitoAltaTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdCtat.Text <> "" Then LocalizarCircuitoAltaTensao(txtCodIdCtat.Text)
        End If
    End Sub

    Private Sub txtCodIdTclasubcla_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTclasubcla.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The class and subclass lookup fills txtIdTclasubcla and txtDescrTclasubcla, which
            ' Salvar writes as id_tclasubcla and ds_tclasubcla.
            PesquisarClasse_Subclasse(Me, "LocalizarClasse_Subclasse", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTclasubcla.Text <> "" Then LocalizarClasse_Subclasse(txtCodIdTclasubcla.Text)
        End If
    End Sub

    Private Sub txtCodigoCnae_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodigoCnae.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The economic activity lookup works on txtCodigoCnae and names
            ' LocalizarAtividadeEconomica as its callback.
            PesquisarCnae1(Me, "LocalizarAtividadeEconomica", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodigoCnae.Text <> "" Then LocalizarAtividadeEconomica(txtCodigoCnae.Text)
        End If
    End Sub

    Private Sub txtCodIdTfascon_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Same pattern for the phase-connection code.
            PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon.Text <> "" Then LocalizarFasesConexao(txtCodIdTfascon.Text)
        End If
    End Sub

    Private Sub txtCodIdTgruten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTgruten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Same pattern for the voltage group code.
            PesquisarGrupoTensao(Me, "LocalizarGrupoTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTgruten.Text <> "" Then LocalizarGrupoTensao(txtCodIdTgruten.Text)
        End If
    End Sub

    Private Sub txtCodIdTten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Same pattern for the voltage code.
            PesquisarTensao(Me, "LocalizarTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTten.Text <> "" Then LocalizarTensao(txtCodIdTten.Text)
        End If
    End Sub

    Private Sub txtCodIdTgrutar_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTgrutar.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Same pattern for the tariff group code.
            PesquisarGrupoTarifario(Me, "LocalizarGrupoTarifario", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTgrutar.Text <> "" Then LocalizarGrupoTarifario(txtCodIdTgrutar.Text)
        End If
    End Sub

    Private Sub txtCodIdTsitati_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitati.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Same pattern for the activation status code.
            PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitati.Text <> "" Then LocalizarSituacaoAtivacao(txtCodIdTsitati.Text)
        End If
    End Sub

    Private Sub txtCodIdTare_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTare.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Same pattern for the location area code.
            PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTare.Text <> "" Then LocalizarAreaLocalizacao(txtCodIdTare.Text)
        End If
    End Sub

    ' Botoes Limpar: cada um limpa o codigo, o que o seu Localizar preenche e o id oculto
    Private Sub btLimparPontoNotavel_Click(sender As Object, e As EventArgs) Handles btLimparPontoNotavel.Click
        ' The notable point has no description box, so only the hidden id and the code are
        ' emptied; focus then returns to the code box for typing or F3.
        txtIdPonnot.Clear()
        txtCodidPonnot.Clear()
        txtCodidPonnot.Focus()
    End Sub
    ''' <summary>
    ''' The id is cleared together with the code, so a later save does not write a stale id_sub next
    ''' to an empty sub.
    ''' </summary>
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        txtIdConj.Clear()
        txtCodIdConj.Clear()
        txtNomConj.Clear()
        ' The two checkboxes are reset as well, because Salvar writes them as sist_inte_conj and
        ' sist_subt_conj.
        chkSistInteConj.Checked = False
        chkSistSsubtConj.Checked = False
        txtCodIdConj.Focus()
    End Sub
    Private Sub btLimparClasse_Subclasse_Click(sender As Object, e As EventArgs) Handles btLimparClasse_Subclasse.Click
        txtIdTclasubcla.Clear()
        txtCodIdTclasubcla.Clear()
        txtDescrTclasubcla.Clear()
        txtCodIdTclasubcla.Focus()
    End Sub
    Private Sub btLimparAtividadeEconomica_Click(sender As Object, e As EventArgs) Handles btLimparAtividadeEconomica.Click
        txtIdCnae.Clear()
        txtCodigoCnae.Clear()
        txtDescricaoCnae.Clear()
        txtCodigoCnae.Focus()
    End Sub
    Private Sub btLimparFasesConexao_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao.Click
        ' Both numeric boxes this lookup fills are cleared with its id and code.
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
        txtQuantFiosTfascon.Clear()
        txtFasesTfascon.Clear()
        txtCodIdTfascon.Focus()
    End Sub
    Private Sub btLimparGrupoTensao_Click(sender As Object, e As EventArgs) Handles btLimparGrupoTensao.Click
        txtIdTgruten.Clear()
        txtCodIdTgruten.Clear()
        txtDescrTgruten.Clear()
        txtCodIdTgruten.Focus()
    End Sub
    Private Sub btLimparTensao_Click(sender As Object, e As EventArgs) Handles btLimparTensao.Click
        ' All three boxes the voltage lookup fills are cleared with its code.
        txtIdTten.Clear()
        txtCodIdTten.Clear()
        txtTenTten.Clear()
        txtDescrTten.Clear()
        txtCodIdTten.Focus()
    End Sub
    Private Sub btLimparGrupoTarifario_Click(sender As Object, e As EventArgs) Handles btLimparGrupoTarifario.Click
        ' Clears the tariff group's id, code and description together.
        txtIdTgrutar.Clear()
        txtCodIdTgrutar.Clear()
        txtDescrTgrutar.Clear()
        txtCodIdTgrutar.Focus()
    End Sub
    Private Sub btLimparSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoAtivacao.Click
        ' Clears the activation status's id, code and description together.
        txtIdTsitati.Clear()
        txtCodIdTsitati.Clear()
        txtDescrTsitati.Clear()
        txtCodIdTsitati.Focus()
    End Sub
    Private Sub btLimparAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLimparAreaLocalizacao.Click
        ' Clears the location area's id, code and description together.
        txtIdTare.Clear()
        txtCodIdTare.Clear()
        txtDescrTare.Clear()
        txtCodIdTare.Focus()
    End Sub
    Private Sub btLimparCircuitoAltaTensa_Click(sender As Object, e As EventArgs) Handles btLimparCircuitoAltaTensa.Click
        ' Clears the circuit's id, code and name, which Salvar writes as id_ctat, ctat and
        ' ds_ctat.
        txtIdCtat.Clear()
        txtCodIdCtat.Clear()
        txtNomCtat.Clear()
        txtCodIdCtat.Focus()
    End Sub

End Class
