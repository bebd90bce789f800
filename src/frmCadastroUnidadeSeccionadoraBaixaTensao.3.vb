' Carga, gravação e teclas F3/Enter dos campos de código.
Partial Public Class frmCadastroUnidadeSeccionadoraBaixaTensao

    Public Sub Localizar(ByVal idcodigo As String)
        Dim RSQuery As New ADODB.Recordset
        Dim SQL As String = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & EscaparSql(idcodigo) & "'"
        Form_Clear(Me)
        If Query_Consult(SQL, RSQuery, True, True) Then
            With RSQuery
                If .RecordCount > 0 Then
                    txtId.Text = Format(.Fields.Item("id").Value, "00000")
                    txtCod_id.Text = ValidarCampo(.Fields.Item("cod_id"), "")
                    txtDist.Text = ValidarCampo(.Fields.Item("dist"), "")
                    txtPac_1.Text = ValidarCampo(.Fields.Item("pac_1"), "")
                    txtPac_2.Text = ValidarCampo(.Fields.Item("pac_2"), "")
                    txtIdTfascon.Text = ValidarCampo(.Fields.Item("id_tfascon"), "")
                    txtCodIdTfascon.Text = ValidarCampo(.Fields.Item("fas_con"), "")
                    txtQuantFiosTfascon.Text = ValidarCampo(.Fields.Item("quant_fios_tfascon"), "")
                    txtFasesTfascon.Text = ValidarCampo(.Fields.Item("fases_tfascon"), "")
                    txtIdTsitati.Text = ValidarCampo(.Fields.Item("id_tsitati"), "")
                    txtCodIdTsitati.Text = ValidarCampo(.Fields.Item("sit_ativ"), "")
                    txtDescrTsitati.Text = ValidarCampo(.Fields.Item("ds_tsitati"), "")
                    txtIdTuni.Text = ValidarCampo(.Fields.Item("id_tuni"), "")
                    txtCodIdTuni.Text = ValidarCampo(.Fields.Item("tip_unid"), "")
                    txtUnidadeTuni.Text = ValidarCampo(.Fields.Item("unidade_tuni"), "")
                    txtDescrTuni.Text = ValidarCampo(.Fields.Item("ds_tuni"), "")
                    txtIdTnorope.Text = ValidarCampo(.Fields.Item("id_tnorope"), "")
                    txtCodIdTnorope.Text = ValidarCampo(.Fields.Item("p_n_ope"), "")
                    txtDescrTnorope.Text = ValidarCampo(.Fields.Item("ds_tnorope"), "")
                    txtIdTcapelfu.Text = ValidarCampo(.Fields.Item("id_tcapelfu"), "")
                    txtCodIdTcapelfu.Text = ValidarCampo(.Fields.Item("cap_elo"), "")
                    txtDescrTcapelfu.Text = ValidarCampo(.Fields.Item("ds_tcapelfu"), "")
                    txtIdTcor.Text = ValidarCampo(.Fields.Item("id_tcor"), "")
                    txtCodIdTcor.Text = ValidarCampo(.Fields.Item("cor_nom"), "")
                    txtCorrTcor.Text = ValidarCampo(.Fields.Item("corr_tcor"), "")
                    txtDescrTcor.Text = ValidarCampo(.Fields.Item("ds_tcor"), "")
                    chkTlcd.Checked = .Fields.Item("tlcd").Value
                    dtpDat_con.Value = .Fields.Item("dat_con").Value
                    txtIdTpos.Text = ValidarCampo(.Fields.Item("id_tpos"), "")
                    txtCodIdTpos.Text = ValidarCampo(.Fields.Item("pos"), "")
                    txtDescrTpos.Text = ValidarCampo(.Fields.Item("ds_tpos"), "")
                    txtIdUntrd.Text = ValidarCampo(.Fields.Item("id_untrd"), "")
                    txtCodIdUntrd.Text = ValidarCampo(.Fields.Item("uni_tr_d"), "")
                    txtIdCtmt.Text = ValidarCampo(.Fields.Item("id_ctmt"), "")
                    txtCodIdCtmt.Text = ValidarCampo(.Fields.Item("ctmt"), "")
                    txtNomCtmt.Text = ValidarCampo(.Fields.Item("ds_ctmt"), "")
                    txtIdUntrs.Text = ValidarCampo(.Fields.Item("id_untrs"), "")
                    txtCodIdUntrs.Text = ValidarCampo(.Fields.Item("uni_tr_s"), "")
                    txtIdSub.Text = ValidarCampo(.Fields.Item("id_sub"), "")
                    txtCodIdSub.Text = ValidarCampo(.Fields.Item("sub"), "")
                    txtNomSub.Text = ValidarCampo(.Fields.Item("ds_sub"), "")
                    txtIdConj.Text = ValidarCampo(.Fields.Item("id_conj"), "")
                    txtCodIdConj.Text = ValidarCampo(.Fields.Item("conj"), "")
                    txtNomConj.Text = ValidarCampo(.Fields.Item("ds_conj"), "")
                    chkSistInteConj.Checked = .Fields.Item("sist_inte_conj").Value
                    chkSistSsubtConj.Checked = .Fields.Item("sist_subt_conj").Value
                    txtMun.Text = ValidarCampo(.Fields.Item("mun"), "")
                    txtIdTare.Text = ValidarCampo(.Fields.Item("id_tare"), "")
                    txtCodIdTare.Text = ValidarCampo(.Fields.Item("are_loc"), "")
                    txtDescrTare.Text = ValidarCampo(.Fields.Item("ds_tare"), "")
                    txtDescr.Text = ValidarCampo(.Fields.Item("descr"), "")
                End If
            End With
        End If
    End Sub

    Private Sub btNovo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    Private Sub Salvar()
        Dim SQL As String
        Dim ArrayCtrlNaoAceitos() As Control = {txtCod_id, txtDist, txtPac_1, txtPac_2,
                                                txtCodIdTfascon, txtCodIdTsitati, txtCodIdTuni,
                                                txtCodIdTnorope, txtCodIdTcapelfu, txtCodIdTcor,
                                                txtCodIdTpos, txtCodIdUntrd, txtCodIdCtmt, txtCodIdUntrs,
                                                txtCodIdSub, txtCodIdConj, txtMun, txtCodIdTare}
        Dim EhCamposNaoPreenchidos As String = TestarCampos(ArrayCtrlNaoAceitos)
        If EhCamposNaoPreenchidos.Length > 0 Then
            MsgBox(EhCamposNaoPreenchidos, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If

        SQL = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        If txtId.Text.Length > 0 Then
            SQL = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If
        SQL = SQL & "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
        SQL = SQL & "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
        SQL = SQL & "`pac_1`='" & Set_String_MySql(txtPac_1.Text, True) & "',"
        SQL = SQL & "`pac_2`='" & Set_String_MySql(txtPac_2.Text, True) & "',"
        SQL = SQL & "`id_tfascon`=" & Set_Double_MySql(txtIdTfascon.Text) & ","
        SQL = SQL & "`fas_con`='" & Set_String_MySql(txtCodIdTfascon.Text, True) & "',"
        SQL = SQL & "`quant_fios_tfascon`=" & Set_Double_MySql(txtQuantFiosTfascon.Text) & ","
        SQL = SQL & "`fases_tfascon`=" & Set_Double_MySql(txtFasesTfascon.Text) & ","
        SQL = SQL & "`id_tsitati`=" & Set_Double_MySql(txtIdTsitati.Text) & ","
        SQL = SQL & "`sit_ativ`='" & Set_String_MySql(txtCodIdTsitati.Text, True) & "',"
        SQL = SQL & "`ds_tsitati`='" & Set_String_MySql(txtDescrTsitati.Text, True) & "',"
        SQL = SQL & "`id_tuni`=" & Set_Double_MySql(txtIdTuni.Text) & ","
        SQL = SQL & "`tip_unid`='" & Set_String_MySql(txtCodIdTuni.Text, True) & "',"
        SQL = SQL & "`unidade_tuni`='" & Set_String_MySql(txtUnidadeTuni.Text, True) & "',"
        SQL = SQL & "`ds_tuni`='" & Set_String_MySql(txtDescrTuni.Text, True) & "',"
        SQL = SQL & "`id_tnorope`=" & Set_Double_MySql(txtIdTnorope.Text) & ","
        SQL = SQL & "`p_n_ope`='" & Set_String_MySql(txtCodIdTnorope.Text, True) & "',"
        SQL = SQL & "`ds_tnorope`='" & Set_String_MySql(txtDescrTnorope.Text, True) & "',"
        SQL = SQL & "`id_tcapelfu`=" & Set_Double_MySql(txtIdTcapelfu.Text) & ","
        SQL = SQL & "`cap_elo`='" & Set_String_MySql(txtCodIdTcapelfu.Text, True) & "',"
        SQL = SQL & "`ds_tcapelfu`='" & Set_String_MySql(txtDescrTcapelfu.Text, True) & "',"
        SQL = SQL & "`id_tcor`=" & Set_Double_MySql(txtIdTcor.Text) & ","
        SQL = SQL & "`cor_nom`='" & Set_String_MySql(txtCodIdTcor.Text, True) & "',"
        SQL = SQL & "`corr_tcor`='" & Set_String_MySql(txtCorrTcor.Text, True) & "',"
        SQL = SQL & "`ds_tcor`='" & Set_String_MySql(txtDescrTcor.Text, True) & "',"
        SQL = SQL & "`tlcd` = " & chkTlcd.Checked & ", "
        SQL = SQL & "`dat_con`='" & Format(dtpDat_con.Value, "yyyy-MM-dd") & "',"
        SQL = SQL & "`id_tpos`=" & Set_Double_MySql(txtIdTpos.Text) & ","
        SQL = SQL & "`pos`='" & Set_String_MySql(txtCodIdTpos.Text, True) & "',"
        SQL = SQL & "`ds_tpos`='" & Set_String_MySql(txtDescrTpos.Text, True) & "',"
        SQL = SQL & "`id_untrd`=" & Set_Double_MySql(txtIdUntrd.Text) & ","
        SQL = SQL & "`uni_tr_d`='" & Set_String_MySql(txtCodIdUntrd.Text, True) & "',"
        SQL = SQL & "`id_ctmt`=" & Set_Double_MySql(txtIdCtmt.Text) & ","
        SQL = SQL & "`ctmt`='" & Set_String_MySql(txtCodIdCtmt.Text, True) & "',"
        SQL = SQL & "`ds_ctmt`='" & Set_String_MySql(txtNomCtmt.Text, True) & "',"
        SQL = SQL & "`id_untrs`=" & Set_Double_MySql(txtIdUntrs.Text) & ","
        SQL = SQL & "`uni_tr_s`='" & Set_String_MySql(txtCodIdUntrs.Text, True) & "',"
        SQL = SQL & "`id_sub`=" & Set_Double_MySql(txtIdSub.Text) & ","
        SQL = SQL & "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
        SQL = SQL & "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"
        SQL = SQL & "`id_conj`=" & Set_Double_MySql(txtIdConj.Text) & ","
        SQL = SQL & "`conj`='" & Set_String_MySql(txtCodIdConj.Text, True) & "',"
        SQL = SQL & "`ds_conj`='" & Set_String_MySql(txtNomConj.Text, True) & "',"
        SQL = SQL & "`sist_inte_conj` = " & chkSistInteConj.Checked & ", "
        SQL = SQL & "`sist_subt_conj` = " & chkSistSsubtConj.Checked & ", "
        SQL = SQL & "`mun`=" & Set_Double_MySql(txtMun.Text) & ","
        SQL = SQL & "`id_tare`=" & Set_Double_MySql(txtIdTare.Text) & ","
        SQL = SQL & "`are_loc`='" & Set_String_MySql(txtCodIdTare.Text, True) & "',"
        SQL = SQL & "`ds_tare`='" & Set_String_MySql(txtDescrTare.Text, True) & "',"
        SQL = SQL & "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"
        If txtId.Text.Length > 0 Then
            SQL = SQL & " where `id` =" & txtId.Text
        End If

        If Execute(SQL, True, True, 0) Then
            If txtId.Text.Length = 0 Then
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If
    End Sub

    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMun.KeyPress
        SomenteInteger(e.KeyChar, CType(sender, TextBox), False)
    End Sub

    Private Sub txtCodIdTfascon_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon.Text <> "" Then LocalizarFasesConexao(txtCodIdTfascon.Text)
        End If
    End Sub

    Private Sub txtCodIdTsitati_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitati.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitati.Text <> "" Then LocalizarSituacaoAtivacao(txtCodIdTsitati.Text)
        End If
    End Sub

    Private Sub txtCodIdTuni_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTuni.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTuni.Text <> "" Then LocalizarTipoUnidade(txtCodIdTuni.Text)
        End If
    End Sub

    Private Sub txtCodIdTnorope_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTnorope.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPosicaoNormalOperacao(Me, "LocalizarPosicaoNormalOperacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTnorope.Text <> "" Then LocalizarPosicaoNormalOperacao(txtCodIdTnorope.Text)
        End If
    End Sub

    Private Sub txtCodIdTcapelfu_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcapelfu.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcapelfu.Text <> "" Then LocalizarEloFusivel(txtCodIdTcapelfu.Text)
        End If
    End Sub

    Private Sub txtCodIdTcor_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcor.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcor.Text <> "" Then LocalizarCorrenteNominal(txtCodIdTcor.Text)
        End If
    End Sub

    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpos.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPosse(Me, "LocalizarPosse", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTpos.Text <> "" Then LocalizarPosse(txtCodIdTpos.Text)
        End If
    End Sub

    Private Sub txtCodIdUntrd_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdUntrd.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTransformadoraDistribuicao(Me, "LocalizarTransformadoraDistribuicao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdUntrd.Text <> "" Then LocalizarTransformadoraDistribuicao(txtCodIdUntrd.Text)
        End If
    End Sub

    Private Sub txtCodIdUntrs_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdUntrs.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdUntrs.Text <> "" Then LocalizarTransformadoraSubestacao(txtCodIdUntrs.Text)
        End If
    End Sub

End Class
