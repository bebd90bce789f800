' Loads, edits and saves one row of the table held in tabela, in the database named by
' Integracao.BD_Bdgd, where each linked record appears as a numeric id box beside a code box and
' sometimes a description box. Localizar clears the form and then fills every control from the row
' whose cod_id matches. Salvar checks the required boxes and then builds a single statement that
' is an insert or an update depending on txtId. txtId is the state shared by loading and saving:
' once it is filled, every later save updates that row. The clear buttons empty one linked group,
' and each code box answers F3 with a search and Enter with a direct lookup.
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand


Partial Public Class frmCadastroRamalLigacao
    Inherits Form

    ''' <summary>
    ''' Fills the form from the row whose cod_id equals idcodigo. The form is cleared first, so a
    ''' failed query or a missing code leaves every box empty and txtId blank, and the next Salvar
    ''' then inserts instead of updating.
    ''' </summary>
    Public Sub Localizar(idcodigo As String)

        ' Backslashes are doubled so MySQL reads them as literal characters, and single quotes are
        ' doubled so the value cannot close the literal early. For example, AB'1 becomes AB''1
        ' inside the quotes.
        Dim sql As String = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New Recordset

        ' Clearing here keeps values from the previous record out of boxes the new row would not
        ' overwrite, and it leaves the form blank when nothing matches.
        Call Form_Clear(Me)


        ' The boxes are filled only when the query reports success and returns at least one row;
        ' otherwise the form stays in the cleared state set above.
        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then


                ' The id is zero-padded to five digits, so 42 shows as 00042. Salvar later reads
                ' it back with Val, which turns 00042 into 42 again, so the padding does not
                ' change which row gets updated.
                txtId.Text = Format(rs.Fields("id").Value, "00000")
                ' Each text box takes its column through ValidarCampo, with an empty string as the
                ' second argument. Every column here is written back by the matching line in
                ' Salvar.
                txtCod_id.Text = ValidarCampo(rs.Fields("cod_id"), "")

                txtIdPonnot_1.Text = ValidarCampo(rs.Fields("id_ponnot_1"), "")
                txtCodIdPonnot_1.Text = ValidarCampo(rs.Fields("pn_con_1"), "")
                txtIdPonnot_2.Text = ValidarCampo(rs.Fields("id_ponnot_2"), "")
                txtCodIdPonnot_2.Text = ValidarCampo(rs.Fields("pn_con_2"), "")
                txtDist.Text = ValidarCampo(rs.Fields("dist"), "")
                txtPac_1.Text = ValidarCampo(rs.Fields("pac_1"), "")
                txtPac_2.Text = ValidarCampo(rs.Fields("pac_2"), "")
                txtIdUntrd.Text = ValidarCampo(rs.Fields("id_untrd"), "")
                txtCodIdUntrd.Text = ValidarCampo(rs.Fields("uni_tr_d"), "")

                txtIdCtmt.Text = ValidarCampo(rs.Fields("id_ctmt"), "")
                txtCodIdCtmt.Text = ValidarCampo(rs.Fields("ctmt"), "")
                txtNomCtmt.Text = ValidarCampo(rs.Fields("ds_ctmt"), "")
                txtIdTfascon.Text = ValidarCampo(rs.Fields("id_tfascon"), "")
                txtCodIdTfascon.Text = ValidarCampo(rs.Fields("fas_con"), "")
                txtQuant_fiosTfascon.Text = ValidarCampo(rs.Fields("quant_fios_tfascon"), "")
                txtFasesTfascon.Text = ValidarCampo(rs.Fields("fases_tfascon"), "")
                txtIdUntrs.Text = ValidarCampo(rs.Fields("id_untrs"), "")
                txtCodIdUntrs.Text = ValidarCampo(rs.Fields("uni_tr_s"), "")

                txtIdSub.Text = ValidarCampo(rs.Fields("id_sub"), "")
                txtCodIdSub.Text = ValidarCampo(rs.Fields("sub"), "")
                txtNomSub.Text = ValidarCampo(rs.Fields("ds_sub"), "")
                txtIdConj.Text = ValidarCampo(rs.Fields("id_conj"), "")
                txtCodIdConj.Text = ValidarCampo(rs.Fields("conj"), "")
                txtNomConj.Text = ValidarCampo(rs.Fields("Ds_conj"), "")
                ' The two check boxes take the raw column value through CBool, so any nonzero
                ' number checks the box. They are written back as True or False in Salvar.
                chkSist_inteConj.Checked = CBool(rs.Fields("Sist_inte_conj").Value)
                chkSist_subtConj.Checked = CBool(rs.Fields("sist_subt_conj").Value)

                txtIdTare.Text = ValidarCampo(rs.Fields("id_tare"), "")
                txtCodIdTare.Text = ValidarCampo(rs.Fields("are_loc"), "")
                txtDescrTare.Text = ValidarCampo(rs.Fields("ds_tare"), "")
                txtIdSegcon.Text = ValidarCampo(rs.Fields("id_segcon"), "")
                txtCodIdSegcon.Text = ValidarCampo(rs.Fields("tip_cnd"), "")

                txtIdTpos.Text = ValidarCampo(rs.Fields("id_tpos"), "")
                txtCodIdTpos.Text = ValidarCampo(rs.Fields("pos"), "")
                txtDescrTpos.Text = ValidarCampo(rs.Fields("ds_tpos"), "")
                txtOdi_fas.Text = ValidarCampo(rs.Fields("odi_fas"), "")
                txtTi_fas.Text = ValidarCampo(rs.Fields("ti_fas"), "")
                txtIdTsitcont_fas.Text = ValidarCampo(rs.Fields("id_tsitcont_fas"), "")
                txtCodIdTsitcont_fas.Text = ValidarCampo(rs.Fields("sitcont_fas"), "")
                txtDescrTsitcont_fas.Text = ValidarCampo(rs.Fields("ds_tsitcont_fas"), "")
                txtOdi_neu.Text = ValidarCampo(rs.Fields("odi_neu"), "")
                txtTi_neu.Text = ValidarCampo(rs.Fields("ti_neu"), "")
                txtIdTsitcont_neu.Text = ValidarCampo(rs.Fields("id_tsitcont_neu"), "")
                txtCodIdTsitcont_neu.Text = ValidarCampo(rs.Fields("sitcont_neu"), "")
                txtDescrTsitcont_neu.Text = ValidarCampo(rs.Fields("ds_tsitcont_neu"), "")

                txtComp.Text = ValidarCampo(rs.Fields("comp"), "")
                txtDescr.Text = ValidarCampo(rs.Fields("descr"), "")

            End If
        End If
    End Sub
    ''' <summary>
    ''' Clearing the form also empties txtId, so the next save is built as an insert, not an update
    ''' of the record shown before.
    ''' </summary>
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click

        Call Form_Clear(Me)
        txtCod_id.Focus()
    End Sub
    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click

        Call Salvar()
    End Sub
    ''' <summary>
    ''' Runs in fixed order: check the required boxes, build one SET list shared by insert and
    ''' update, add a WHERE clause only for updates, run the statement, and after an insert store
    ''' the new id in txtId.
    ''' </summary>
    Private Sub Salvar()

        Dim msg_errada As String

        ' These are the required boxes: the record's own code, the text fields, and the code box
        ' of each linked group. The id and description boxes of the groups are left out, so a
        ' group can be saved with its code filled but no id.
        Dim controles() As Control = {txtCod_id, txtDist, txtPac_1, txtPac_2, txtCodIdPonnot_1, txtCodIdPonnot_2, txtCodIdUntrd,
                                      txtCodIdCtmt, txtCodIdTfascon, txtCodIdUntrs, txtCodIdSub, txtCodIdConj, txtCodIdTare,
                                      txtCodIdSegcon, txtCodIdTpos, txtTi_fas, txtCodIdTsitcont_fas, txtTi_neu, txtCodIdTsitcont_neu, txtComp}

        ' TestarCampos returns a message listing the problems. An empty string means every listed
        ' control passed.
        msg_errada = TestarCampos(controles)

        If msg_errada.Length > 0 Then
            ' 48 is the exclamation style. Nothing is written to the database when validation
            ' fails.
            MsgBox(msg_errada, 48, "Atenção")
            Exit Sub
        End If

        Dim sql As String

        ' MySQL accepts the INSERT ... SET form, so the same column list below serves both the
        ' insert and the update; only this prefix and the WHERE clause differ.
        sql = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

        ' A filled txtId means the form holds a loaded or already saved row, so that row is
        ' updated instead of a new one being added.
        If txtId.Text.Length > 0 Then
            sql = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If

        ' Text columns are wrapped in quotes after Set_String_MySql. Id and numeric columns go
        ' through Set_Double_MySql and are written without quotes, so a pattern copied from one
        ' kind onto the other would break the statement.
        sql = sql & "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"

        sql = sql & "`id_ponnot_1`=" & Set_Double_MySql(txtIdPonnot_1.Text) & ","
        sql = sql & "`pn_con_1`='" & Set_String_MySql(txtCodIdPonnot_1.Text, True) & "',"
        sql = sql & "`id_ponnot_2`=" & Set_Double_MySql(txtIdPonnot_2.Text) & ","
        sql = sql & "`pn_con_2`='" & Set_String_MySql(txtCodIdPonnot_2.Text, True) & "',"
        sql = sql & "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
        sql = sql & "`pac_1`='" & Set_String_MySql(txtPac_1.Text, True) & "',"
        sql = sql & "`pac_2`='" & Set_String_MySql(txtPac_2.Text, True) & "',"
        sql = sql & "`id_untrd`=" & Set_Double_MySql(txtIdUntrd.Text) & ","
        sql = sql & "`uni_tr_d`='" & Set_String_MySql(txtCodIdUntrd.Text, True) & "',"

        sql = sql & "`id_ctmt`=" & Set_Double_MySql(txtIdCtmt.Text) & ","
        sql = sql & "`ctmt`='" & Set_String_MySql(txtCodIdCtmt.Text, True) & "',"
        sql = sql & "`ds_ctmt`='" & Set_String_MySql(txtNomCtmt.Text, True) & "',"
        sql = sql & "`id_tfascon`=" & Set_Double_MySql(txtIdTfascon.Text) & ","
        sql = sql & "`fas_con`='" & Set_String_MySql(txtCodIdTfascon.Text, True) & "',"
        sql = sql & "`quant_fios_tfascon`=" & Set_Double_MySql(txtQuant_fiosTfascon.Text) & ","
        sql = sql & "`fases_tfascon`=" & Set_Double_MySql(txtFasesTfascon.Text) & ","
        sql = sql & "`id_untrs`=" & Set_Double_MySql(txtIdUntrs.Text) & ","
        sql = sql & "`uni_tr_s`='" & Set_String_MySql(txtCodIdUntrs.Text, True) & "',"

        sql = sql & "`id_sub`=" & Set_Double_MySql(txtIdSub.Text) & ","
        sql = sql & "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
        sql = sql & "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"
        sql = sql & "`id_conj`=" & Set_Double_MySql(txtIdConj.Text) & ","
        sql = sql & "`conj`='" & Set_String_MySql(txtCodIdConj.Text, True) & "',"
        sql = sql & "`ds_conj`='" & Set_String_MySql(txtNomConj.Text, True) & "',"

        ' Concatenating a Boolean gives True or False, which MySQL reads as the keywords TRUE and
        ' FALSE, stored as 1 and 0.
        sql = sql & "`sist_inte_conj` = " & chkSist_inteConj.Checked & ", "
        sql = sql & "`sist_subt_conj` = " & chkSist_subtConj.Checked & ", "

        sql = sql & "`id_tare`=" & Set_Double_MySql(txtIdTare.Text) & ","
        sql = sql & "`are_loc`='" & Set_String_MySql(txtCodIdTare.Text, True) & "',"
        sql = sql & "`ds_tare`='" & Set_String_MySql(txtDescrTare.Text, True) & "',"
        sql = sql & "`id_segcon`=" & Set_Double_MySql(txtIdSegcon.Text) & ","
        sql = sql & "`tip_cnd`='" & Set_String_MySql(txtCodIdSegcon.Text, True) & "',"
        sql = sql & "`id_tpos`=" & Set_Double_MySql(txtIdTpos.Text) & ","
        sql = sql & "`pos`='" & Set_String_MySql(txtCodIdTpos.Text, True) & "',"
        sql = sql & "`ds_tpos`='" & Set_String_MySql(txtDescrTpos.Text, True) & "',"
        sql = sql & "`odi_fas`='" & Set_String_MySql(txtOdi_fas.Text, True) & "',"
        sql = sql & "`ti_fas`='" & Set_String_MySql(txtTi_fas.Text, True) & "',"
        sql = sql & "`id_tsitcont_fas`=" & Set_Double_MySql(txtIdTsitcont_fas.Text) & ","
        sql = sql & "`sitcont_fas`='" & Set_String_MySql(txtCodIdTsitcont_fas.Text, True) & "',"
        sql = sql & "`ds_tsitcont_fas`='" & Set_String_MySql(txtDescrTsitcont_fas.Text, True) & "',"
        sql = sql & "`odi_neu`='" & Set_String_MySql(txtOdi_neu.Text, True) & "',"
        sql = sql & "`ti_neu`='" & Set_String_MySql(txtTi_neu.Text, True) & "',"
        sql = sql & "`id_tsitcont_neu`=" & Set_Double_MySql(txtIdTsitcont_neu.Text) & ","
        sql = sql & "`sitcont_neu`='" & Set_String_MySql(txtCodIdTsitcont_neu.Text, True) & "',"
        sql = sql & "`ds_tsitcont_neu`='" & Set_String_MySql(txtDescrTsitcont_neu.Text, True) & "',"
        ' comp is saved as a number, and its key filter on txtComp limits what can be typed into
        ' it.
        sql = sql & "`comp`=" & Set_Double_MySql(txtComp.Text) & ","
        ' The last assignment has no trailing comma, so the optional WHERE clause can be appended
        ' directly after it.
        sql = sql & "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"

        If txtId.Text.Length > 0 Then
            ' Val turns the padded text into a number, so 00042 becomes where `id`=42.
            sql = sql & " where `id`=" & Val(txtId.Text)
        End If


        ' The success message and the id write-back happen only when Execute reports success, so
        ' after a failed save txtId keeps its previous value.
        If Execute(sql, True, True, 0) Then

            ' Only after an insert is the new auto id fetched and shown. Without this step a
            ' second click on save would insert a duplicate row instead of updating this one.
            If txtId.Text.Length = 0 Then
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If

            MsgBox("Registro salvo com sucesso.", vbInformation, "Salvo.")
        End If

    End Sub
    ''' <summary>
    ''' Only txtComp is attached to this filter. The other numeric boxes, such as the quant_fios and
    ''' fases fields, take any key.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtComp.KeyPress

        Call SomenteDouble(e.KeyChar, sender, False)
    End Sub
    ''' <summary>
    ''' Each clear button empties both the id and the code of one group, so a later save writes an
    ''' empty code and whatever Set_Double_MySql makes of an empty id. Focus then returns to the
    ''' code box so a new value can be entered.
    ''' </summary>
    Private Sub btLimparPontoNotavel1_Click(sender As Object, e As EventArgs) Handles btLimparPontoNotavel1.Click

        Call txtIdPonnot_1.Clear()
        Call txtCodIdPonnot_1.Clear()
        Call txtCodIdPonnot_1.Focus()
    End Sub
    Private Sub btLimparPontoNotavel2_Click(sender As Object, e As EventArgs) Handles btLimparPontoNotavel2.Click

        Call txtIdPonnot_2.Clear()
        Call txtCodIdPonnot_2.Clear()
        Call txtCodIdPonnot_2.Focus()
    End Sub
    Private Sub btLimparTransformadoraDistribuicao_Click(sender As Object, e As EventArgs) Handles btLimparTransformadoraDistribuicao.Click

        Call txtIdUntrd.Clear()
        Call txtCodIdUntrd.Clear()
        Call txtCodIdUntrd.Focus()
    End Sub
    Private Sub btLimparTransformadoraSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparTransformadoraSubestacao.Click

        Call txtIdUntrs.Clear()
        Call txtCodIdUntrs.Clear()
        Call txtCodIdUntrs.Focus()
    End Sub
    Private Sub btLimparMediaTensao_Click(sender As Object, e As EventArgs) Handles btLimparMediaTensao.Click

        ' The circuit group also has a name box, which is cleared together with its id and code.
        Call txtIdCtmt.Clear()
        Call txtCodIdCtmt.Clear()
        Call txtNomCtmt.Clear()
        Call txtCodIdCtmt.Focus()
    End Sub
    Private Sub btLimparFasesConexao_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao.Click

        ' The quantity and phases boxes belong to this group, so they are cleared with it;
        ' otherwise stale numbers would be saved with a new or empty code.
        Call txtIdTfascon.Clear()
        Call txtCodIdTfascon.Clear()
        Call txtQuant_fiosTfascon.Clear()
        Call txtFasesTfascon.Clear()
        Call txtCodIdTfascon.Focus()
    End Sub
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click

        Call txtIdSub.Clear()
        Call txtCodIdSub.Clear()
        Call txtNomSub.Clear()
        Call txtCodIdSub.Focus()
    End Sub
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click

        Call txtIdConj.Clear()
        Call txtCodIdConj.Clear()
        Call txtNomConj.Clear()
        ' The two check boxes belong to the set group and are reset with it, so clearing the group
        ' saves both as FALSE.
        chkSist_inteConj.Checked = False
        chkSist_subtConj.Checked = False
        Call txtCodIdConj.Focus()
    End Sub
    Private Sub btLimparAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLimparAreaLocalizacao.Click

        Call txtIdTare.Clear()
        Call txtCodIdTare.Clear()
        Call txtDescrTare.Clear()
        Call txtCodIdTare.Focus()
    End Sub
    Private Sub btLimparSegmentoCondutor_Click(sender As Object, e As EventArgs) Handles btLimparSegmentoCondutor.Click

        ' The conductor segment group has only an id box and a code box, so there is no
        ' description to clear.
        Call txtIdSegcon.Clear()
        Call txtCodIdSegcon.Clear()
        Call txtCodIdSegcon.Focus()
    End Sub
    Private Sub btLimparPosse_Click(sender As Object, e As EventArgs) Handles btLimparPosse.Click

        Call txtIdTpos.Clear()
        Call txtCodIdTpos.Clear()
        Call txtDescrTpos.Clear()
        Call txtCodIdTpos.Focus()
    End Sub
    Private Sub btLimparSituacaoContabil_fas_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoContabil_fas.Click

        Call txtIdTsitcont_fas.Clear()
        Call txtCodIdTsitcont_fas.Clear()
        Call txtDescrTsitcont_fas.Clear()
        Call txtCodIdTsitcont_fas.Focus()
    End Sub
    Private Sub btLimparSituacaoContabil_neu_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoContabil_neu.Click

        Call txtIdTsitcont_neu.Clear()
        Call txtCodIdTsitcont_neu.Clear()
        Call txtDescrTsitcont_neu.Clear()
        Call txtCodIdTsitcont_neu.Focus()
    End Sub
    ''' <summary>
    ''' F3 opens a search and passes the name of the callback as a string, which tells the search
    ''' which lookup to call on this form. Enter runs that lookup directly with the typed code, and
    ''' skips it when the box is empty. SuppressKeyPress stops the key from also reaching the text
    ''' box.
    ''' </summary>
    Private Sub txtCodIdPonnot_1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdPonnot_1.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarPontoNotavel(Me, "LocalizarPontoNotavel1", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdPonnot_1.Text <> "" Then
                Call LocalizarPontoNotavel1(txtCodIdPonnot_1.Text)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Uses the same search as the first notable point, but a different callback name, so the
    ''' result lands in the second pair of boxes.
    ''' </summary>
    Private Sub txtCodIdPonnot_2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdPonnot_2.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarPontoNotavel(Me, "LocalizarPontoNotavel2", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdPonnot_2.Text <> "" Then
                Call LocalizarPontoNotavel2(txtCodIdPonnot_2.Text)
            End If

        End If
    End Sub
    ''' <summary>
    ''' The distribution transformer code is handled the same way, through its own search and
    ''' lookup.
    ''' </summary>
    Private Sub txtCodIdUntrd_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdUntrd.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarTransformadoraDistribuicao(Me, "LocalizarTransformadoraDistribuicao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdUntrd.Text <> "" Then
                Call LocalizarTransformadoraDistribuicao(txtCodIdUntrd.Text)
            End If

        End If
    End Sub
    ''' <summary>
    ''' The same F3 and Enter handling for the other code boxes, each routed to its own lookup.
    ''' </summary>
    Private Sub txtCodIdConj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The set group uses the search named PesquisarConjunto1; LocalizarConjunto is the
            ' callback for both F3 and Enter.
            Call PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdConj.Text <> "" Then
                Call LocalizarConjunto(txtCodIdConj.Text)
            End If

        End If
    End Sub
    Private Sub txtCodIdCtmt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdCtmt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdCtmt.Text <> "" Then
                Call LocalizarMediaTensao(txtCodIdCtmt.Text)
            End If

        End If
    End Sub
    Private Sub txtCodIdSegcon_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSegcon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarSegmentoCondutor(Me, "LocalizarSegmentoCondutor", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdSegcon.Text <> "" Then
                Call LocalizarSegmentoCondutor(txtCodIdSegcon.Text)
            End If

        End If
    End Sub
    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdSub.Text <> "" Then
                Call LocalizarSubestacao(txtCodIdSub.Text)
            End If

        End If
    End Sub
    Private Sub txtCodIdTare_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTare.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdTare.Text <> "" Then
                Call LocalizarAreaLocalizacao(txtCodIdTare.Text)
            End If

        End If
    End Sub
    Private Sub txtCodIdTfascon_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdTfascon.Text <> "" Then
                Call LocalizarFasesConexao(txtCodIdTfascon.Text)
            End If

        End If
    End Sub
    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpos.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarPosse(Me, "LocalizarPosse", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdTpos.Text <> "" Then
                Call LocalizarPosse(txtCodIdTpos.Text)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Both accounting-status boxes share PesquisarSituacaoContabil. Only the callback name, _fas
    ''' here and _neu below, decides which group of boxes is filled.
    ''' </summary>
    Private Sub txtCodIdTsitcont_fas_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitcont_fas.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil_fas", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdTsitcont_fas.Text <> "" Then
                Call LocalizarSituacaoContabil_fas(txtCodIdTsitcont_fas.Text)
            End If

        End If
    End Sub
    Private Sub txtCodIdTsitcont_neu_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitcont_neu.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil_neu", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdTsitcont_neu.Text <> "" Then
                Call LocalizarSituacaoContabil_neu(txtCodIdTsitcont_neu.Text)
            End If

        End If
    End Sub
    ''' <summary>
    ''' The substation transformer code box is the last group, with the same F3 and Enter pattern.
    ''' </summary>
    Private Sub txtCodIdUntrs_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdUntrs.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True

            If txtCodIdUntrs.Text <> "" Then
                Call LocalizarTransformadoraSubestacao(txtCodIdUntrs.Text)
            End If

        End If
    End Sub
End Class
