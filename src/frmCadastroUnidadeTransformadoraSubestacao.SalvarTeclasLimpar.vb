' Saves one record of the table named by Me.tabela, in the schema given by
' Clas_Main.Integracao.BD_Bdgd, from this form's boxes, and sets up the keys and clear buttons of
' the form's lookup fields. Each looked-up field is a group of boxes: a hidden id, the typed code,
' and details such as a description. A Localizar method fills the group when Enter is pressed, or
' a Pesquisar search window does so when F3 is pressed. A Limpar button empties the whole group,
' so a stale id is not saved next to a new code. Salvar reads every group at once; txtId decides
' between insert and update and is filled after the first insert.
Imports Falcon_Sup
Partial Public Class frmCadastroUnidadeTransformadoraSubestacao
    Inherits Form

    ''' <summary>
    ''' Builds one SQL statement by concatenation, column by column, and runs it through Clas_Main's
    ''' MySQL helper. An empty txtId gives an insert and a filled txtId gives an update of that id.
    ''' Validation happens first, and nothing reaches the database if it fails.
    ''' </summary>
    Private Sub Salvar()
        ' These controls are handed to TestarCampos. txtPac_3, txtCodIdBar_3, txtPot_f01,
        ' txtPot_f02, txtDescr and the lookup detail boxes are not in the list. Every box later
        ' read with CDbl is in it, so any check TestarCampos makes on them runs before CDbl is
        ' reached.
        Dim cs() As Control = {Me.txtCod_id, Me.txtCodIdSub, Me.txtCodIdBar_1, Me.txtCodIdBar_2, Me.txtPac_1,
                                  Me.txtPac_2, Me.txtDist, Me.txtCodIdTfascon_p, Me.txtCodIdTfascon_s, Me.txtCodIdTfascon_t,
                                  Me.txtCodIdTsitati, Me.txtCodIdTuni, Me.txtCodIdTpos, Me.txtCodIdTare, Me.txtPot_nom,
                                  Me.txtPer_fer, Me.txtPer_tot, Me.txtCodIdConj, Me.txtMun, Me.txtCodIdTtranf, Me.txtCodIdTalcprd,
                                  Me.txtEnes_01, Me.txtEnes_02, Me.txtEnes_03, Me.txtEnes_04, Me.txtEnes_05, Me.txtEnes_06, Me.txtEnes_07, Me.txtEnes_08, Me.txtEnes_09, Me.txtEnes_10, Me.txtEnes_11, Me.txtEnes_12,
                                  Me.txtEnet_01, Me.txtEnet_02, Me.txtEnet_03, Me.txtEnet_04, Me.txtEnet_05, Me.txtEnet_06, Me.txtEnet_07, Me.txtEnet_08, Me.txtEnet_09, Me.txtEnet_10, Me.txtEnet_11, Me.txtEnet_12}
        ' TestarCampos returns an empty string when it has nothing to report. Any other text is
        ' shown as the warning, and the method exits before any SQL is built.
        Dim Str As String = Clas_Main.TestarCampos(cs)
        If Str.Length > 0 Then
            MsgBox(Str, vbExclamation + vbOKOnly, "Atenção")
            Exit Sub
        End If
        ' MySQL's INSERT ... SET form takes the same column=value list as UPDATE ... SET, so one
        ' list of assignments serves both statements.
        Dim SQl As String = "insert into " & Clas_Main.Integracao.BD_Bdgd & ".`" & Me.tabela & "` set "
        ' A value in txtId means the record already exists: either it was loaded, or it was set by
        ' an earlier successful insert.
        If Me.txtId.Text.Length > 0 Then SQl = "update " & Clas_Main.Integracao.BD_Bdgd & ".`" & Me.tabela & "` set "
        ' Text columns are wrapped in single quotes around the result of Set_String_MySql. Numeric
        ' columns get the result of Set_Double_MySql with no quotes, so the helper's output is the
        ' whole SQL value.
        SQl &= "`cod_id`='" & Clas_Main.Set_String_MySql(Me.txtCod_id.Text, True) & "',"
        ' CDbl raises an exception on empty or non-numeric text, so every box read this way must
        ' already hold a number when saving starts. The hidden ids, the details a lookup fills and
        ' the optional boxes (pot_f01, pot_f02) go to Set_Double_MySql as text instead, and an
        ' empty one is saved as NULL. CDbl parses with the current culture: under a comma-decimal
        ' culture, "12,5" reads as 12.5.
        SQl &= "`id_sub`=" & Clas_Main.Set_Double_MySql(Me.txtIdSub.Text) & ","
        ' The substation's code and name are stored beside its id_sub, so the row keeps the code
        ' and name as they were at save time.
        SQl &= "`sub`='" & Clas_Main.Set_String_MySql(Me.txtCodIdSub.Text, True) & "',"
        SQl &= "`ds_sub`='" & Clas_Main.Set_String_MySql(Me.txtNomSub.Text, True) & "',"
        SQl &= "`id_bar_1`=" & Clas_Main.Set_Double_MySql(Me.txtIdBar_1.Text) & ","
        SQl &= "`barr_1`='" & Clas_Main.Set_String_MySql(Me.txtCodIdBar_1.Text, True) & "',"
        SQl &= "`id_bar_2`=" & Clas_Main.Set_Double_MySql(Me.txtIdBar_2.Text) & ","
        SQl &= "`barr_2`='" & Clas_Main.Set_String_MySql(Me.txtCodIdBar_2.Text, True) & "',"
        ' The third busbar and pac_3 are not in the validated list, so this record can be saved
        ' with them empty.
        SQl &= "`id_bar_3`=" & Clas_Main.Set_Double_MySql(Me.txtIdBar_3.Text) & ","
        SQl &= "`barr_3`='" & Clas_Main.Set_String_MySql(Me.txtCodIdBar_3.Text, True) & "',"
        SQl &= "`pac_1`='" & Clas_Main.Set_String_MySql(Me.txtPac_1.Text, True) & "',"
        SQl &= "`pac_2`='" & Clas_Main.Set_String_MySql(Me.txtPac_2.Text, True) & "',"
        SQl &= "`pac_3`='" & Clas_Main.Set_String_MySql(Me.txtPac_3.Text, True) & "',"
        SQl &= "`dist`='" & Clas_Main.Set_String_MySql(Me.txtDist.Text, True) & "',"
        SQl &= "`id_tfascon_p`=" & Clas_Main.Set_Double_MySql(Me.txtIdTfascon_p.Text) & ","
        SQl &= "`fas_con_p`='" & Clas_Main.Set_String_MySql(Me.txtCodIdTfascon_p.Text, True) & "',"
        ' The wire and phase counts are lookup details filled with the connection code. They pass
        ' through Set_Double_MySql as text, the same way the hidden ids do.
        SQl &= "`quant_fios_tfascon_p`=" & Clas_Main.Set_Double_MySql(Me.txtQuantFiosTfascon_p.Text) & ","
        SQl &= "`fases_tfascon_p`=" & Clas_Main.Set_Double_MySql(Me.txtFasesTfascon_p.Text) & ","
        SQl &= "`id_tfascon_s`=" & Clas_Main.Set_Double_MySql(Me.txtIdTfascon_s.Text) & ","
        SQl &= "`fas_con_s`='" & Clas_Main.Set_String_MySql(Me.txtCodIdTfascon_s.Text, True) & "',"
        SQl &= "`quant_fios_tfascon_s`=" & Clas_Main.Set_Double_MySql(Me.txtQuantFiosTfascon_s.Text) & ","
        SQl &= "`fases_tfascon_s`=" & Clas_Main.Set_Double_MySql(Me.txtFasesTfascon_s.Text) & ","
        SQl &= "`id_tfascon_t`=" & Clas_Main.Set_Double_MySql(Me.txtIdTfascon_t.Text) & ","
        SQl &= "`fas_con_t`='" & Clas_Main.Set_String_MySql(Me.txtCodIdTfascon_t.Text, True) & "',"
        SQl &= "`quant_fios_tfascon_t`=" & Clas_Main.Set_Double_MySql(Me.txtQuantFiosTfascon_t.Text) & ","
        SQl &= "`fases_tfascon_t`=" & Clas_Main.Set_Double_MySql(Me.txtFasesTfascon_t.Text) & ","
        SQl &= "`id_tsitati`=" & Clas_Main.Set_Double_MySql(Me.txtIdTsitati.Text) & ","
        SQl &= "`sit_ativ`='" & Clas_Main.Set_String_MySql(Me.txtCodIdTsitati.Text, True) & "',"
        ' Each lookup saves its id, its code and its description text. A maintainer adding a
        ' lookup field should follow the same triple.
        SQl &= "`ds_tsitati`='" & Clas_Main.Set_String_MySql(Me.txtDescrTsitati.Text, True) & "',"
        SQl &= "`id_tuni`=" & Clas_Main.Set_Double_MySql(Me.txtIdTuni.Text) & ","
        SQl &= "`tip_unid`='" & Clas_Main.Set_String_MySql(Me.txtCodIdTuni.Text, True) & "',"
        ' The unit-type lookup has one extra detail, unidade_tuni, which is saved alongside the
        ' code and description.
        SQl &= "`unidade_tuni`='" & Clas_Main.Set_String_MySql(Me.txtUnidadeTuni.Text, True) & "',"
        SQl &= "`ds_tuni`='" & Clas_Main.Set_String_MySql(Me.txtDescrTuni.Text, True) & "',"
        SQl &= "`id_tpos`=" & Clas_Main.Set_Double_MySql(Me.txtIdTpos.Text) & ","
        SQl &= "`pos`='" & Clas_Main.Set_String_MySql(Me.txtCodIdTpos.Text, True) & "',"
        SQl &= "`ds_tpos`='" & Clas_Main.Set_String_MySql(Me.txtDescrTpos.Text, True) & "',"
        SQl &= "`id_tare`=" & Clas_Main.Set_Double_MySql(Me.txtIdTare.Text) & ","
        SQl &= "`are_loc`='" & Clas_Main.Set_String_MySql(Me.txtCodIdTare.Text, True) & "',"
        SQl &= "`ds_tare`='" & Clas_Main.Set_String_MySql(Me.txtDescrTare.Text, True) & "',"
        ' pot_nom is required and read with CDbl, while pot_f01 and pot_f02 beside it stay
        ' optional text.
        SQl &= "`pot_nom`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtPot_nom.Text)) & ","
        SQl &= "`pot_f01`=" & Clas_Main.Set_Double_MySql(Me.txtPot_f01.Text) & ","
        SQl &= "`pot_f02`=" & Clas_Main.Set_Double_MySql(Me.txtPot_f02.Text) & ","
        SQl &= "`per_fer`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtPer_fer.Text)) & ","
        SQl &= "`per_tot`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtPer_tot.Text)) & ","
        ' A Boolean concatenated into a string becomes "True" or "False". MySQL reads these as the
        ' literals TRUE and FALSE, which are stored as 1 and 0.
        SQl &= "`banc` = " & Me.chkBanc.Checked & ", "
        ' The "yyyy-MM-dd" format gives a MySQL date literal whatever the current culture is,
        ' unlike the CDbl numbers around it.
        SQl &= "`dat_con`='" & Format(Me.dtpDat_con.Value, "yyyy-MM-dd") & "',"
        SQl &= "`id_conj`=" & Clas_Main.Set_Double_MySql(Me.txtIdConj.Text) & ","
        SQl &= "`conj`='" & Clas_Main.Set_String_MySql(Me.txtCodIdConj.Text, True) & "',"
        SQl &= "`ds_conj`='" & Clas_Main.Set_String_MySql(Me.txtNomConj.Text, True) & "',"
        ' These two flags belong to the conjunto lookup. btLimparConjunto unchecks them together
        ' with the conjunto's code and id.
        SQl &= "`sist_inte_conj` = " & Me.chkSistInteConj.Checked & ", "
        SQl &= "`sist_subt_conj` = " & Me.chkSistSsubtConj.Checked & ", "
        ' txtMun only accepts integer keys, but it is still converted with CDbl. Typing 123 yields
        ' 123.0, which is passed to Set_Double_MySql as a number.
        SQl &= "`mun`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtMun.Text)) & ","
        SQl &= "`id_ttranf`=" & Clas_Main.Set_Double_MySql(Me.txtIdTtranf.Text) & ","
        SQl &= "`tip_trafo`='" & Clas_Main.Set_String_MySql(Me.txtCodIdTtranf.Text, True) & "',"
        SQl &= "`ds_ttranf`='" & Clas_Main.Set_String_MySql(Me.txtDescrTtranf.Text, True) & "',"
        SQl &= "`id_talcprd`=" & Clas_Main.Set_Double_MySql(Me.txtIdTalcprd.Text) & ","
        SQl &= "`aloc_perd`='" & Clas_Main.Set_String_MySql(Me.txtCodIdTalcprd.Text, True) & "',"
        SQl &= "`ds_talcprd`='" & Clas_Main.Set_String_MySql(Me.txtDescrTalcprd.Text, True) & "',"
        ' enes_01 to enes_12, and enet_01 to enet_12 below, each come from their own box. All 24
        ' are in the validated list and filtered to decimal keys.
        SQl &= "`enes_01`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_01.Text)) & ","
        SQl &= "`enes_02`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_02.Text)) & ","
        SQl &= "`enes_03`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_03.Text)) & ","
        SQl &= "`enes_04`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_04.Text)) & ","
        SQl &= "`enes_05`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_05.Text)) & ","
        SQl &= "`enes_06`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_06.Text)) & ","
        SQl &= "`enes_07`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_07.Text)) & ","
        SQl &= "`enes_08`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_08.Text)) & ","
        SQl &= "`enes_09`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_09.Text)) & ","
        SQl &= "`enes_10`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_10.Text)) & ","
        SQl &= "`enes_11`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_11.Text)) & ","
        SQl &= "`enes_12`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnes_12.Text)) & ","
        SQl &= "`enet_01`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_01.Text)) & ","
        SQl &= "`enet_02`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_02.Text)) & ","
        SQl &= "`enet_03`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_03.Text)) & ","
        SQl &= "`enet_04`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_04.Text)) & ","
        SQl &= "`enet_05`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_05.Text)) & ","
        SQl &= "`enet_06`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_06.Text)) & ","
        SQl &= "`enet_07`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_07.Text)) & ","
        SQl &= "`enet_08`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_08.Text)) & ","
        SQl &= "`enet_09`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_09.Text)) & ","
        SQl &= "`enet_10`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_10.Text)) & ","
        SQl &= "`enet_11`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_11.Text)) & ","
        SQl &= "`enet_12`=" & Clas_Main.Set_Double_MySql(CDbl(Me.txtEnet_12.Text)) & ","
        ' descr is the last assignment, so it has no trailing comma. A column added after it must
        ' put the comma back on this line.
        SQl &= "`descr`='" & Clas_Main.Set_String_MySql(Me.txtDescr.Text, True) & "'"
        ' The WHERE clause is added only on update, after the last assignment. On insert the
        ' statement ends at descr.
        If Me.txtId.Text.Length > 0 Then SQl &= " where `id` =" & Me.txtId.Text
        ' Execute's Boolean result gates everything after it. On failure no success message
        ' appears and txtId keeps its value, so a retry repeats the same kind of statement.
        If Clas_MySQL.Execute(SQl, True, True, 0) Then
            ' After an insert, the new row's id is written into txtId. Saving again then takes the
            ' update branch for that row instead of inserting a second one.
            If Me.txtId.Text.Length = 0 Then Me.txtId.Text = CStr(Mod_Hand.Get_Last_Insert_ID(Me.tabela, ""))
            MsgBox("Registro salvo com sucesso.", vbOKOnly + vbInformation + vbDefaultButton1, "Salvo.")
        End If
    End Sub
    ''' <summary>
    ''' txtMun is the only box handled here. Keys pass through Clas_Main.SomenteInteger instead of
    ''' the decimal filter used below.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles txtMun.KeyPress
        Clas_Main.SomenteInteger(e.KeyChar, sender, False)
    End Sub
    ''' <summary>
    ''' One handler serves every box saved as a decimal value, including the optional pot_f01 and
    ''' pot_f02. Adding a numeric box means adding it to this Handles list.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles txtPot_f01.KeyPress, txtPot_f02.KeyPress,
                txtPot_nom.KeyPress, txtPer_fer.KeyPress, txtPer_tot.KeyPress,
                txtEnes_01.KeyPress, txtEnes_02.KeyPress, txtEnes_03.KeyPress, txtEnes_04.KeyPress, txtEnes_05.KeyPress, txtEnes_06.KeyPress, txtEnes_07.KeyPress, txtEnes_08.KeyPress, txtEnes_09.KeyPress, txtEnes_10.KeyPress, txtEnes_11.KeyPress, txtEnes_12.KeyPress,
                txtEnet_01.KeyPress, txtEnet_02.KeyPress, txtEnet_03.KeyPress, txtEnet_04.KeyPress, txtEnet_05.KeyPress, txtEnet_06.KeyPress, txtEnet_07.KeyPress, txtEnet_08.KeyPress, txtEnet_09.KeyPress, txtEnet_10.KeyPress, txtEnet_11.KeyPress, txtEnet_12.KeyPress
        Clas_Main.SomenteDouble(e.KeyChar, sender, False)
    End Sub
    ''' <summary>
    ''' F3 opens the search window and passes the name of LocalizarSubestacao as text, the same
    ''' method that Enter calls directly, so the string must match that method's name. Both branches
    ''' set SuppressKeyPress, so the key never reaches the box.
    ''' </summary>
    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty code is ignored on Enter, so pressing Enter in a blank box does not run a
            ' lookup.
            If Not Me.txtCodIdSub.Text = "" Then LocalizarSubestacao(Me.txtCodIdSub.Text)
        End If
    End Sub
    ''' <summary>
    ''' Busbars 1 to 3 share PesquisarBarramento and differ only in the callback name passed. That
    ''' name picks which group of boxes gets filled.
    ''' </summary>
    Private Sub txtCodIdBar_1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdBar_1.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarBarramento(Me, "LocalizarBarramento1", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdBar_1.Text = "" Then LocalizarBarramento1(Me.txtCodIdBar_1.Text)
        End If
    End Sub
    Private Sub txtCodIdBar_2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdBar_2.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarBarramento(Me, "LocalizarBarramento2", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdBar_2.Text = "" Then LocalizarBarramento2(Me.txtCodIdBar_2.Text)
        End If
    End Sub
    ''' <summary>
    ''' Busbar 3 uses the same F3/Enter pattern, although its code is not in the list Salvar
    ''' validates.
    ''' </summary>
    Private Sub txtCodIdBar_3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdBar_3.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarBarramento(Me, "LocalizarBarramento3", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdBar_3.Text = "" Then LocalizarBarramento3(Me.txtCodIdBar_3.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same F3/Enter pattern: F3 searches and calls back LocalizarSituacaoAtivacao, and Enter looks
    ''' up the typed code directly when it is not empty.
    ''' </summary>
    Private Sub txtCodIdTsitati_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitati.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdTsitati.Text = "" Then LocalizarSituacaoAtivacao(Me.txtCodIdTsitati.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the unit type, whose lookup also fills txtUnidadeTuni.
    ''' </summary>
    Private Sub txtCodIdTuni_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTuni.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdTuni.Text = "" Then LocalizarTipoUnidade(Me.txtCodIdTuni.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for posse, filling its id, code and description group.
    ''' </summary>
    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpos.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPosse(Me, "LocalizarPosse", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdTpos.Text = "" Then LocalizarPosse(Me.txtCodIdTpos.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the area lookup.
    ''' </summary>
    Private Sub txtCodIdTare_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTare.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdTare.Text = "" Then LocalizarAreaLocalizacao(Me.txtCodIdTare.Text)
        End If
    End Sub
    ''' <summary>
    ''' F3 goes through PesquisarConjunto1, while the callback passed and the method called on Enter
    ''' is LocalizarConjunto.
    ''' </summary>
    Private Sub txtCodIdConj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdConj.Text = "" Then LocalizarConjunto(Me.txtCodIdConj.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the transformer-type lookup.
    ''' </summary>
    Private Sub txtCodIdTtranf_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTtranf.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTipoTransformador(Me, "LocalizarTipoTransformador", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdTtranf.Text = "" Then LocalizarTipoTransformador(Me.txtCodIdTtranf.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the loss-allocation lookup.
    ''' </summary>
    Private Sub txtCodIdTalcprd_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTalcprd.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarNivelAlocacaoPerdas(Me, "LocalizarNivelAlocacaoPerdas", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdTalcprd.Text = "" Then LocalizarNivelAlocacaoPerdas(Me.txtCodIdTalcprd.Text)
        End If
    End Sub
    ''' <summary>
    ''' The three connection codes share PesquisarFasesConexao, and the suffix of the callback name
    ''' (_p, _s or _t) chooses which group is filled.
    ''' </summary>
    Private Sub txtCodIdTfascon_p_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon_p.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarFasesConexao(Me, "LocalizarFasesConexao_p", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdTfascon_p.Text = "" Then LocalizarFasesConexao_p(Me.txtCodIdTfascon_p.Text)
        End If
    End Sub
    Private Sub txtCodIdTfascon_s_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon_s.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarFasesConexao(Me, "LocalizarFasesConexao_s", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdTfascon_s.Text = "" Then LocalizarFasesConexao_s(Me.txtCodIdTfascon_s.Text)
        End If
    End Sub
    Private Sub txtCodIdTfascon_t_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon_t.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarFasesConexao(Me, "LocalizarFasesConexao_t", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not Me.txtCodIdTfascon_t.Text = "" Then LocalizarFasesConexao_t(Me.txtCodIdTfascon_t.Text)
        End If
    End Sub
    ''' <summary>
    ''' Clears the hidden id together with the code and the name, so Salvar cannot pair an old
    ''' id_sub with new text. Focus returns to the code box, ready for F3 or Enter.
    ''' </summary>
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        Me.txtIdSub.Clear()
        Me.txtCodIdSub.Clear()
        Me.txtNomSub.Clear()
        Me.txtCodIdSub.Focus()
    End Sub
    ''' <summary>
    ''' The busbar groups have only an id and a code box to clear.
    ''' </summary>
    Private Sub btLimparBarramento1_Click(sender As Object, e As EventArgs) Handles btLimparBarramento1.Click
        Me.txtIdBar_1.Clear()
        Me.txtCodIdBar_1.Clear()
        Me.txtCodIdBar_1.Focus()
    End Sub
    Private Sub btLimparBarramento2_Click(sender As Object, e As EventArgs) Handles btLimparBarramento2.Click
        Me.txtIdBar_2.Clear()
        Me.txtCodIdBar_2.Clear()
        Me.txtCodIdBar_2.Focus()
    End Sub
    ''' <summary>
    ''' The clear order differs from the other busbars, but the result is the same: both boxes empty
    ''' and focus on the code box.
    ''' </summary>
    Private Sub btLimparBarramento3_Click(sender As Object, e As EventArgs) Handles btLimparBarramento3.Click
        Me.txtCodIdBar_3.Clear()
        Me.txtIdBar_3.Clear()
        Me.txtCodIdBar_3.Focus()
    End Sub
    ''' <summary>
    ''' Empties the id, code and description of the activation situation, then focuses the code box.
    ''' </summary>
    Private Sub btLimparSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoAtivacao.Click
        Me.txtIdTsitati.Clear()
        Me.txtCodIdTsitati.Clear()
        Me.txtDescrTsitati.Clear()
        Me.txtCodIdTsitati.Focus()
    End Sub
    ''' <summary>
    ''' Also clears txtUnidadeTuni, the extra detail that Salvar writes to unidade_tuni.
    ''' </summary>
    Private Sub btLimparTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLimparTipoUnidade.Click
        Me.txtIdTuni.Clear()
        Me.txtCodIdTuni.Clear()
        Me.txtUnidadeTuni.Clear()
        Me.txtDescrTuni.Clear()
        Me.txtCodIdTuni.Focus()
    End Sub

    ''' <summary>
    ''' Empties the posse id, code and description, then focuses the code box.
    ''' </summary>
    Private Sub btLimparPosse_Click(sender As Object, e As EventArgs) Handles btLimparPosse.Click
        Me.txtIdTpos.Clear()
        Me.txtCodIdTpos.Clear()
        Me.txtDescrTpos.Clear()
        Me.txtCodIdTpos.Focus()
    End Sub

    ''' <summary>
    ''' Empties the area id, code and description, then focuses the code box.
    ''' </summary>
    Private Sub btLimparAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLimparAreaLocalizacao.Click
        Me.txtIdTare.Clear()
        Me.txtCodIdTare.Clear()
        Me.txtDescrTare.Clear()
        Me.txtCodIdTare.Focus()
    End Sub

    ''' <summary>
    ''' Besides its text boxes, the conjunto owns the two checkboxes saved as sist_inte_conj and
    ''' sist_subt_conj. Unchecking them keeps them from carrying over to a new conjunto.
    ''' </summary>
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        Me.txtIdConj.Clear()
        Me.txtCodIdConj.Clear()
        Me.txtNomConj.Clear()
        Me.chkSistInteConj.Checked = False
        Me.chkSistSsubtConj.Checked = False
        Me.txtCodIdConj.Focus()
    End Sub
    ''' <summary>
    ''' Empties the transformer-type id, code and description, then focuses the code box.
    ''' </summary>
    Private Sub btLimparTipoTransformador_Click(sender As Object, e As EventArgs) Handles btLimparTipoTransformador.Click
        Me.txtIdTtranf.Clear()
        Me.txtCodIdTtranf.Clear()
        Me.txtDescrTtranf.Clear()
        Me.txtCodIdTtranf.Focus()
    End Sub
    ''' <summary>
    ''' Empties the loss-allocation id, code and description, then focuses the code box.
    ''' </summary>
    Private Sub btLimparNivelAlocacaoPerdas_Click(sender As Object, e As EventArgs) Handles btLimparNivelAlocacaoPerdas.Click
        Me.txtIdTalcprd.Clear()
        Me.txtCodIdTalcprd.Clear()
        Me.txtDescrTalcprd.Clear()
        Me.txtCodIdTalcprd.Focus()
    End Sub
    ''' <summary>
    ''' Clears the connection code with its hidden id, wire count and phase count. Saved empty,
    ''' they are stored as NULL until a new lookup fills them.
    ''' </summary>
    Private Sub btLimparFasesConexao_p_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao_p.Click
        Me.txtIdTfascon_p.Clear()
        Me.txtCodIdTfascon_p.Clear()
        Me.txtQuantFiosTfascon_p.Clear()
        Me.txtFasesTfascon_p.Clear()
        Me.txtCodIdTfascon_p.Focus()
    End Sub
    ''' <summary>
    ''' Works like the primary-side clear: the secondary connection's id, code, wire count and phase
    ''' count are emptied together.
    ''' </summary>
    Private Sub btLimparFasesConexao_s_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao_s.Click
        Me.txtIdTfascon_s.Clear()
        Me.txtCodIdTfascon_s.Clear()
        Me.txtQuantFiosTfascon_s.Clear()
        Me.txtFasesTfascon_s.Clear()
        Me.txtCodIdTfascon_s.Focus()
    End Sub
End Class
