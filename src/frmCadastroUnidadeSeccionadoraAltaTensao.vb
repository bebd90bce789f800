Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand


''' <summary>
''' Maintains rows of the `unseat` table in the BD_Bdgd schema. The user finds a row by its code,
''' edits it, and saves it as an insert or an update, or deletes it. The nine linked groups
''' (tfascon, tsitati, tuni, tnorope, tcapelfu, tcor, sub, conj, tpos) each work the same way: a
''' button or F3 opens a modPesquisa search, passing this form and the name of a public Localizar*
''' method as a string, and Enter in the group's code box calls that method directly to copy the id,
''' code and descriptive columns into the group's boxes. Salvar writes those copies into the
''' `unseat` row itself, and Localizar reads them back from that row rather than from the lookup
''' tables. The form's main state is txtId: empty means Salvar inserts, while filled means Salvar
''' updates and Excluir can delete. Ctrl+N/S/L/E and Escape are routed to the buttons.
''' </summary>
Public Class frmCadastroUnidadeSeccionadoraAltaTensao
    ''' <summary>
    ''' Target table for Localizar, Salvar, Excluir and Get_Last_Insert_ID, so changing this one
    ''' value points all four at another table in BD_Bdgd.
    ''' </summary>
    Dim tabela As String = "unseat"


    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Private Sub btLocalizaFasesConexao_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao.Click
        ' The second argument is the name of the public LocalizarFasesConexao method below, given
        ' as a string literal, so renaming that method means changing this literal too.
        modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub

    ''' <summary>
    ''' Fills the phase-connection group from the tfascon row whose cod_id equals idcodigo. If no
    ''' row matches, the id, wire-count and phase boxes are cleared but the typed code is kept so
    ''' the user can correct it. If Query_Consult returns False, no box is touched.
    ''' </summary>
    Public Sub LocalizarFasesConexao(idcodigo As String)
        Dim sql_string As String
        Dim RSet As New Recordset
        ' Backslashes are doubled first, then single quotes. For example, the input O'B\1 becomes
        ' O''B\\1 inside the quoted literal. Swapping the two Replace calls gives the same result
        ' here, because neither replacement produces the other's character.
        sql_string = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Query_Consult(sql_string, RSet, True, True) Then
            If RSet.RecordCount > 0 Then
                ' The id goes through Set_String_MySql with False, while the other columns go
                ' through ValidarCampo with an empty default; keep the same calls when adding
                ' columns so the group's boxes stay consistent.
                txtIdTfascon.Text = Set_String_MySql(RSet.Fields("id").Value, False)
                txtCodIdTfascon.Text = ValidarCampo(RSet.Fields("cod_id"), "")
                txtQuantFiosTfascon.Text = ValidarCampo(RSet.Fields("quant_fios"), "")
                txtFasesTfascon.Text = ValidarCampo(RSet.Fields("fases"), "")
            Else
                txtIdTfascon.Clear()
                txtQuantFiosTfascon.Clear()
                txtFasesTfascon.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoAtivacao.Click
        modPesquisa.PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
    End Sub

    ''' <summary>
    ''' Same lookup pattern as LocalizarFasesConexao, against tsitati; on no match only the id and
    ''' description boxes are cleared, leaving the typed code.
    ''' </summary>
    Public Sub LocalizarSituacaoAtivacao(idCodigo As String)
        Dim sql_string As String
        Dim RSet As New Recordset
        sql_string = "select * from " & Integracao.BD_Dda_Nss & ".`tsitati` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        If Query_Consult(sql_string, RSet, True, True) Then
            If RSet.RecordCount > 0 Then
                txtIdTsitati.Text = Set_String_MySql(RSet.Fields("id").Value, False)
                txtCodIdTsitati.Text = ValidarCampo(RSet.Fields("cod_id"), "")
                txtDescrTsitati.Text = ValidarCampo(RSet.Fields("descr"), "")
            Else
                txtIdTsitati.Clear()
                txtDescrTsitati.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLocalizaTipoUnidade.Click
        modPesquisa.PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
    End Sub

    ''' <summary>
    ''' Same lookup pattern against tuni; it also copies the `unidade` column, and on no match it
    ''' clears id, unit and description but keeps the code.
    ''' </summary>
    Public Sub LocalizarTipoUnidade(idcodigo As String)
        Dim sql_string As String
        Dim RSet As New Recordset
        sql_string = "select * from " & Integracao.BD_Dda_Nss & ".`tuni` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Query_Consult(sql_string, RSet, True, True) Then
            If RSet.RecordCount > 0 Then
                txtIdTuni.Text = Set_String_MySql(RSet.Fields("id").Value, False)
                txtCodIdTuni.Text = ValidarCampo(RSet.Fields("cod_id"), "")
                txtUnidadeTuni.Text = ValidarCampo(RSet.Fields("unidade"), "")
                txtDescrTuni.Text = ValidarCampo(RSet.Fields("descr"), "")
            Else
                txtIdTuni.Clear()
                txtUnidadeTuni.Clear()
                txtDescrTuni.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaPosicaoNormalOperacao_Click(sender As Object, e As EventArgs) Handles btLocalizaPosicaoNormalOperacao.Click
        modPesquisa.PesquisarPosicaoNormalOperacao(Me, "LocalizarPosicaoNormalOperacao", "")
    End Sub


    ''' <summary>
    ''' Same lookup pattern against tnorope; fills id, code and description, and on no match clears
    ''' id and description only.
    ''' </summary>
    Public Sub LocalizarPosicaoNormalOperacao(idcodigo As String)
        Dim sql_string As String
        Dim RSet As New Recordset
        sql_string = "select * from " & Integracao.BD_Dda_Nss & ".`tnorope` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Query_Consult(sql_string, RSet, True, True) Then
            If RSet.RecordCount > 0 Then
                txtIdTnorope.Text = Set_String_MySql(RSet.Fields("id").Value, False)
                txtCodIdTnorope.Text = ValidarCampo(RSet.Fields("cod_id"), "")
                txtDescrTnorope.Text = ValidarCampo(RSet.Fields("descr"), "")
            Else
                txtIdTnorope.Clear()
                txtDescrTnorope.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaEloFusivel_Click(sender As Object, e As EventArgs) Handles btLocalizaEloFusivel.Click
        modPesquisa.PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")
    End Sub

    ''' <summary>
    ''' Same lookup pattern against tcapelfu; fills id, code and description, and on no match clears
    ''' id and description only.
    ''' </summary>
    Public Sub LocalizarEloFusivel(idcodigo As String)
        Dim sql_string As String
        Dim RSet As New Recordset
        sql_string = "select * from " & Integracao.BD_Dda_Nss & ".`tcapelfu` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Query_Consult(sql_string, RSet, True, True) Then
            If RSet.RecordCount > 0 Then
                txtIdTcapelfu.Text = Set_String_MySql(RSet.Fields("id").Value, False)
                txtCodIdTcapelfu.Text = ValidarCampo(RSet.Fields("cod_id"), "")
                txtDescrTcapelfu.Text = ValidarCampo(RSet.Fields("descr"), "")
            Else
                txtIdTcapelfu.Clear()
                txtDescrTcapelfu.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaCorrenteNominal_Click(sender As Object, e As EventArgs) Handles btLocalizaCorrenteNominal.Click
        modPesquisa.PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
    End Sub

    ''' <summary>
    ''' Same lookup pattern against tcor; it also copies `corr` into txtCorrTcor, and on no match
    ''' clears id, corr and description.
    ''' </summary>
    Public Sub LocalizarCorrenteNominal(idcodigo As String)
        Dim sql_string As String
        Dim RSet As New Recordset
        sql_string = "select * from " & Integracao.BD_Dda_Nss & ".`tcor` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Query_Consult(sql_string, RSet, True, True) Then
            If RSet.RecordCount > 0 Then
                txtIdTcor.Text = Set_String_MySql(RSet.Fields("id").Value, False)
                txtCodIdTcor.Text = ValidarCampo(RSet.Fields("cod_id"), "")
                txtCorrTcor.Text = ValidarCampo(RSet.Fields("corr"), "")
                txtDescrTcor.Text = ValidarCampo(RSet.Fields("descr"), "")
            Else
                txtIdTcor.Clear()
                txtCorrTcor.Clear()
                txtDescrTcor.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        modPesquisa.PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub

    ''' <summary>
    ''' Unlike the code-table lookups above, which read from BD_Dda_Nss, this reads `sub` from the
    ''' BD_Bdgd schema, the same schema as `unseat` and `conj`.
    ''' </summary>
    Public Sub LocalizarSubestacao(idCodigo As String)
        Dim sql_string As String
        Dim RSet As New Recordset
        sql_string = "select * from " & Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        If Query_Consult(sql_string, RSet, True, True) Then
            If RSet.RecordCount > 0 Then
                txtIdSub.Text = Set_String_MySql(RSet.Fields("id").Value, False)
                txtCodIdSub.Text = ValidarCampo(RSet.Fields("cod_id"), "")
                txtNomSub.Text = ValidarCampo(RSet.Fields("nom"), "")
            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaConjunto_Click(sender As Object, e As EventArgs) Handles btLocalizaConjunto.Click
        ' This uses PesquisarConjunto1, not a PesquisarConjunto, as the search for this group; the
        ' F3 handler on txtCodIdConj uses the same one.
        modPesquisa.PesquisarConjunto1(Me, "LocalizarConjunto", "")
    End Sub

    ''' <summary>
    ''' Reads `conj` from BD_Bdgd. Unlike the other lookups, it takes cod_id through
    ''' Set_String_MySql, takes nom through Value.ToString, and sets the two check boxes straight
    ''' from the row.
    ''' </summary>
    Public Sub LocalizarConjunto(idcodigo As String)
        Dim SQL As String
        Dim rst As New Recordset
        SQL = "select * from " & Integracao.BD_Bdgd & ".`conj` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Query_Consult(SQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdConj.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdConj.Text = Set_String_MySql(rst.Fields("cod_id").Value, False)
                txtNomConj.Text = rst.Fields("nom").Value.ToString
                ' The column value is converted to Boolean implicitly, so sist_inte and sist_subt
                ' must hold values that convert to Boolean (such as 0 or 1).
                chkSistInteConj.Checked = rst.Fields("sist_inte").Value
                chkSistSsubtConj.Checked = rst.Fields("sist_subt").Value
            Else
                ' On no match both flags are reset to False as well, so a later Salvar writes
                ' False for them unless another conjunto is looked up.
                txtIdConj.Clear()
                txtNomConj.Clear()
                chkSistInteConj.Checked = False
                chkSistSsubtConj.Checked = False
            End If
        End If
    End Sub

    Private Sub btLocalizaPosse_Click(sender As Object, e As EventArgs) Handles btLocalizaPosse.Click
        modPesquisa.PesquisarPosse(Me, "LocalizarPosse", "")
    End Sub

    ''' <summary>
    ''' Same lookup pattern against tpos; fills id, code and description, and on no match clears id
    ''' and description only.
    ''' </summary>
    Public Sub LocalizarPosse(idCodigo As String)
        Dim sql_string As String
        Dim RSet As New Recordset
        sql_string = "select * from " & Integracao.BD_Dda_Nss & ".`tpos` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        If Query_Consult(sql_string, RSet, True, True) Then
            If RSet.RecordCount > 0 Then
                txtIdTpos.Text = Set_String_MySql(RSet.Fields("id").Value, False)
                txtCodIdTpos.Text = ValidarCampo(RSet.Fields("cod_id"), "")
                txtDescrTpos.Text = ValidarCampo(RSet.Fields("descr"), "")
            Else
                txtIdTpos.Clear()
                txtDescrTpos.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    ''' <summary>
    ''' Deletes the row whose id is in txtId, and only after the user answers Yes. Nothing happens
    ''' when txtId is empty, which is the state after Novo or after a lookup that found nothing.
    ''' </summary>
    Private Sub Excluir()
        Dim SQL As String
        Dim Obs As Boolean = True
        Dim Transc As Boolean = True
        Dim Afetados As Integer = 0
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", vbYesNo + vbQuestion, "Exclusão") = vbYes Then
                ' txtId is appended without quotes, so it must be numeric text. Localizar's padded
                ' form such as "00042" is read by MySQL as 42.
                SQL = ("DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text)
                ' Execute's return value is not checked, so the form is cleared and focus moves to
                ' the code box whether or not the delete succeeded.
                Call Execute(SQL, Obs, Transc, Afetados)
                Call Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' The search dialog is given the name "Localizar", the public method below that loads a
        ' full `unseat` row.
        modPesquisa.PesquisarSeccioAltaTensao(Me, "Localizar", "")
    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' SuppressKeyPress stops F3 from also reaching the text box as a keystroke.
            e.SuppressKeyPress = True
            modPesquisa.PesquisarSeccioAltaTensao(Me, "Localizar", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty code is ignored, so Enter on a blank box neither queries nor clears the
            ' form.
            If txtCod_id.Text <> "" Then
                Call Localizar(txtCod_id.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the `unseat` row whose cod_id equals idcodigo into every control on the form.
    ''' Form_Clear runs before the query, so whatever it resets stays reset when no row matches or
    ''' Query_Consult fails.
    ''' </summary>
    Public Sub Localizar(idcodigo As String)
        Dim SQL As String
        Dim rst As New Recordset
        SQL = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Call Form_Clear(Me)
        If Query_Consult(SQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                ' Pads the id to five digits, for example 42 becomes "00042". A non-empty txtId is
                ' what makes Salvar run an update and lets Excluir delete this row.
                txtId.Text = Format(rst.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtDist.Text = ValidarCampo(rst.Fields("dist"), "")
                txtPac_1.Text = ValidarCampo(rst.Fields("pac_1"), "")
                txtPac_2.Text = ValidarCampo(rst.Fields("pac_2"), "")
                ' The lookup groups are refilled from the copies stored in this row (for example
                ' fas_con and quant_fios_tfascon), not re-read from tfascon, so they show the
                ' values as they were when the row was saved.
                txtIdTfascon.Text = ValidarCampo(rst.Fields("id_tfascon"), "")
                txtCodIdTfascon.Text = ValidarCampo(rst.Fields("fas_con"), "")
                txtQuantFiosTfascon.Text = ValidarCampo(rst.Fields("quant_fios_tfascon"), "")
                txtFasesTfascon.Text = ValidarCampo(rst.Fields("fases_tfascon"), "")
                txtIdTsitati.Text = ValidarCampo(rst.Fields("id_tsitati"), "")
                txtCodIdTsitati.Text = ValidarCampo(rst.Fields("sit_ativ"), "")
                txtDescrTsitati.Text = ValidarCampo(rst.Fields("ds_tsitati"), "")
                txtIdTuni.Text = ValidarCampo(rst.Fields("id_tuni"), "")
                txtCodIdTuni.Text = ValidarCampo(rst.Fields("tip_unid"), "")
                txtUnidadeTuni.Text = ValidarCampo(rst.Fields("unidade_tuni"), "")
                txtDescrTuni.Text = ValidarCampo(rst.Fields("ds_tuni"), "")
                txtIdTnorope.Text = ValidarCampo(rst.Fields("id_tnorope"), "")
                txtCodIdTnorope.Text = ValidarCampo(rst.Fields("p_n_ope"), "")
                txtDescrTnorope.Text = ValidarCampo(rst.Fields("ds_tnorope"), "")
                txtIdTcapelfu.Text = ValidarCampo(rst.Fields("id_tcapelfu"), "")
                txtCodIdTcapelfu.Text = ValidarCampo(rst.Fields("cap_elo"), "")
                txtDescrTcapelfu.Text = ValidarCampo(rst.Fields("ds_tcapelfu"), "")
                txtIdTcor.Text = ValidarCampo(rst.Fields("id_tcor"), "")
                txtCodIdTcor.Text = ValidarCampo(rst.Fields("cor_nom"), "")
                txtCorrTcor.Text = ValidarCampo(rst.Fields("corr_tcor"), "")
                txtDescrTcor.Text = ValidarCampo(rst.Fields("ds_tcor"), "")
                ' tlcd, sist_inte_conj and sist_subt_conj are converted to Boolean implicitly.
                ' dat_con is assigned straight to the picker, so it must hold a date within the
                ' picker's allowed range.
                chkTlcd.Checked = rst.Fields("tlcd").Value
                dtpDat_con.Value = rst.Fields("dat_con").Value
                txtIdSub.Text = ValidarCampo(rst.Fields("id_sub"), "")
                txtCodIdSub.Text = ValidarCampo(rst.Fields("sub"), "")
                txtNomSub.Text = ValidarCampo(rst.Fields("ds_sub"), "")
                txtIdConj.Text = ValidarCampo(rst.Fields("id_conj"), "")
                txtCodIdConj.Text = ValidarCampo(rst.Fields("conj"), "")
                txtNomConj.Text = ValidarCampo(rst.Fields("ds_conj"), "")
                chkSistInteConj.Checked = rst.Fields("sist_inte_conj").Value
                chkSistSsubtConj.Checked = rst.Fields("sist_subt_conj").Value
                txtMun.Text = ValidarCampo(rst.Fields("mun"), "")
                txtIdTpos.Text = ValidarCampo(rst.Fields("id_tpos"), "")
                txtCodIdTpos.Text = ValidarCampo(rst.Fields("pos"), "")
                txtDescrTpos.Text = ValidarCampo(rst.Fields("ds_tpos"), "")
                txtDescr.Text = ValidarCampo(rst.Fields("descr"), "")
            End If
        End If
    End Sub

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' After the form is cleared, the next Salvar runs an insert, because Salvar chooses
        ' between insert and update by whether txtId has text.
        Call Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    ''' <summary>
    ''' Validates the required controls, then builds one MySQL statement with SET syntax that serves
    ''' as both insert and update, and executes it. After a successful insert, the new id is put
    ''' into txtId so that later saves update the same row.
    ''' </summary>
    Private Sub Salvar()
        Dim SQL As String
        Dim Obs As Boolean = True
        Dim Transc As Boolean = True
        Dim Afetados As Integer = 0
        ' The bound 13 gives 14 slots (0 to 13), one per required control; adding a required
        ' control means raising the bound and filling the new slot.
        Dim tst(13) As Control
        tst(0) = txtCod_id
        tst(1) = txtDist
        tst(2) = txtPac_1
        tst(3) = txtPac_2
        tst(4) = txtCodIdTfascon
        tst(5) = txtCodIdTsitati
        tst(6) = txtCodIdTuni
        tst(7) = txtCodIdTnorope
        tst(8) = txtCodIdTcapelfu
        tst(9) = txtCodIdTcor
        tst(10) = txtCodIdSub
        tst(11) = txtCodIdConj
        tst(12) = txtMun
        tst(13) = txtCodIdTpos
        ' TestarCampos returns message text; any non-empty text is shown and aborts the save
        ' before any SQL is built.
        Dim vResult As String = TestarCampos(tst)
        If vResult.Length > 0 Then
            MsgBox(vResult, vbExclamation, "Atenção")
            Exit Sub
        End If
        ' Starts as an insert and switches to an update when txtId has text. Because both forms
        ' use `SET col=value`, one column list below serves both.
        SQL = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        If txtId.Text.Length > 0 Then
            SQL = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If
        SQL &= "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
        SQL &= "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
        SQL &= "`pac_1`='" & Set_String_MySql(txtPac_1.Text, True) & "',"
        SQL &= "`pac_2`='" & Set_String_MySql(txtPac_2.Text, True) & "',"
        ' Numeric columns are written without quotes through Set_Double_MySql, while text columns
        ' are quoted through Set_String_MySql(…, True); keep this split when adding a column.
        SQL &= "`id_tfascon`=" & Set_Double_MySql(txtIdTfascon.Text) & ","
        SQL &= "`fas_con`='" & Set_String_MySql(txtCodIdTfascon.Text, True) & "',"
        SQL &= "`quant_fios_tfascon`=" & Set_Double_MySql(txtQuantFiosTfascon.Text) & ","
        SQL &= "`fases_tfascon`=" & Set_Double_MySql(txtFasesTfascon.Text) & ","
        SQL &= "`id_tsitati`=" & Set_Double_MySql(txtIdTsitati.Text) & ","
        SQL &= "`sit_ativ`='" & Set_String_MySql(txtCodIdTsitati.Text, True) & "',"
        SQL &= "`ds_tsitati`='" & Set_String_MySql(txtDescrTsitati.Text, True) & "',"
        SQL &= "`id_tuni`=" & Set_Double_MySql(txtIdTuni.Text) & ","
        SQL &= "`tip_unid`='" & Set_String_MySql(txtCodIdTuni.Text, True) & "',"
        SQL &= "`unidade_tuni`='" & Set_String_MySql(txtUnidadeTuni.Text, True) & "',"
        SQL &= "`ds_tuni`='" & Set_String_MySql(txtDescrTuni.Text, True) & "',"
        SQL &= "`id_tnorope`=" & Set_Double_MySql(txtIdTnorope.Text) & ","
        SQL &= "`p_n_ope`='" & Set_String_MySql(txtCodIdTnorope.Text, True) & "',"
        SQL &= "`ds_tnorope`='" & Set_String_MySql(txtDescrTnorope.Text, True) & "',"
        SQL &= "`id_tcapelfu`=" & Set_Double_MySql(txtIdTcapelfu.Text) & ","
        SQL &= "`cap_elo`='" & Set_String_MySql(txtCodIdTcapelfu.Text, True) & "',"
        SQL &= "`ds_tcapelfu`='" & Set_String_MySql(txtDescrTcapelfu.Text, True) & "',"
        SQL &= "`id_tcor`=" & Set_Double_MySql(txtIdTcor.Text) & ","
        SQL &= "`cor_nom`='" & Set_String_MySql(txtCodIdTcor.Text, True) & "',"
        SQL &= "`corr_tcor`='" & Set_String_MySql(txtCorrTcor.Text, True) & "',"
        SQL &= "`ds_tcor`='" & Set_String_MySql(txtDescrTcor.Text, True) & "',"
        ' Concatenating a Boolean in VB yields "True" or "False", which MySQL reads as its TRUE
        ' and FALSE literals. The same applies to the two conj flags below.
        SQL &= "`tlcd` = " & chkTlcd.Checked & ", "
        ' Only the date part of the picker is written, in yyyy-MM-dd form; any time of day on the
        ' picker value is dropped.
        SQL &= "`dat_con`='" & Format(dtpDat_con.Value, "yyyy-MM-dd") & "',"
        SQL &= "`id_sub`=" & Set_Double_MySql(txtIdSub.Text) & ","
        SQL &= "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
        SQL &= "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"
        SQL &= "`id_conj`=" & Set_Double_MySql(txtIdConj.Text) & ","
        SQL &= "`conj`='" & Set_String_MySql(txtCodIdConj.Text, True) & "',"
        SQL &= "`ds_conj`='" & Set_String_MySql(txtNomConj.Text, True) & "',"
        SQL &= "`sist_inte_conj` = " & chkSistInteConj.Checked & ", "
        SQL &= "`sist_subt_conj` = " & chkSistSsubtConj.Checked & ", "
        ' mun is written as a number; txtMun only accepts integer keystrokes through
        ' txtSomenteInteger_KeyPress.
        SQL &= "`mun`=" & Set_Double_MySql(txtMun.Text) & ","
        SQL &= "`id_tpos`=" & Set_Double_MySql(txtIdTpos.Text) & ","
        SQL &= "`pos`='" & Set_String_MySql(txtCodIdTpos.Text, True) & "',"
        SQL &= "`ds_tpos`='" & Set_String_MySql(txtDescrTpos.Text, True) & "',"
        ' The last column has no trailing comma, so a new column must go before this line or this
        ' line must gain a comma.
        SQL &= "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"
        If txtId.Text.Length > 0 Then
            ' In update mode the WHERE clause limits the change to the loaded row. In insert mode
            ' no WHERE is added.
            SQL &= " where `id` =" & txtId.Text
        End If
        ' The success message and the id fetch both depend on Execute returning True; when it
        ' returns False, nothing further happens here.
        If Execute(SQL, Obs, Transc, Afetados) Then
            If txtId.Text.Length = 0 Then
                ' Putting the new id into txtId makes the next Salvar an update of this row
                ' instead of a second insert, and lets Excluir delete it.
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If
            MsgBox("Registro salvo com sucesso.", vbInformation, "Salvo.")
        End If
    End Sub

    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMun.KeyPress
        ' Despite its general name, this handler is wired only to txtMun.KeyPress.
        SomenteInteger(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' Same key behaviour as the txtCod_id box: F3 opens the group's search and Enter looks up the
    ''' typed code directly. An empty code is skipped, and SuppressKeyPress keeps both keys from
    ''' reaching the box.
    ''' </summary>
    Private Sub txtCodIdTfascon_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon.Text <> "" Then
                Call LocalizarFasesConexao(txtCodIdTfascon.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter behaviour for the tsitati group.
    ''' </summary>
    Private Sub txtCodIdTsitati_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitati.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitati.Text <> "" Then
                Call LocalizarSituacaoAtivacao(txtCodIdTsitati.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter behaviour for the tuni group.
    ''' </summary>
    Private Sub txtCodIdTuni_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTuni.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTuni.Text <> "" Then
                Call LocalizarTipoUnidade(txtCodIdTuni.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter behaviour for the tnorope group.
    ''' </summary>
    Private Sub txtCodIdTnorope_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTnorope.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarPosicaoNormalOperacao(Me, "LocalizarPosicaoNormalOperacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTnorope.Text <> "" Then
                Call LocalizarPosicaoNormalOperacao(txtCodIdTnorope.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter behaviour for the tcapelfu group.
    ''' </summary>
    Private Sub txtCodIdTcapelfu_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcapelfu.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcapelfu.Text <> "" Then
                Call LocalizarEloFusivel(txtCodIdTcapelfu.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter behaviour for the tcor group.
    ''' </summary>
    Private Sub txtCodIdTcor_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcor.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcor.Text <> "" Then
                Call LocalizarCorrenteNominal(txtCodIdTcor.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter behaviour for the sub group.
    ''' </summary>
    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then
                Call LocalizarSubestacao(txtCodIdSub.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter behaviour for the conj group, using PesquisarConjunto1.
    ''' </summary>
    Private Sub txtCodIdConj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdConj.Text <> "" Then
                Call LocalizarConjunto(txtCodIdConj.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter behaviour for the tpos group.
    ''' </summary>
    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpos.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarPosse(Me, "LocalizarPosse", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTpos.Text <> "" Then
                Call LocalizarPosse(txtCodIdTpos.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the whole group, code box included. txtCodIdTfascon is one of Salvar's required
    ''' controls, so saving after this fails validation until a code is entered.
    ''' </summary>
    Private Sub btLimparFasesConexao_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao.Click
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
        txtQuantFiosTfascon.Clear()
        txtFasesTfascon.Clear()
        txtCodIdTfascon.Focus()
    End Sub

    ''' <summary>
    ''' Clears the tsitati group; its code box is also required by Salvar.
    ''' </summary>
    Private Sub btLimparSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoAtivacao.Click
        txtIdTsitati.Clear()
        txtCodIdTsitati.Clear()
        txtDescrTsitati.Clear()
        txtCodIdTsitati.Focus()
    End Sub

    ''' <summary>
    ''' Clears the tuni group, including the unit box that Salvar writes to unidade_tuni.
    ''' </summary>
    Private Sub btLimparTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLimparTipoUnidade.Click
        txtIdTuni.Clear()
        txtCodIdTuni.Clear()
        txtUnidadeTuni.Clear()
        txtDescrTuni.Clear()
        txtCodIdTuni.Focus()
    End Sub

    ''' <summary>
    ''' Clears the tnorope group; Salvar then writes empty values to its columns unless a code is
    ''' set again.
    ''' </summary>
    Private Sub btLimparPosicaoNormalOperacao_Click(sender As Object, e As EventArgs) Handles btLimparPosicaoNormalOperacao.Click
        txtIdTnorope.Clear()
        txtCodIdTnorope.Clear()
        txtDescrTnorope.Clear()
        txtCodIdTnorope.Focus()
    End Sub

    ''' <summary>
    ''' Clears the tcapelfu group; focus returns to its code box so a new code can be typed.
    ''' </summary>
    Private Sub btLimparEloFusivel_Click(sender As Object, e As EventArgs) Handles btLimparEloFusivel.Click
        txtIdTcapelfu.Clear()
        txtCodIdTcapelfu.Clear()
        txtDescrTcapelfu.Clear()
        txtCodIdTcapelfu.Focus()
    End Sub

    ''' <summary>
    ''' Clears the tcor group, including the corr box written to corr_tcor.
    ''' </summary>
    Private Sub btLimparCorrenteNominal_Click(sender As Object, e As EventArgs) Handles btLimparCorrenteNominal.Click
        txtIdTcor.Clear()
        txtCodIdTcor.Clear()
        txtCorrTcor.Clear()
        txtDescrTcor.Clear()
        txtCodIdTcor.Focus()
    End Sub

    ''' <summary>
    ''' Clears the sub group; txtCodIdSub is required by Salvar.
    ''' </summary>
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub

    ''' <summary>
    ''' Besides the text boxes, both conj flags are reset, so a save after this writes False for
    ''' sist_inte_conj and sist_subt_conj.
    ''' </summary>
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        txtIdConj.Clear()
        txtCodIdConj.Clear()
        txtNomConj.Clear()
        chkSistInteConj.Checked = False
        chkSistSsubtConj.Checked = False
        txtCodIdConj.Focus()
    End Sub

    ''' <summary>
    ''' Clears the tpos group; txtCodIdTpos is the last required control in Salvar's list.
    ''' </summary>
    Private Sub btLimparPosse_Click(sender As Object, e As EventArgs) Handles btLimparPosse.Click
        txtIdTpos.Clear()
        txtCodIdTpos.Clear()
        txtDescrTpos.Clear()
        txtCodIdTpos.Focus()
    End Sub

    ''' <summary>
    ''' Form-level shortcuts go through PerformClick, so Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E run
    ''' exactly the same handlers as the Novo, Salvar, Pesquisar and Excluir buttons.
    ''' </summary>
    Private Sub frmCadastroUnidadeSeccionadoraAltaTensao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    e.SuppressKeyPress = True
                    btNovo.PerformClick()

                Case Keys.S
                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()

                Case Keys.L
                    e.SuppressKeyPress = True
                    btPesquisar.PerformClick()

                Case Keys.E
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                ' Escape closes the form only when Ctrl is not held; other keys without Ctrl are
                ' left alone.
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub frmCadastroUnidadeSeccionadoraAltaTensao_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form must be shown with an owner. Otherwise Owner is Nothing and reading its Icon
        ' throws a NullReferenceException during Load.
        Me.Icon = Me.Owner.Icon
    End Sub
End Class
