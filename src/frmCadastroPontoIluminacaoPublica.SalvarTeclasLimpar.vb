' Saves one record of the table named by tabela from this form's controls and wires the keys and
' clear buttons that fill those controls. Salvar passes the required controls to TestarCampos and,
' when no message comes back, builds a single MySQL insert or update statement from the text
' boxes, check boxes and date picker. An empty txtId means insert; after the insert txtId receives
' the new id, so later saves of the same screen become updates. Each lookup code box opens a
' search on F3 or resolves the typed code on Enter, and its clear button empties that lookup's id,
' code and extra boxes together. Ctrl and Escape shortcuts at form level forward to the toolbar
' buttons.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Hand

Partial Public Class frmCadastroPontoIluminacaoPublica
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any validation message aborts the save before a statement is built, so nothing is written
    ''' while a required control fails TestarCampos.
    ''' </summary>
    Private Sub Salvar()
        Dim Msg As String
        ' Only these controls are checked; txtDescr, the lookup description boxes and the check
        ' boxes are saved without passing through TestarCampos.
        Dim Campos As Control() = {txtCod_id, txtDist, txtMun, txtCodIdConj, txtCodIdSub, txtCodIdUntrs, txtCodIdCtmt,
                                   txtCodIdUntrd, txtCodIdPonnot, txtCodIdTclasubcla, txtCodIdTfascon, txtCodIdTgruten,
                                   txtCodIdTten, txtCodIdTgrutar, txtCodIdTsitati, txtCodIdTare, txtCodIdTare, txtPac, txtTip_cc,
                                   txtCar_inst, txtEne_01, txtEne_02, txtEne_03, txtEne_04, txtEne_05, txtEne_06, txtEne_07,
                                   txtEne_08, txtEne_09, txtEne_10, txtEne_11, txtEne_12, txtDic, txtFic, dtpDat_con}
        Msg = TestarCampos(Campos)

        ' A non-empty message is shown as a warning and the method ends without touching the
        ' database.
        If Msg.Length > 0 Then
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Atenção")
        Else
            Dim Comando As String
            ' The statement starts as an insert; the database name and the backtick-quoted table
            ' name are joined directly, so tabela must hold a valid table name.
            Comando = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

            ' The same "set col=value" list serves both statements because MySQL accepts SET
            ' syntax for INSERT as well as UPDATE; only the prefix and the trailing where clause
            ' differ.
            If txtId.Text.Length > 0 Then
                Comando = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
            End If

            ' String columns are wrapped in single quotes around the text returned by
            ' Set_String_MySql.
            Comando += "cod_id='" & Set_String_MySql(txtCod_id.Text, True) & "',"
            Comando += "dist='" & Set_String_MySql(txtDist.Text, True) & "',"
            ' Numeric columns are not quoted, so the text from Set_Double_MySql goes into the
            ' statement as it is returned.
            Comando += "mun=" & Set_Double_MySql(txtMun.Text) & ","
            ' Each lookup saves both its numeric id and its code and description text; the id
            ' boxes are filled by the Localizar methods, not by the user typing.
            Comando += "id_conj=" & Set_Double_MySql(txtIdConj.Text) & ","
            Comando += "conj='" & Set_String_MySql(txtCodIdConj.Text, True) & "',"
            Comando += "ds_conj='" & Set_String_MySql(txtNomConj.Text, True) & "',"
            ' A VB Boolean joined to a string becomes True or False, which MySQL reads as the
            ' keywords TRUE and FALSE, that is 1 and 0.
            Comando += "sist_inte_conj = " & chkSistInteConj.Checked & ", "
            Comando += "sist_subt_conj = " & chkSistSsubtConj.Checked & ", "
            Comando += "id_sub=" & Set_Double_MySql(txtIdSub.Text) & ","
            Comando += "sub='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
            Comando += "ds_sub='" & Set_String_MySql(txtNomSub.Text, True) & "',"
            Comando += "id_untrs=" & Set_Double_MySql(txtIdUntrs.Text) & ","
            Comando += "uni_tr_s='" & Set_String_MySql(txtCodIdUntrs.Text, True) & "',"
            Comando += "id_ctmt=" & Set_Double_MySql(txtIdCtmt.Text) & ","
            Comando += "ctmt='" & Set_String_MySql(txtCodIdCtmt.Text, True) & "',"
            Comando += "ds_ctmt='" & Set_String_MySql(txtNomCtmt.Text, True) & "',"
            Comando += "id_untrd=" & Set_Double_MySql(txtIdUntrd.Text) & ","
            Comando += "uni_tr_d='" & Set_String_MySql(txtCodIdUntrd.Text, True) & "',"
            Comando += "id_ponnot=" & Set_Double_MySql(txtIdPonnot.Text) & ","
            Comando += "pn_con='" & Set_String_MySql(txtCodIdPonnot.Text, True) & "',"
            Comando += "id_tclasubcla=" & Set_Double_MySql(txtIdTclasubcla.Text) & ","
            Comando += "clas_sub='" & Set_String_MySql(txtCodIdTclasubcla.Text, True) & "',"
            Comando += "ds_tclasubcla='" & Set_String_MySql(txtDescrTclasubcla.Text, True) & "',"
            Comando += "id_tfascon=" & Set_Double_MySql(txtIdTfascon.Text) & ","
            Comando += "fas_con='" & Set_String_MySql(txtCodIdTfascon.Text, True) & "',"
            ' Wire count and phase values come from the Fases Conexao lookup and are cleared with
            ' it by btLimparFasesConexao.
            Comando += "quant_fios_tfascon=" & Set_Double_MySql(txtQuantFiosTfascon.Text) & ","
            Comando += "fases_tfascon=" & Set_Double_MySql(txtFasesTfascon.Text) & ","
            Comando += "id_tgruten=" & Set_Double_MySql(txtIdTgruten.Text) & ","
            Comando += "gru_ten='" & Set_String_MySql(txtCodIdTgruten.Text, True) & "',"
            Comando += "ds_tgruten='" & Set_String_MySql(txtDescrTgruten.Text, True) & "',"
            Comando += "id_tten=" & Set_Double_MySql(txtIdTten.Text) & ","
            Comando += "ten_forn='" & Set_String_MySql(txtCodIdTten.Text, True) & "',"
            Comando += "ten_tten=" & Set_Double_MySql(txtTenTten.Text) & ","
            Comando += "ds_tten='" & Set_String_MySql(txtDescrTten.Text, True) & "',"
            Comando += "id_tgrutar=" & Set_Double_MySql(txtIdTgrutar.Text) & ","
            Comando += "gru_tar='" & Set_String_MySql(txtCodIdTgrutar.Text, True) & "',"
            Comando += "ds_tgrutar='" & Set_String_MySql(txtDescrTgrutar.Text, True) & "',"
            Comando += "id_tsitati=" & Set_Double_MySql(txtIdTsitati.Text) & ","
            Comando += "sit_ativ='" & Set_String_MySql(txtCodIdTsitati.Text, True) & "',"
            Comando += "ds_tsitati='" & Set_String_MySql(txtDescrTsitati.Text, True) & "',"
            Comando += "id_tare=" & Set_Double_MySql(txtIdTare.Text) & ","
            Comando += "are_loc='" & Set_String_MySql(txtCodIdTare.Text, True) & "',"
            Comando += "ds_tare='" & Set_String_MySql(txtDescrTare.Text, True) & "',"
            Comando += "pac='" & Set_String_MySql(txtPac.Text, True) & "',"
            Comando += "tip_cc='" & Set_String_MySql(txtTip_cc.Text, True) & "',"
            Comando += "car_inst=" & Set_Double_MySql(txtCar_inst.Text) & ","
            ' Twelve ene columns, ene_01 to ene_12, each take one numeric box; all twelve are in
            ' the validation array and in the numeric key filter.
            Comando += "ene_01=" & Set_Double_MySql(txtEne_01.Text) & ","
            Comando += "ene_02=" & Set_Double_MySql(txtEne_02.Text) & ","
            Comando += "ene_03=" & Set_Double_MySql(txtEne_03.Text) & ","
            Comando += "ene_04=" & Set_Double_MySql(txtEne_04.Text) & ","
            Comando += "ene_05=" & Set_Double_MySql(txtEne_05.Text) & ","
            Comando += "ene_06=" & Set_Double_MySql(txtEne_06.Text) & ","
            Comando += "ene_07=" & Set_Double_MySql(txtEne_07.Text) & ","
            Comando += "ene_08=" & Set_Double_MySql(txtEne_08.Text) & ","
            Comando += "ene_09=" & Set_Double_MySql(txtEne_09.Text) & ","
            Comando += "ene_10=" & Set_Double_MySql(txtEne_10.Text) & ","
            Comando += "ene_11=" & Set_Double_MySql(txtEne_11.Text) & ","
            Comando += "ene_12=" & Set_Double_MySql(txtEne_12.Text) & ","
            Comando += "dic=" & Set_Double_MySql(txtDic.Text) & ","
            Comando += "fic=" & Set_Double_MySql(txtFic.Text) & ","
            Comando += "liv = " & chkLiv.Checked & ", "
            Comando += "semred = " & chkSemred.Checked & ", "
            ' The date picker value is formatted as year-month-day text, the form MySQL reads as a
            ' DATE literal regardless of the machine's regional settings.
            Comando += "dat_con='" & Format(dtpDat_con.Value, "yyyy-MM-dd") & "',"
            ' descr is the last assignment and has no trailing comma; any column added after it
            ' needs a comma here, or the where clause would follow a dangling comma.
            Comando += "descr='" & Set_String_MySql(txtDescr.Text, True) & "'"

            ' Only an update gets a where clause. For example, with txtId holding 17 the statement
            ' ends in "descr='...' where `id` =17", while with txtId empty it stays an insert of a
            ' new row.
            If txtId.Text.Length > 0 Then
                Comando += " where `id` =" & Set_Double_MySql(txtId.Text)
            End If

            ' The success message and the id capture run only when Execute returns True.
            If Execute(Comando, True, True, 0) Then

                ' After an insert txtId is filled with the new row's id, so pressing save again
                ' updates this row instead of inserting a duplicate.
                If txtId.Text.Length = 0 Then
                    txtId.Text = Get_Last_Insert_ID(tabela, "")
                End If

                MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sixteen numeric boxes share one filter; each key typed in them goes through SomenteDouble
    ''' with the box as sender.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEne_12.KeyPress,
            txtEne_11.KeyPress, txtEne_10.KeyPress, txtEne_09.KeyPress, txtEne_06.KeyPress, txtEne_03.KeyPress,
            txtEne_08.KeyPress, txtEne_05.KeyPress, txtEne_02.KeyPress, txtEne_07.KeyPress, txtEne_04.KeyPress, txtEne_01.KeyPress,
            txtDic.KeyPress, txtFic.KeyPress, txtCar_inst.KeyPress, txtMun.KeyPress
        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' F3 opens the search, passing the form and the name of the method to call with the chosen
    ''' record; Enter resolves the typed code directly and is skipped when the box is empty.
    ''' SuppressKeyPress keeps either key from reaching the text box.
    ''' </summary>
    Private Sub txtCodIdConj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdConj.Text <> "" Then LocalizarConjunto(txtCodIdConj.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same F3 search and Enter lookup pattern as the Conjunto box, calling back
    ''' LocalizarSubestacao.
    ''' </summary>
    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then LocalizarSubestacao(txtCodIdSub.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, calling back LocalizarMediaTensao for the ctmt fields.
    ''' </summary>
    Private Sub txtCodIdCtmt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdCtmt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdCtmt.Text <> "" Then LocalizarMediaTensao(txtCodIdCtmt.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, calling back LocalizarClasse_Subclasse.
    ''' </summary>
    Private Sub txtCodIdTclasubcla_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTclasubcla.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarClasse_Subclasse(Me, "LocalizarClasse_Subclasse", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTclasubcla.Text <> "" Then LocalizarClasse_Subclasse(txtCodIdTclasubcla.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern; the chosen record also supplies the wire count and phases boxes saved by
    ''' Salvar.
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
    ''' Same pattern, calling back LocalizarGrupoTensao.
    ''' </summary>
    Private Sub txtCodIdTgruten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTgruten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarGrupoTensao(Me, "LocalizarGrupoTensao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTgruten.Text <> "" Then LocalizarGrupoTensao(txtCodIdTgruten.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern; the chosen record also supplies txtTenTten, saved as ten_tten.
    ''' </summary>
    Private Sub txtCodIdTten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTensao(Me, "LocalizarTensao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTten.Text <> "" Then LocalizarTensao(txtCodIdTten.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, calling back LocalizarGrupoTarifario.
    ''' </summary>
    Private Sub txtCodIdTgrutar_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTgrutar.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarGrupoTarifario(Me, "LocalizarGrupoTarifario", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTgrutar.Text <> "" Then LocalizarGrupoTarifario(txtCodIdTgrutar.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, calling back LocalizarSituacaoAtivacao.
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
    ''' Same pattern, calling back LocalizarAreaLocalizacao.
    ''' </summary>
    Private Sub txtCodIdTare_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTare.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTare.Text <> "" Then LocalizarAreaLocalizacao(txtCodIdTare.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, calling back LocalizarTransformadoraSubestacao.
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

    ''' <summary>
    ''' Same pattern, calling back LocalizarTransformadoraDistribuicao.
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
    ''' Same pattern, calling back LocalizarPontoNotavel.
    ''' </summary>
    Private Sub txtCodIdPonnot_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdPonnot.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPontoNotavel(Me, "LocalizarPontoNotavel", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdPonnot.Text <> "" Then LocalizarPontoNotavel(txtCodIdPonnot.Text)
        End If
    End Sub

    ''' <summary>
    ''' Clearing id, code and name together keeps Salvar from writing a leftover id_conj next to a
    ''' blank code; the two check boxes are reset as well because Salvar writes them as
    ''' sist_inte_conj and sist_subt_conj.
    ''' </summary>
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        txtIdConj.Clear()
        txtCodIdConj.Clear()
        txtNomConj.Clear()
        chkSistInteConj.Checked = False
        chkSistSsubtConj.Checked = False
        ' Focus returns to the code box so the user can type a new code or press F3 straight away.
        txtCodIdConj.Focus()
    End Sub

    ''' <summary>
    ''' Clears the three boxes that Salvar writes as id_sub, sub and ds_sub.
    ''' </summary>
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub

    ''' <summary>
    ''' This lookup has no description field, so only the code and its id are cleared.
    ''' </summary>
    Private Sub btLimparTransformadoraSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparTransformadoraSubestacao.Click
        txtIdUntrs.Clear()
        txtCodIdUntrs.Clear()
        txtCodIdUntrs.Focus()
    End Sub

    Private Sub btLimparMediaTensao_Click(sender As Object, e As EventArgs) Handles btLimparMediaTensao.Click
        txtIdCtmt.Clear()
        txtCodIdCtmt.Clear()
        txtNomCtmt.Clear()
        txtCodIdCtmt.Focus()
    End Sub

    ''' <summary>
    ''' Like the subestação transformer, this lookup has only an id and a code, matching the
    ''' id_untrd and uni_tr_d columns.
    ''' </summary>
    Private Sub btLimparTransformadoraDistribuicao_Click(sender As Object, e As EventArgs) Handles btLimparTransformadoraDistribuicao.Click
        txtIdUntrd.Clear()
        txtCodIdUntrd.Clear()
        txtCodIdUntrd.Focus()
    End Sub

    ''' <summary>
    ''' Clears the id and code saved as id_ponnot and pn_con; this lookup has no description box.
    ''' </summary>
    Private Sub btLimparPontoNotavel_Click(sender As Object, e As EventArgs) Handles btLimparPontoNotavel.Click
        txtIdPonnot.Clear()
        txtCodIdPonnot.Clear()
        txtCodIdPonnot.Focus()
    End Sub

    Private Sub btLimparClasse_Subclasse_Click(sender As Object, e As EventArgs) Handles btLimparClasse_Subclasse.Click
        txtIdTclasubcla.Clear()
        txtCodIdTclasubcla.Clear()
        txtDescrTclasubcla.Clear()
        txtCodIdTclasubcla.Focus()
    End Sub

    ''' <summary>
    ''' Wire count and phases are cleared with the code because Salvar writes them from these boxes,
    ''' not from the database.
    ''' </summary>
    Private Sub btLimparFasesConexao_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao.Click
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

    ''' <summary>
    ''' The voltage value box is cleared too, since Salvar writes it as ten_tten.
    ''' </summary>
    Private Sub btLimparTensao_Click(sender As Object, e As EventArgs) Handles btLimparTensao.Click
        txtIdTten.Clear()
        txtCodIdTten.Clear()
        txtTenTten.Clear()
        txtDescrTten.Clear()
        txtCodIdTten.Focus()
    End Sub

    Private Sub btLimparGrupoTarifario_Click(sender As Object, e As EventArgs) Handles btLimparGrupoTarifario.Click
        txtIdTgrutar.Clear()
        txtCodIdTgrutar.Clear()
        txtDescrTgrutar.Clear()
        txtCodIdTgrutar.Focus()
    End Sub

    Private Sub btLimparSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoAtivacao.Click
        txtIdTsitati.Clear()
        txtCodIdTsitati.Clear()
        txtDescrTsitati.Clear()
        txtCodIdTsitati.Focus()
    End Sub

    Private Sub btLimparAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLimparAreaLocalizacao.Click
        txtIdTare.Clear()
        txtCodIdTare.Clear()
        txtDescrTare.Clear()
        txtCodIdTare.Focus()
    End Sub

    ''' <summary>
    ''' The form sees keys typed in child controls only when its KeyPreview is on; PerformClick runs
    ''' the same handlers as clicking the buttons, so Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E behave
    ''' exactly like new, save, search and delete.
    ''' </summary>
    Private Sub frmCadastroPontoIluminacaoPublica_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
            ' Without Ctrl, only Escape is handled, closing through btFechar so any close logic in
            ' that handler runs.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The icon is copied from Owner, so the form must be shown with an owner form set or Owner is
    ''' Nothing here.
    ''' </summary>
    Private Sub frmCadastroPontoIluminacaoPublica_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = Owner.Icon
    End Sub
End Class
