' Carga, gravação e teclas F3/Enter dos campos de código.
Partial Public Class frmCadastroUnidadeSeccionadoraBaixaTensao

    ''' <summary>
    ''' Loads one record by cod_id from the table named in tabela and spreads its columns over the
    ''' form. Each related group has its own id, code and description columns in this row, so no
    ''' related table is queried here.
    ''' </summary>
    Public Sub Localizar(ByVal idcodigo As String)
        Dim RSQuery As New ADODB.Recordset
        Dim SQL As String = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= @cod_id"
        ' The form is cleared before querying, so whatever Form_Clear resets stays reset when no
        ' row matches or the query fails.
        Form_Clear(Me)
        If Query_Consult(SQL, RSQuery, True, True, New Dictionary(Of String, Object) From {{"cod_id", idcodigo}}) Then
            With RSQuery
                If .RecordCount > 0 Then
                    ' The id is shown zero-padded to five digits, so 42 becomes 00042. Salvar
                    ' reads it back with Val, which turns 00042 into 42 for the where clause.
                    txtId.Text = Format(.Fields.Item("id").Value, "00000")
                    ' Text columns go through ValidarCampo with an empty default. The check boxes
                    ' and the date are assigned straight from the field values.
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
                    ' Assigning an Object field value to a Boolean property converts at run time;
                    ' this form of assignment compiles only with Option Strict Off.
                    chkTlcd.Checked = .Fields.Item("tlcd").Value
                    ' The stored date goes into the picker directly. Salvar writes it back as
                    ' yyyy-MM-dd text.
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

    ''' <summary>
    ''' Starts a new record by clearing the form. Salvar treats the record as new whenever txtId is
    ''' empty.
    ''' </summary>
    Private Sub btNovo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    ''' <summary>
    ''' Validates the required boxes, then builds one parameterized statement. If txtId is empty it
    ''' inserts a row; otherwise it updates the row with that id.
    ''' </summary>
    Private Sub Salvar()
        Dim SQL As String
        ' Each code box listed here is required, but the id and description boxes are not checked.
        ' A code typed without a successful lookup therefore passes validation with its id box
        ' empty.
        Dim ArrayCtrlNaoAceitos() As Control = {txtCod_id, txtDist, txtPac_1, txtPac_2,
                                                txtCodIdTfascon, txtCodIdTsitati, txtCodIdTuni,
                                                txtCodIdTnorope, txtCodIdTcapelfu, txtCodIdTcor,
                                                txtCodIdTpos, txtCodIdUntrd, txtCodIdCtmt, txtCodIdUntrs,
                                                txtCodIdSub, txtCodIdConj, txtMun, txtCodIdTare}
        ' TestarCampos returns a message that is empty when all the listed boxes pass. Any
        ' non-empty text is shown, and the save stops before any SQL is built.
        Dim EhCamposNaoPreenchidos As String = TestarCampos(ArrayCtrlNaoAceitos)
        If EhCamposNaoPreenchidos.Length > 0 Then
            MsgBox(EhCamposNaoPreenchidos, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If

        ' Both statements use MySQL's set form, so one assignment list serves insert and update
        ' alike.
        SQL = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        If txtId.Text.Length > 0 Then
            SQL = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If
        ' Keys are column names and also serve as parameter names. Ids and mun go through Numero,
        ' codes and descriptions stay text, flags are Booleans, and the date is formatted as
        ' yyyy-MM-dd.
        Dim valores As New Dictionary(Of String, Object) From {
            {"cod_id", txtCod_id.Text},
            {"dist", txtDist.Text},
            {"pac_1", txtPac_1.Text},
            {"pac_2", txtPac_2.Text},
            {"id_tfascon", Numero(txtIdTfascon.Text)},
            {"fas_con", txtCodIdTfascon.Text},
            {"quant_fios_tfascon", Numero(txtQuantFiosTfascon.Text)},
            {"fases_tfascon", Numero(txtFasesTfascon.Text)},
            {"id_tsitati", Numero(txtIdTsitati.Text)},
            {"sit_ativ", txtCodIdTsitati.Text},
            {"ds_tsitati", txtDescrTsitati.Text},
            {"id_tuni", Numero(txtIdTuni.Text)},
            {"tip_unid", txtCodIdTuni.Text},
            {"unidade_tuni", txtUnidadeTuni.Text},
            {"ds_tuni", txtDescrTuni.Text},
            {"id_tnorope", Numero(txtIdTnorope.Text)},
            {"p_n_ope", txtCodIdTnorope.Text},
            {"ds_tnorope", txtDescrTnorope.Text},
            {"id_tcapelfu", Numero(txtIdTcapelfu.Text)},
            {"cap_elo", txtCodIdTcapelfu.Text},
            {"ds_tcapelfu", txtDescrTcapelfu.Text},
            {"id_tcor", Numero(txtIdTcor.Text)},
            {"cor_nom", txtCodIdTcor.Text},
            {"corr_tcor", txtCorrTcor.Text},
            {"ds_tcor", txtDescrTcor.Text},
            {"tlcd", chkTlcd.Checked},
            {"dat_con", Format(dtpDat_con.Value, "yyyy-MM-dd")},
            {"id_tpos", Numero(txtIdTpos.Text)},
            {"pos", txtCodIdTpos.Text},
            {"ds_tpos", txtDescrTpos.Text},
            {"id_untrd", Numero(txtIdUntrd.Text)},
            {"uni_tr_d", txtCodIdUntrd.Text},
            {"id_ctmt", Numero(txtIdCtmt.Text)},
            {"ctmt", txtCodIdCtmt.Text},
            {"ds_ctmt", txtNomCtmt.Text},
            {"id_untrs", Numero(txtIdUntrs.Text)},
            {"uni_tr_s", txtCodIdUntrs.Text},
            {"id_sub", Numero(txtIdSub.Text)},
            {"sub", txtCodIdSub.Text},
            {"ds_sub", txtNomSub.Text},
            {"id_conj", Numero(txtIdConj.Text)},
            {"conj", txtCodIdConj.Text},
            {"ds_conj", txtNomConj.Text},
            {"sist_inte_conj", chkSistInteConj.Checked},
            {"sist_subt_conj", chkSistSsubtConj.Checked},
            {"mun", Numero(txtMun.Text)},
            {"id_tare", Numero(txtIdTare.Text)},
            {"are_loc", txtCodIdTare.Text},
            {"ds_tare", txtDescrTare.Text},
            {"descr", txtDescr.Text}}
        ' Whatever ListaSet produces from the dictionary is appended after set. The id has not
        ' been added to the dictionary yet, so it is not among the assignments.
        SQL = SQL & ListaSet(valores)
        If txtId.Text.Length > 0 Then
            SQL = SQL & " where `id` = @id"
            ' Val parses the padded text numerically, so 00042 binds as 42 and is used only in the
            ' where clause.
            valores.Add("id", Val(txtId.Text))
        End If

        ' Success is decided by Execute's result. On failure, this method shows no message and
        ' leaves txtId as it was.
        If Execute(SQL, True, True, 0, valores) Then
            If txtId.Text.Length = 0 Then
                ' After an insert, the new id is read back into txtId, so pressing Save again
                ' updates this row instead of inserting another one.
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If
    End Sub

    ''' <summary>
    ''' Only txtMun is handled here, and it is also the one non-id box that Salvar passes through
    ''' Numero.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMun.KeyPress
        SomenteInteger(e.KeyChar, CType(sender, TextBox), False)
    End Sub

    ''' <summary>
    ''' Follows the same F3/Enter pattern as txtCod_id. F3 opens the phase-connection search, and
    ''' Enter passes a non-empty code to LocalizarFasesConexao.
    ''' </summary>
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

    ''' <summary>
    ''' F3 here and the activation-situation lookup both end in LocalizarSituacaoAtivacao; Enter
    ''' calls it directly with the typed code.
    ''' </summary>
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

    ''' <summary>
    ''' F3 opens the same search as btLocalizaTipoUnidade.
    ''' </summary>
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

    ''' <summary>
    ''' F3 opens the same search as btLocalizaPosicaoNormalOperacao, and Enter reads `tnorope`
    ''' directly.
    ''' </summary>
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

    ''' <summary>
    ''' F3 opens the same search as btLocalizaCorrenteNominal, and Enter fills all four `tcor`
    ''' boxes.
    ''' </summary>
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

    ''' <summary>
    ''' Enter looks up the typed code in the `untrd` table of the BD_Bdgd schema, not in BD_Dda_Nss.
    ''' </summary>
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

    ''' <summary>
    ''' Enter looks up the typed code in the `untrs` table of the BD_Bdgd schema.
    ''' </summary>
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
