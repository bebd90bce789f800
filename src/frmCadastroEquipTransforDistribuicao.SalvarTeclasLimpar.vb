' Saves the record edited in this form into a database table and handles the form's keyboard
' shortcuts and clear buttons. Salvar checks a fixed set of controls and builds one insert or
' update statement, depending on whether txtId holds a value. It runs the statement and, after an
' insert, writes the new id back into txtId so the next save updates that row. Each lookup group
' pairs a code box with an id box and detail boxes: F3 opens a search, Enter runs the matching
' Localizar routine, and the Limpar buttons empty the whole group. Form-level shortcuts forward to
' the main buttons through PerformClick.
Imports Falcon_Sup

Partial Public Class frmCadastroEquipTransforDistribuicao
    Inherits System.Windows.Forms.Form

    'Métodos Privados
    Private Sub Salvar()
        ' These controls are passed to Clas_Main.TestarCampos, and only these are checked. Boxes
        ' such as txtPac_3, txtOdi, txtA2 to txtA6, txtXht, txtXlt and txtDescr reach the SQL
        ' without this check. A new field that must be checked has to be added here as well as to
        ' the statement below.
        Dim c() As Control = {txtCod_id, txtDist, txtPac_1, txtPac_2, txtCodIdTclaten, txtCodIdTpotaprt, txtCodIdTlig, txtCodIdTfascon, txtCodIdTten_pri, _
                              txtCodIdTten_sec, txtCodIdTten_ter, txtCodIdTfascon_p, txtCodIdTfascon_s, txtCodIdTfascon_t, txtTi, txtCm, txtTuc, txtA1, _
                              txtIduc, txtCodIdTsitcont, txtPer_fer, txtPer_tot, txtR, txtXhl}

        Dim r As String = Clas_Main.TestarCampos(c)
        ' A non-empty result from TestarCampos is used as the message text. The save stops before
        ' any SQL is built, so nothing reaches the database.
        If r.Length > 0 Then
            MsgBox(r, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If

        'Compor texto sql
        Dim sql As String = "insert into " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
        ' A filled txtId means the row already exists, so the statement becomes an update and gets
        ' a where clause at the end; an empty txtId gives an insert. Both forms use the same
        ' set-list, so the column assignments below are written only once.
        If txtId.Text.Length > 0 Then
            sql = "update " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If
        ' Text columns put single quotes around the Set_String_MySql result, while numeric columns
        ' take the Set_Double_MySql result without quotes. Every assignment ends with a comma
        ' except descr, the last one. A new column must go before descr, or the comma must be
        ' moved.
        sql = sql & "`cod_id`='" & Clas_Main.Set_String_MySql(txtCod_id.Text, True) & "',"
        sql = sql & "`dist`='" & Clas_Main.Set_String_MySql(txtDist.Text, True) & "',"
        sql = sql & "`pac_1`='" & Clas_Main.Set_String_MySql(txtPac_1.Text, True) & "',"
        sql = sql & "`pac_2`='" & Clas_Main.Set_String_MySql(txtPac_2.Text, True) & "',"
        sql = sql & "`pac_3`='" & Clas_Main.Set_String_MySql(txtPac_3.Text, True) & "',"
        ' Each lookup group writes several columns: its id box, the code typed in its CodId box
        ' (here clas_ten) and its detail boxes. Clearing a group therefore changes all of these
        ' columns on the next save.
        sql = sql & "`id_tclaten`=" & Clas_Main.Set_Double_MySql(txtIdTclaten.Text) & ","
        sql = sql & "`clas_ten`='" & Clas_Main.Set_String_MySql(txtCodIdTclaten.Text, True) & "',"
        sql = sql & "`ten_tclaten`=" & Clas_Main.Set_Double_MySql(txtTenTclaten.Text) & ","
        sql = sql & "`ds_tclaten`='" & Clas_Main.Set_String_MySql(txtDescrTclaten.Text, True) & "',"
        sql = sql & "`id_tpotaprt`=" & Clas_Main.Set_Double_MySql(txtIdTpotaprt.Text) & ","
        sql = sql & "`pot_nom`='" & Clas_Main.Set_String_MySql(txtCodIdTpotaprt.Text, True) & "',"
        sql = sql & "`pot_tpotaprt`=" & Clas_Main.Set_Double_MySql(txtPotTpotaprt.Text) & ","
        sql = sql & "`ds_tpotaprt`='" & Clas_Main.Set_String_MySql(txtDescrTpotaprt.Text, True) & "',"
        sql = sql & "`id_tlig`=" & Clas_Main.Set_Double_MySql(txtIdTlig.Text) & ","
        sql = sql & "`lig`='" & Clas_Main.Set_String_MySql(txtCodIdTlig.Text, True) & "',"
        sql = sql & "`ds_tlig`='" & Clas_Main.Set_String_MySql(txtDescrTlig.Text, True) & "',"
        sql = sql & "`id_tfascon`=" & Clas_Main.Set_Double_MySql(txtIdTfascon.Text) & ","
        sql = sql & "`fas_con`='" & Clas_Main.Set_String_MySql(txtCodIdTfascon.Text, True) & "',"
        ' The fases group stores two numeric details, wire count and phases, where the tensão
        ' groups store a voltage value and a description.
        sql = sql & "`quant_fios_tfascon`=" & Clas_Main.Set_Double_MySql(txtQuant_fiosTfascon.Text) & ","
        sql = sql & "`fases_tfascon`=" & Clas_Main.Set_Double_MySql(txtFasesTfascon.Text) & ","
        sql = sql & "`id_tten_pri`=" & Clas_Main.Set_Double_MySql(txtIdTten_pri.Text) & ","
        sql = sql & "`ten_pri`='" & Clas_Main.Set_String_MySql(txtCodIdTten_pri.Text, True) & "',"
        sql = sql & "`ten_tten_pri`=" & Clas_Main.Set_Double_MySql(txtTenTten_pri.Text) & ","
        sql = sql & "`ds_tten_pri`='" & Clas_Main.Set_String_MySql(txtDescrTten_pri.Text, True) & "',"
        sql = sql & "`id_tten_sec`=" & Clas_Main.Set_Double_MySql(txtIdTten_sec.Text) & ","
        sql = sql & "`ten_sec`='" & Clas_Main.Set_String_MySql(txtCodIdTten_sec.Text, True) & "',"
        sql = sql & "`ten_tten_sec`=" & Clas_Main.Set_Double_MySql(txtTenTten_sec.Text) & ","
        sql = sql & "`ds_tten_sec`='" & Clas_Main.Set_String_MySql(txtDescrTten_sec.Text, True) & "',"
        sql = sql & "`id_tten_ter`=" & Clas_Main.Set_Double_MySql(txtIdTten_ter.Text) & ","
        sql = sql & "`ten_ter`='" & Clas_Main.Set_String_MySql(txtCodIdTten_ter.Text, True) & "',"
        sql = sql & "`ten_tten_ter`=" & Clas_Main.Set_Double_MySql(txtTenTten_ter.Text) & ","
        sql = sql & "`ds_tten_ter`='" & Clas_Main.Set_String_MySql(txtDescrTten_ter.Text, True) & "',"
        ' The _p, _s and _t groups repeat the fas_con columns under suffixed names, using
        ' lig_fas_* for the code column.
        sql = sql & "`id_tfascon_p`=" & Clas_Main.Set_Double_MySql(txtIdTfascon_p.Text) & ","
        sql = sql & "`lig_fas_p`='" & Clas_Main.Set_String_MySql(txtCodIdTfascon_p.Text, True) & "',"
        sql = sql & "`quant_fios_tfascon_p`=" & Clas_Main.Set_Double_MySql(txtQuant_fiosTfascon_p.Text) & ","
        sql = sql & "`fases_tfascon_p`=" & Clas_Main.Set_Double_MySql(txtFasesTfascon_p.Text) & ","
        sql = sql & "`id_tfascon_s`=" & Clas_Main.Set_Double_MySql(txtIdTfascon_s.Text) & ","
        sql = sql & "`lig_fas_s`='" & Clas_Main.Set_String_MySql(txtCodIdTfascon_s.Text, True) & "',"
        sql = sql & "`quant_fios_tfascon_s`=" & Clas_Main.Set_Double_MySql(txtQuant_fiosTfascon_s.Text) & ","
        sql = sql & "`fases_tfascon_s`=" & Clas_Main.Set_Double_MySql(txtFasesTfascon_s.Text) & ","
        sql = sql & "`id_tfascon_t`=" & Clas_Main.Set_Double_MySql(txtIdTfascon_t.Text) & ","
        sql = sql & "`lig_fas_t`='" & Clas_Main.Set_String_MySql(txtCodIdTfascon_t.Text, True) & "',"
        sql = sql & "`quant_fios_tfascon_t`=" & Clas_Main.Set_Double_MySql(txtQuant_fiosTfascon_t.Text) & ","
        sql = sql & "`fases_tfascon_t`=" & Clas_Main.Set_Double_MySql(txtFasesTfascon_t.Text) & ","
        ' The columns from odi through iduc are written as quoted text with no lookup id beside
        ' them.
        sql = sql & "`odi`='" & Clas_Main.Set_String_MySql(txtOdi.Text, True) & "',"
        sql = sql & "`ti`='" & Clas_Main.Set_String_MySql(txtTi.Text, True) & "',"
        sql = sql & "`cm`='" & Clas_Main.Set_String_MySql(txtCm.Text, True) & "',"
        sql = sql & "`tuc`='" & Clas_Main.Set_String_MySql(txtTuc.Text, True) & "',"
        sql = sql & "`a1`='" & Clas_Main.Set_String_MySql(txtA1.Text, True) & "',"
        sql = sql & "`a2`='" & Clas_Main.Set_String_MySql(txtA2.Text, True) & "',"
        sql = sql & "`a3`='" & Clas_Main.Set_String_MySql(txtA3.Text, True) & "',"
        sql = sql & "`a4`='" & Clas_Main.Set_String_MySql(txtA4.Text, True) & "',"
        sql = sql & "`a5`='" & Clas_Main.Set_String_MySql(txtA5.Text, True) & "',"
        sql = sql & "`a6`='" & Clas_Main.Set_String_MySql(txtA6.Text, True) & "',"
        sql = sql & "`iduc`='" & Clas_Main.Set_String_MySql(txtIduc.Text, True) & "',"
        sql = sql & "`id_tsitcont`=" & Clas_Main.Set_Double_MySql(txtIdTsitcont.Text) & ","
        sql = sql & "`sitcont`='" & Clas_Main.Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
        sql = sql & "`ds_tsitcont`='" & Clas_Main.Set_String_MySql(txtDescrTsitcont.Text, True) & "',"
        ' Uses the custom pattern yyyy-MM-dd, so the date literal always has a four-digit year and
        ' two-digit month and day, whatever the machine's regional date format.
        sql = sql & "`dat_imo`='" & Format(dtpDat_imo.Value, "yyyy-MM-dd") & "',"
        sql = sql & "`per_fer`=" & Clas_Main.Set_Double_MySql(txtPer_fer.Text) & ","
        sql = sql & "`per_tot`=" & Clas_Main.Set_Double_MySql(txtPer_tot.Text) & ","
        sql = sql & "`r`=" & Clas_Main.Set_Double_MySql(txtR.Text) & ","
        sql = sql & "`xhl`=" & Clas_Main.Set_Double_MySql(txtXhl.Text) & ","
        sql = sql & "`xht`=" & Clas_Main.Set_Double_MySql(txtXht.Text) & ","
        sql = sql & "`xlt`=" & Clas_Main.Set_Double_MySql(txtXlt.Text) & ","
        ' This is the last assignment and has no trailing comma, so either the where clause or the
        ' end of the statement follows directly.
        sql = sql & "`descr`='" & Clas_Main.Set_String_MySql(txtDescr.Text, True) & "'"
        If txtId.Text.Length > 0 Then
            ' Worked case: with txtId holding 42 the statement ends "...,`descr`='...' where
            ' `id`=42". The id text is appended unquoted, as a number.
            sql = sql & " where `id`=" & txtId.Text
        End If

        'Executar o comando
        If Clas_MySQL.Execute(sql, True, True, 0) Then
            ' When Execute returns False, no message is shown here and txtId stays unchanged.
            ' After a successful insert, the value from Get_Last_Insert_ID is stored in txtId.
            ' That turns the next Salvar call into an update of the same row instead of a second
            ' insert.
            If txtId.Text.Length = 0 Then
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If
    End Sub

    'Métodos de Componentes
    Private Sub txtSomenteDouble_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtPer_fer.KeyPress, _
        txtPer_tot.KeyPress, txtR.KeyPress, txtXhl.KeyPress, txtXht.KeyPress, txtXlt.KeyPress
        ' Key filtering for the six boxes whose values go unquoted into the numeric columns is
        ' handed to Clas_Main.SomenteDouble, with the typed character and the source box.
        Clas_Main.SomenteDouble(e.KeyChar, sender, False)
    End Sub
    ''' <summary>
    ''' Each Limpar handler empties every box of one lookup group, including the id box that Salvar
    ''' writes as the group's id column. It then puts focus back on the code box so the user can
    ''' type a code or press F3 again.
    ''' </summary>
    Private Sub btLimparClasseTensao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparClasseTensao.Click
        txtIdTclaten.Clear()
        txtCodIdTclaten.Clear()
        txtTenTclaten.Clear()
        txtDescrTclaten.Clear()
        txtCodIdTclaten.Focus()
    End Sub
    ''' <summary>
    ''' Same four-box pattern as the previous group: the id box, the code box, the numeric detail
    ''' and the description.
    ''' </summary>
    Private Sub btLimparPotenciaNominal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparPotenciaNominal.Click
        txtIdTpotaprt.Clear()
        txtCodIdTpotaprt.Clear()
        txtPotTpotaprt.Clear()
        txtDescrTpotaprt.Clear()
        txtCodIdTpotaprt.Focus()
    End Sub
    ''' <summary>
    ''' This group has no numeric detail box, so only the id, code and description boxes are
    ''' cleared.
    ''' </summary>
    Private Sub btLimparEsquemaLigacao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparEsquemaLigacao.Click
        txtIdTlig.Clear()
        txtCodIdTlig.Clear()
        txtDescrTlig.Clear()
        txtCodIdTlig.Focus()
    End Sub
    ''' <summary>
    ''' Fases groups clear the wire count and phases boxes in place of a description.
    ''' </summary>
    Private Sub btLimparFasesConexao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparFasesConexao.Click
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
        txtQuant_fiosTfascon.Clear()
        txtFasesTfascon.Clear()
        txtCodIdTfascon.Focus()
    End Sub
    ''' <summary>
    ''' The three tensão handlers below are identical apart from the _pri, _sec and _ter suffix of
    ''' the boxes they clear.
    ''' </summary>
    Private Sub btLimparTensaoPrim_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTensaoPrim.Click
        txtIdTten_pri.Clear()
        txtCodIdTten_pri.Clear()
        txtTenTten_pri.Clear()
        txtDescrTten_pri.Clear()
        txtCodIdTten_pri.Focus()
    End Sub
    Private Sub btLimparTensaoSec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTensaoSec.Click
        txtIdTten_sec.Clear()
        txtCodIdTten_sec.Clear()
        txtTenTten_sec.Clear()
        txtDescrTten_sec.Clear()
        txtCodIdTten_sec.Focus()
    End Sub
    Private Sub btLimparTensaoTerc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTensaoTerc.Click
        txtIdTten_ter.Clear()
        txtCodIdTten_ter.Clear()
        txtTenTten_ter.Clear()
        txtDescrTten_ter.Clear()
        txtCodIdTten_ter.Focus()
    End Sub
    ''' <summary>
    ''' The three fases handlers for _p, _s and _t mirror btLimparFasesConexao_Click, one for each
    ''' suffixed box set.
    ''' </summary>
    Private Sub btLimparFasesPrim_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparFasesPrim.Click
        txtIdTfascon_p.Clear()
        txtCodIdTfascon_p.Clear()
        txtQuant_fiosTfascon_p.Clear()
        txtFasesTfascon_p.Clear()
        txtCodIdTfascon_p.Focus()
    End Sub
    Private Sub btLimparFasesSec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparFasesSec.Click
        txtIdTfascon_s.Clear()
        txtCodIdTfascon_s.Clear()
        txtQuant_fiosTfascon_s.Clear()
        txtFasesTfascon_s.Clear()
        txtCodIdTfascon_s.Focus()
    End Sub
    Private Sub btLimparFasesTer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparFasesTer.Click
        txtIdTfascon_t.Clear()
        txtCodIdTfascon_t.Clear()
        txtQuant_fiosTfascon_t.Clear()
        txtFasesTfascon_t.Clear()
        txtCodIdTfascon_t.Focus()
    End Sub
    ''' <summary>
    ''' Like the ligação group, this one has only id, code and description boxes.
    ''' </summary>
    Private Sub btLimparSituacaoContabil_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub
    ''' <summary>
    ''' F3 opens the search and passes the name of this form's own Localizar routine for the group.
    ''' Enter is suppressed so it does not reach the box. The two checks are separate Ifs, but
    ''' KeyCode holds a single key, so at most one branch runs.
    ''' </summary>
    Private Sub txtCodIdTclaten_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTclaten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarClasseTensao(Me, "LocalizarClasseTensao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' When the code box is empty, Enter does nothing and the group keeps its current
            ' values. Only a non-empty code is looked up.
            If txtCodIdTclaten.Text = "" Then

            Else
                LocalizarClasseTensao(txtCodIdTclaten.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same F3 and Enter pattern, bound to the potência group's search and
    ''' LocalizarPotenciaNominal.
    ''' </summary>
    Private Sub txtCodIdTpotaprt_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTpotaprt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarPotenciaNominal(Me, "LocalizarPotenciaNominal", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTpotaprt.Text = "" Then

            Else
                LocalizarPotenciaNominal(txtCodIdTpotaprt.Text)
            End If
        End If
    End Sub
    Private Sub txtCodIdTlig_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTlig.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarEsquemaLigacao(Me, "LocalizarEsquemaLigacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTlig.Text = "" Then

            Else
                LocalizarEsquemaLigacao(txtCodIdTlig.Text)
            End If
        End If
    End Sub
    Private Sub txtCodIdTfascon_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon.Text = "" Then

            Else
                LocalizarFasesConexao(txtCodIdTfascon.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The three tensão boxes share PesquisarTensao and differ only in the routine name passed:
    ''' LocalizarTensaoPrim, LocalizarTensaoSec or LocalizarTensaoTer.
    ''' </summary>
    Private Sub txtCodIdTten_pri_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTten_pri.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTensao(Me, "LocalizarTensaoPrim", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTten_pri.Text = "" Then

            Else
                LocalizarTensaoPrim(txtCodIdTten_pri.Text)
            End If
        End If
    End Sub
    Private Sub txtCodIdTten_sec_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTten_sec.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTensao(Me, "LocalizarTensaoSec", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTten_sec.Text = "" Then

            Else
                LocalizarTensaoSec(txtCodIdTten_sec.Text)
            End If
        End If
    End Sub
    Private Sub txtCodIdTten_ter_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTten_ter.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTensao(Me, "LocalizarTensaoTer", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTten_ter.Text = "" Then

            Else
                LocalizarTensaoTer(txtCodIdTten_ter.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The primary, secondary and tertiary fases boxes reuse PesquisarFasesConexao, the same search
    ''' as txtCodIdTfascon. Each passes its own routine name.
    ''' </summary>
    Private Sub txtCodIdTfascon_p_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTfascon_p.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesPrim", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon_p.Text = "" Then

            Else
                LocalizarFasesPrim(txtCodIdTfascon_p.Text)
            End If
        End If
    End Sub
    Private Sub txtCodIdTfascon_s_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTfascon_s.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesSec", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon_s.Text = "" Then

            Else
                LocalizarFasesSec(txtCodIdTfascon_s.Text)
            End If
        End If
    End Sub
    Private Sub txtCodIdTfascon_t_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTfascon_t.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesTer", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon_t.Text = "" Then

            Else
                LocalizarFasesTer(txtCodIdTfascon_t.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the sitcont group, ending in LocalizarSituacaoContabil.
    ''' </summary>
    Private Sub txtCodIdTsitcont_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTsitcont.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitcont.Text = "" Then

            Else
                LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E press the Novo, Salvar, Pesquisar and Excluir buttons
    ''' through PerformClick, so a shortcut runs exactly the button's own handler. When a child box
    ''' has focus, the form receives these keys only if KeyPreview is enabled.
    ''' </summary>
    Private Sub frmCadastroEquipTransforDistribuicao_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    ' SuppressKeyPress keeps the shortcut key from also being processed by the
                    ' focused control.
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
            ' Escape presses Fechar only when Ctrl is not held; Ctrl+Escape falls into the other
            ' branch and matches no case.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub
    Private Sub frmCadastroEquipTransforDistribuicao_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
         ' The icon is copied from the owner form, so this form must be shown with an owner set.
         ' With no owner, Owner is Nothing and reading its Icon throws.
         Me.Icon = Me.Owner.Icon
    End Sub
End Class
