' Saves a record for the table named by tabela and wires the form's keyboard and clear-button
' behaviour around it. Salvar checks the required boxes and builds one MySQL statement from every
' box and check box on the form. It runs that statement and, after an insert, writes the new id
' into txtId so that later saves update the same row. Each lookup group pairs a typed code box
' with hidden id and description boxes, and they are filled or cleared together. F3 opens a
' search, Enter resolves the typed code, and Ctrl shortcuts and Escape forward to the form's
' buttons.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Hand

Partial Public Class frmCadastroUnidadeTransformadoraDistribuicao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the whole form in one statement: an INSERT when txtId is empty, otherwise an UPDATE
    ''' of the row whose id is in txtId. Nothing is written if validation fails, and the success
    ''' message appears only when Execute reports success.
    ''' </summary>
    Private Sub Salvar()

        ' These are the boxes TestarCampos checks before saving. Description boxes, the hidden id
        ' boxes and txtPac_3 are not in the list, so those may be saved empty.
        Dim contrls() As Control = {txtCod_id, txtDist, txtPac_1, txtPac_2, txtCodIdTfascon_p, txtCodIdTfascon_s, txtCodIdTfascon_t, txtCodIdTsitati, txtCodIdTuni, txtCodIdTpos, txtAtrb_per, txtTen_lin_sec, txtCodIdTcapelfu, txtCodIdTcor, txtTap, txtCodIdTare, txtCodIdTconfig, txtCodIdTpostotran, txtPot_nom, txtPer_fer, txtPer_tot, txtCodIdUntrs, txtCodIdSub, txtCodIdConj, txtMun, txtCodIdTtranf}
        ' TestarCampos returns a message, and an empty string means every listed box passed. Any
        ' other text is shown to the user and the save stops before SQL is built.
        Dim tst As String = TestarCampos(contrls)
        If tst.Length > 0 Then
            MsgBox(tst, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If

        ' The trimmed text is compared with numbers through late-bound conversion, so only values
        ' from 1 to 2 pass. For example, "3" fails because 3 > 2, while "1" and "2" continue. The
        ' focus then moves to the box so the user can correct it.
        If Trim(txtAtrb_per.Text) < 1 Or Trim(txtAtrb_per.Text) > 2 Then
            MsgBox("O campo ""Perda Equipamento"" esta com o valor invalido!", MsgBoxStyle.Exclamation, "Atenção")
            txtAtrb_per.Select()
            Exit Sub
        End If

        ' MySQL accepts the same "SET col=value" list for INSERT and UPDATE, so only the leading
        ' verb changes. The column list below is shared by both cases and the WHERE clause is
        ' appended only for an update.
        Dim sql = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        If txtId.Text.Length > 0 Then sql = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

        ' Text columns are wrapped in quotes around Set_String_MySql output. Columns written with
        ' Set_Double_MySql are left unquoted, so those columns must stay numeric in the table.
        sql += "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
        sql += "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
        sql += "`pac_1`='" & Set_String_MySql(txtPac_1.Text, True) & "',"
        sql += "`pac_2`='" & Set_String_MySql(txtPac_2.Text, True) & "',"
        sql += "`pac_3`='" & Set_String_MySql(txtPac_3.Text, True) & "',"
        ' For each lookup group, the hidden id, the typed code and the extra values the lookup
        ' filled are all stored. The row therefore keeps whatever those boxes held when Save was
        ' pressed.
        sql += "`id_tfascon_p`=" & Set_Double_MySql(txtIdTfascon_p.Text) & ","
        sql += "`fas_con_p`='" & Set_String_MySql(txtCodIdTfascon_p.Text, True) & "',"
        sql += "`quant_fios_tfascon_p`=" & Set_Double_MySql(txtQuantFiosTfascon_p.Text) & ","
        sql += "`fases_tfascon_p`=" & Set_Double_MySql(txtFasesTfascon_p.Text) & ","
        sql += "`id_tfascon_s`=" & Set_Double_MySql(txtIdTfascon_s.Text) & ","
        sql += "`fas_con_s`='" & Set_String_MySql(txtCodIdTfascon_s.Text, True) & "',"
        sql += "`quant_fios_tfascon_s`=" & Set_Double_MySql(txtQuantFiosTfascon_s.Text) & ","
        sql += "`fases_tfascon_s`=" & Set_Double_MySql(txtFasesTfascon_s.Text) & ","
        sql += "`id_tfascon_t`=" & Set_Double_MySql(txtIdTfascon_t.Text) & ","
        sql += "`fas_con_t`='" & Set_String_MySql(txtCodIdTfascon_t.Text, True) & "',"
        sql += "`quant_fios_tfascon_t`=" & Set_Double_MySql(txtQuantFiosTfascon_t.Text) & ","
        sql += "`fases_tfascon_t`=" & Set_Double_MySql(txtFasesTfascon_t.Text) & ","
        sql += "`id_tsitati`=" & Set_Double_MySql(txtIdTsitati.Text) & ","
        sql += "`sit_ativ`='" & Set_String_MySql(txtCodIdTsitati.Text, True) & "',"
        sql += "`ds_tsitati`='" & Set_String_MySql(txtDescrTsitati.Text, True) & "',"
        sql += "`id_tuni`=" & Set_Double_MySql(txtIdTuni.Text) & ","
        sql += "`tip_unid`='" & Set_String_MySql(txtCodIdTuni.Text, True) & "',"
        sql += "`unidade_tuni`='" & Set_String_MySql(txtUnidadeTuni.Text, True) & "',"
        sql += "`ds_tuni`='" & Set_String_MySql(txtDescrTuni.Text, True) & "',"
        sql += "`id_tpos`=" & Set_Double_MySql(txtIdTpos.Text) & ","
        sql += "`pos`='" & Set_String_MySql(txtCodIdTpos.Text, True) & "',"
        sql += "`ds_tpos`='" & Set_String_MySql(txtDescrTpos.Text, True) & "',"
        sql += "`atrb_per`=" & Set_Double_MySql(txtAtrb_per.Text) & ","
        sql += "`ten_lin_sec`=" & Set_Double_MySql(txtTen_lin_sec.Text) & ","
        sql += "`id_tcapelfu`=" & Set_Double_MySql(txtIdTcapelfu.Text) & ","
        sql += "`cap_elo`='" & Set_String_MySql(txtCodIdTcapelfu.Text, True) & "',"
        sql += "`ds_tcapelfu`='" & Set_String_MySql(txtDescrTcapelfu.Text, True) & "',"
        sql += "`id_tcor`=" & Set_Double_MySql(txtIdTcor.Text) & ","
        sql += "`cap_cha`='" & Set_String_MySql(txtCodIdTcor.Text, True) & "',"
        sql += "`corr_tcor`='" & Set_String_MySql(txtCorrTcor.Text, True) & "',"
        sql += "`ds_tcor`='" & Set_String_MySql(txtDescrTcor.Text, True) & "',"
        sql += "`tap`=" & Set_Double_MySql(txtTap.Text) & ","
        sql += "`id_tare`=" & Set_Double_MySql(txtIdTare.Text) & ","
        sql += "`are_loc`='" & Set_String_MySql(txtCodIdTare.Text, True) & "',"
        sql += "`ds_tare`='" & Set_String_MySql(txtDescrTare.Text, True) & "',"
        sql += "`id_tconfig`=" & Set_Double_MySql(txtIdTconfig.Text) & ","
        sql += "`conf`='" & Set_String_MySql(txtCodIdTconfig.Text, True) & "',"
        sql += "`ds_tconfig`='" & Set_String_MySql(txtDescrTconfig.Text, True) & "',"
        sql += "`id_tpostotran`=" & Set_Double_MySql(txtIdTpostotran.Text) & ","
        sql += "`posto`='" & Set_String_MySql(txtCodIdTpostotran.Text, True) & "',"
        sql += "`ds_tpostotran`='" & Set_String_MySql(txtDescrTpostotran.Text, True) & "',"
        sql += "`pot_nom`=" & Set_Double_MySql(txtPot_nom.Text) & ","
        sql += "`per_fer`=" & Set_Double_MySql(txtPer_fer.Text) & ","
        sql += "`per_tot`=" & Set_Double_MySql(txtPer_tot.Text) & ","
        ' The date picker value is formatted as yyyy-MM-dd, the literal form MySQL reads for DATE
        ' columns, whatever the machine's regional date setting is.
        sql += "`dat_con`='" & Format(dtpDat_con.Value, "yyyy-MM-dd") & "',"
        sql += "`id_untrs`=" & Set_Double_MySql(txtIdUntrs.Text) & ","
        sql += "`uni_tr_s`='" & Set_String_MySql(txtCodIdUntrs.Text, True) & "',"
        sql += "`id_sub`=" & Set_Double_MySql(txtIdSub.Text) & ","
        sql += "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
        sql += "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"
        sql += "`id_conj`=" & Set_Double_MySql(txtIdConj.Text) & ","
        sql += "`conj`='" & Set_String_MySql(txtCodIdConj.Text, True) & "',"
        sql += "`ds_conj`='" & Set_String_MySql(txtNomConj.Text, True) & "',"
        ' A Boolean concatenated into a string becomes "True" or "False", which MySQL reads as the
        ' keywords TRUE and FALSE, i.e. 1 and 0. The same applies to banc and mrt below.
        sql += "`sist_inte_conj` = " & chkSistInteConj.Checked & ", "
        sql += "`sist_subt_conj` = " & chkSistSsubtConj.Checked & ", "
        sql += "`mun`=" & Set_Double_MySql(txtMun.Text) & ","
        sql += "`banc` = " & chkBanc.Checked & ", "
        sql += "`id_ttranf`=" & Set_Double_MySql(txtIdTtranf.Text) & ","
        sql += "`tip_trafo`='" & Set_String_MySql(txtCodIdTtranf.Text, True) & "',"
        sql += "`ds_ttranf`='" & Set_String_MySql(txtDescrTtranf.Text, True) & "',"
        sql += "`mrt` = " & chkMrt.Checked & ", "
        ' The last assignment has no trailing comma so the SET list ends cleanly before any WHERE
        ' clause.
        sql += "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"

        ' Without this clause an update would change every row of the table, so it must stay tied
        ' to the same txtId test that chose UPDATE above.
        If txtId.Text.Length > 0 Then sql += " where `id` ='" & Set_String_MySql(txtId.Text, True) & "'"

        If Execute(sql, True, True, 0) Then
            ' After an insert the new row's id is read back and stored in txtId. The next Salvar
            ' on this form then takes the update branch instead of inserting a duplicate row.
            If txtId.Text.Length = 0 Then txtId.Text = Get_Last_Insert_ID(tabela, "")
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If

    End Sub

#Region "SomenteInteger"
    ''' <summary>
    ''' Key presses in txtMun and txtAtrb_per go to SomenteInteger with the typed character and the
    ''' sending box.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMun.KeyPress, txtAtrb_per.KeyPress
        SomenteInteger(e.KeyChar, sender, False)
    End Sub
#End Region

#Region "SomenteDouble"
    ''' <summary>
    ''' Key presses in the power, loss, tap and line-voltage boxes go to SomenteDouble in the same
    ''' way.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPot_nom.KeyPress, txtPer_tot.KeyPress, txtPer_fer.KeyPress, txtTap.KeyPress, txtTen_lin_sec.KeyPress
        SomenteDouble(e.KeyChar, sender, False)
    End Sub
#End Region

#Region "Fasesconexao"

    ''' <summary>
    ''' The three phase-connection groups (_p, _s, _t) follow the same pattern, each with its own
    ''' set of four boxes. Each one passes the name of its own Localizar method so that results fill
    ''' the correct group.
    ''' </summary>
    Private Sub txtCodIdTfascon_p_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon_p.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Suppressing the key keeps F3 from reaching the text box. The search is given the
            ' form and the name of the method to call with the chosen record.
            PesquisarFasesConexao(Me, "LocalizarFasesConexao_p", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Enter resolves the typed code directly without opening the search. An empty box is
            ' skipped so that no lookup runs with a blank code.
            If txtCodIdTfascon_p.Text <> "" Then Call LocalizarFasesConexao_p(txtCodIdTfascon_p.Text)
        End If
    End Sub
    ''' <summary>
    ''' Clearing the id together with the code keeps them consistent, so a stale hidden id is not
    ''' saved beside a blank code. Focus returns to the code box for new input.
    ''' </summary>
    Private Sub btLimparFasesConexao_p_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao_p.Click
        txtIdTfascon_p.Clear()
        txtCodIdTfascon_p.Clear()
        txtQuantFiosTfascon_p.Clear()
        txtFasesTfascon_p.Clear()
        txtCodIdTfascon_p.Focus()
    End Sub

    ''' <summary>
    ''' This group handles the second phase connection and fills the _s boxes.
    ''' </summary>
    Private Sub txtCodIdTfascon_s_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon_s.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarFasesConexao(Me, "LocalizarFasesConexao_s", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon_s.Text <> "" Then Call LocalizarFasesConexao_s(txtCodIdTfascon_s.Text)
        End If
    End Sub
    ''' <summary>
    ''' Clears the four _s boxes that Salvar writes as id_tfascon_s, fas_con_s, quant_fios_tfascon_s
    ''' and fases_tfascon_s.
    ''' </summary>
    Private Sub btLimparFasesConexao_s_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao_s.Click
        txtIdTfascon_s.Clear()
        txtCodIdTfascon_s.Clear()
        txtQuantFiosTfascon_s.Clear()
        txtFasesTfascon_s.Clear()
        txtCodIdTfascon_s.Focus()
    End Sub

    ''' <summary>
    ''' This group handles the third phase connection and fills the _t boxes.
    ''' </summary>
    Private Sub txtCodIdTfascon_t_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon_t.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarFasesConexao(Me, "LocalizarFasesConexao_t", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon_t.Text <> "" Then Call LocalizarFasesConexao_t(txtCodIdTfascon_t.Text)
        End If
    End Sub
    ''' <summary>
    ''' Clears the four _t boxes in the same order as the other phase groups.
    ''' </summary>
    Private Sub btLimparFasesConexao_t_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao_t.Click
        txtIdTfascon_t.Clear()
        txtCodIdTfascon_t.Clear()
        txtQuantFiosTfascon_t.Clear()
        txtFasesTfascon_t.Clear()
        txtCodIdTfascon_t.Focus()
    End Sub

#End Region

#Region "SituacaoAtivacao"
    ''' <summary>
    ''' The activation-situation lookup fills the id, the code and the description that Salvar
    ''' stores as id_tsitati, sit_ativ and ds_tsitati.
    ''' </summary>
    Private Sub txtCodIdTsitati_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitati.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitati.Text <> "" Then Call LocalizarSituacaoAtivacao(txtCodIdTsitati.Text)
        End If
    End Sub
    ''' <summary>
    ''' Clears all three activation-situation boxes together so no partial lookup result remains.
    ''' </summary>
    Private Sub btLimparSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoAtivacao.Click
        txtIdTsitati.Clear()
        txtCodIdTsitati.Clear()
        txtDescrTsitati.Clear()
        txtCodIdTsitati.Focus()
    End Sub
#End Region

#Region "TipoUnidade"

    ''' <summary>
    ''' The unit-type lookup has four boxes. The extra txtUnidadeTuni box is saved as unidade_tuni.
    ''' </summary>
    Private Sub txtCodIdTuni_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTuni.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTuni.Text <> "" Then Call LocalizarTipoUnidade(txtCodIdTuni.Text)
        End If
    End Sub
    ''' <summary>
    ''' Clears the unit box as well as the id, code and description, matching the four columns
    ''' Salvar writes for this group.
    ''' </summary>
    Private Sub btLimparTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLimparTipoUnidade.Click
        txtIdTuni.Clear()
        txtCodIdTuni.Clear()
        txtUnidadeTuni.Clear()
        txtDescrTuni.Clear()
        txtCodIdTuni.Focus()
    End Sub
#End Region

#Region "Posse"

    ''' <summary>
    ''' The pos lookup fills id_tpos, pos and ds_tpos through the id, code and description boxes.
    ''' </summary>
    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpos.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPosse(Me, "LocalizarPosse", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTpos.Text <> "" Then Call LocalizarPosse(txtCodIdTpos.Text)
        End If
    End Sub
    Private Sub btLimparPosse_Click(sender As Object, e As EventArgs) Handles btLimparPosse.Click
        txtIdTpos.Clear()
        txtCodIdTpos.Clear()
        txtDescrTpos.Clear()
        txtCodIdTpos.Focus()
    End Sub
#End Region

#Region "EloFusivel"

    ''' <summary>
    ''' The fuse-link lookup fills the id, the code (saved as cap_elo) and the description.
    ''' </summary>
    Private Sub txtCodIdTcapelfu_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcapelfu.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcapelfu.Text <> "" Then Call LocalizarEloFusivel(txtCodIdTcapelfu.Text)
        End If
    End Sub
    Private Sub btLimparEloFusivel_Click(sender As Object, e As EventArgs) Handles btLimparEloFusivel.Click
        txtIdTcapelfu.Clear()
        txtCodIdTcapelfu.Clear()
        txtDescrTcapelfu.Clear()
        txtCodIdTcapelfu.Focus()
    End Sub

#End Region

#Region "CorrenteNominal"
    ''' <summary>
    ''' The nominal-current lookup also fills txtCorrTcor, which Salvar stores as corr_tcor.
    ''' </summary>
    Private Sub txtCodIdTcor_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcor.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcor.Text <> "" Then Call LocalizarCorrenteNominal(txtCodIdTcor.Text)
        End If
    End Sub
    ''' <summary>
    ''' Clears txtCorrTcor along with the other three boxes so the stored current cannot outlive its
    ''' code.
    ''' </summary>
    Private Sub btLimparCorrenteNominal_Click(sender As Object, e As EventArgs) Handles btLimparCorrenteNominal.Click
        txtIdTcor.Clear()
        txtCodIdTcor.Clear()
        txtCorrTcor.Clear()
        txtDescrTcor.Clear()
        txtCodIdTcor.Focus()
    End Sub
#End Region

#Region "AreaLocalizacao"
    ''' <summary>
    ''' The area lookup fills the id, the code saved as are_loc, and the description.
    ''' </summary>
    Private Sub txtCodIdTare_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTare.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTare.Text <> "" Then Call LocalizarAreaLocalizacao(txtCodIdTare.Text)
        End If
    End Sub
    Private Sub btLimparAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLimparAreaLocalizacao.Click
        txtIdTare.Clear()
        txtCodIdTare.Clear()
        txtDescrTare.Clear()
        txtCodIdTare.Focus()
    End Sub
#End Region

#Region "ConfiguracaoCircuito"

    ''' <summary>
    ''' The circuit-configuration lookup fills id_tconfig, conf and ds_tconfig.
    ''' </summary>
    Private Sub txtCodIdTconfig_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTconfig.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarConfiguracaoCircuito(Me, "LocalizarConfiguracaoCircuito", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTconfig.Text <> "" Then Call LocalizarConfiguracaoCircuito(txtCodIdTconfig.Text)
        End If
    End Sub
    Private Sub btLimparConfiguracaoCircuito_Click(sender As Object, e As EventArgs) Handles btLimparConfiguracaoCircuito.Click
        txtIdTconfig.Clear()
        txtCodIdTconfig.Clear()
        txtDescrTconfig.Clear()
        txtCodIdTconfig.Focus()
    End Sub
#End Region

#Region "PostoTransformacao"

    ''' <summary>
    ''' The transformation-post lookup fills id_tpostotran, posto and ds_tpostotran.
    ''' </summary>
    Private Sub txtCodIdTpostotran_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpostotran.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPostoTransformacao(Me, "LocalizarPostoTransformacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTpostotran.Text <> "" Then Call LocalizarPostoTransformacao(txtCodIdTpostotran.Text)
        End If
    End Sub
    Private Sub btLimparPostoTransformacao_Click(sender As Object, e As EventArgs) Handles btLimparPostoTransformacao.Click
        txtIdTpostotran.Clear()
        txtCodIdTpostotran.Clear()
        txtDescrTpostotran.Clear()
        txtCodIdTpostotran.Focus()
    End Sub
#End Region

#Region "Subestacao"

    ''' <summary>
    ''' The substation lookup fills the id, the code and txtNomSub, which is saved as ds_sub.
    ''' </summary>
    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then Call LocalizarSubestacao(txtCodIdSub.Text)
        End If
    End Sub
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub
#End Region

#Region "Conjunto"
    ''' <summary>
    ''' The search helper called here is PesquisarConjunto1, while Enter calls LocalizarConjunto.
    ''' The callback name passed is also "LocalizarConjunto".
    ''' </summary>
    Private Sub txtCodIdConj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdConj.Text <> "" Then Call LocalizarConjunto(txtCodIdConj.Text)
        End If
    End Sub
    ''' <summary>
    ''' The two check boxes are written with conj in Salvar, so they are reset here as well.
    ''' </summary>
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        txtIdConj.Clear()
        txtCodIdConj.Clear()
        txtNomConj.Clear()
        chkSistInteConj.Checked = False
        chkSistSsubtConj.Checked = False
        txtCodIdConj.Focus()
    End Sub
#End Region

#Region "TipoTransformador"

    ''' <summary>
    ''' The transformer-type lookup fills id_ttranf, tip_trafo and ds_ttranf. txtCodIdTtranf is one
    ''' of the required boxes.
    ''' </summary>
    Private Sub txtCodIdTtranf_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTtranf.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTipoTransformador(Me, "LocalizarTipoTransformador", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTtranf.Text <> "" Then Call LocalizarTipoTransformador(txtCodIdTtranf.Text)
        End If
    End Sub
    Private Sub btLimparTipoTransformador_Click(sender As Object, e As EventArgs) Handles btLimparTipoTransformador.Click
        txtIdTtranf.Clear()
        txtCodIdTtranf.Clear()
        txtDescrTtranf.Clear()
        txtCodIdTtranf.Focus()
    End Sub
#End Region

#Region "TransfSubestacao"
    ''' <summary>
    ''' The substation-transformer lookup fills only the id and the code, which Salvar writes as
    ''' id_untrs and uni_tr_s.
    ''' </summary>
    Private Sub txtCodIdUntrs_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdUntrs.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdUntrs.Text <> "" Then Call LocalizarTransformadoraSubestacao(txtCodIdUntrs.Text)
        End If
    End Sub
    ''' <summary>
    ''' The code box and its hidden id are cleared. No description box belongs to this group in Salvar.
    ''' </summary>
    Private Sub btLimparTransfSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparTransfSubestacao.Click
        txtIdUntrs.Clear()
        txtCodIdUntrs.Clear()
        txtCodIdUntrs.Focus()
    End Sub
#End Region

    ''' <summary>
    ''' The shortcuts call PerformClick on the buttons, so they run exactly the same handlers as a
    ''' mouse click. These keys only reach this handler ahead of the focused box when the form's
    ''' KeyPreview is on.
    ''' </summary>
    Private Sub frmCadastroUnidadeTransformadoraDistribuicao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    e.SuppressKeyPress() = True
                    btNovo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress() = True
                    btSalvar.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress() = True
                    btPesquisar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
            End Select
        Else
            ' Without Ctrl, only Escape is handled, and it closes the form through btFechar. Every
            ' other key passes through untouched.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()

            End Select
        End If
    End Sub

    ''' <summary>
    ''' The form must be shown with an owner, because Owner is read without a check before its icon
    ''' is copied.
    ''' </summary>
    Private Sub frmCadastroUnidadeTransformadoraDistribuicao_Load(sender As Object, e As EventArgs) Handles Me.Load
        Icon = Owner.Icon
    End Sub
End Class
