' Saves one record from this form's text boxes to a MySQL table and handles the form's keyboard
' behaviour. Salvar checks the required fields, then builds a single statement that is an insert
' or an update depending on whether txtId holds a value, and after an insert it writes the new id
' back into txtId. Each lookup group has an id box, a code box and detail boxes. Enter in a code
' box runs a direct lookup and F3 opens a search that is told which method to call back. A clear
' button empties the whole group. Ctrl shortcuts and Escape forward to the form's buttons.
Imports Falcon_Sup

Partial Public Class frmCadastroEquipRegulador
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates, builds one SQL statement from every field and runs it. txtId is the shared state
    ''' here: it decides insert or update, and it is filled after a successful insert so that the
    ''' next save updates the same row.
    ''' </summary>
    Private Sub Salvar()

        ' Only these controls go to TestarCampos. Boxes such as txtOdi, txtA2 to txtA6, txtIduc
        ' and txtDescr are not in the list and are written without that check.
        Dim obj_controles() As Control =
                {txtCod_id, txtDist, txtPac_1, txtPac_2,
                 txtCodIdTpotaprt, txtCodIdTregu, txtTen_reg,
                 txtCodIdTfascon_p, txtCodIdTfascon_s,
                 txtCodIdTcor, txtCodIdTreltp, txtCodIdTreltc,
                 txtTi, txtCm, txtTuc, txtA1, txtCodIdTsitcont, txtPer_fer, txtPer_tot,
                 txtR, txtXhl, txtEne_01, txtEne_02, txtEne_03, txtEne_04, txtEne_05, txtEne_06,
                 txtEne_07, txtEne_08, txtEne_09, txtEne_10, txtEne_11, txtEne_12}

        ' An empty result means every listed control passed. Any other text is the message shown
        ' at the Else branch, and nothing is written in that case.
        Dim resultado As String = Clas_Main.TestarCampos(obj_controles)
        If Not resultado.Length > 0 Then
            ' MySQL accepts "insert ... set col=value" as well as "update ... set". Both
            ' statements can therefore share the single column list built below. The table name
            ' comes from tabela.
            Dim sql As String = "insert into " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
            ' txtId is tested again for the where clause and after execution, so its text must
            ' stay the same while this method runs, or the statement and its follow-up would
            ' disagree.
            If txtId.Text.Length > 0 Then sql = "update " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "

            ' Each assignment ends with a comma and only the final descr assignment omits it. A
            ' new column must go before descr, or the comma rule must be moved, or the statement
            ' breaks.
            sql &= "`cod_id`='" & Clas_Main.Set_String_MySql(txtCod_id.Text, True) & "',"
            sql &= "`dist`='" & Clas_Main.Set_String_MySql(txtDist.Text, True) & "',"
            sql &= "`pac_1`='" & Clas_Main.Set_String_MySql(txtPac_1.Text, True) & "',"
            sql &= "`pac_2`='" & Clas_Main.Set_String_MySql(txtPac_2.Text, True) & "',"
            ' CDbl raises an exception on empty or non-numeric text, so the converted fields must
            ' already hold a number when Save is pressed; the lookup-filled ids and details go to
            ' Set_Double_MySql as text, and an empty one is saved as NULL. CDbl follows the current
            ' culture, so under a comma-decimal culture "1,5" becomes 1.5.
            sql &= "`id_tpotaprt`=" & Clas_Main.Set_Double_MySql(txtIdTpotaprt.Text) & ","
            ' The code typed in the lookup box goes to pot_nom. The id and power beside it come
            ' from the boxes a lookup fills, so they reflect the last successful lookup, not the
            ' typed code.
            sql &= "`pot_nom`='" & Clas_Main.Set_String_MySql(txtCodIdTpotaprt.Text, True) & "',"
            sql &= "`pot_tpotaprt`=" & Clas_Main.Set_Double_MySql(txtPotTpotaprt.Text) & ","
            sql &= "`ds_tpotaprt`='" & Clas_Main.Set_String_MySql(txtDescrTpotaprt.Text, True) & "',"
            sql &= "`id_tregu`=" & Clas_Main.Set_Double_MySql(txtIdTregu.Text) & ","
            sql &= "`tip_regu`='" & Clas_Main.Set_String_MySql(txtCodIdTregu.Text, True) & "',"
            sql &= "`ds_tregu`='" & Clas_Main.Set_String_MySql(txtDescrTregu.Text, True) & "',"
            sql &= "`Ten_reg`=" & Clas_Main.Set_Double_MySql(CDbl(txtTen_reg.Text)) & ","
            sql &= "`id_tfascon_p`=" & Clas_Main.Set_Double_MySql(txtIdTfascon_p.Text) & ","
            sql &= "`lig_fas_p`='" & Clas_Main.Set_String_MySql(txtCodIdTfascon_p.Text, True) & "',"
            ' The primary connection group also stores wire count and phase count from
            ' lookup-filled boxes. The secondary group below writes the same four columns with the
            ' _s suffix.
            sql &= "`quant_fios_tfascon_p`=" & Clas_Main.Set_Double_MySql(txtQuant_fiosTfascon_p.Text) & ","
            sql &= "`fases_tfascon_p`=" & Clas_Main.Set_Double_MySql(txtFasesTfascon_p.Text) & ","
            sql &= "`id_tfascon_s`=" & Clas_Main.Set_Double_MySql(txtIdTfascon_s.Text) & ","
            sql &= "`lig_fas_s`='" & Clas_Main.Set_String_MySql(txtCodIdTfascon_s.Text, True) & "',"
            sql &= "`quant_fios_tfascon_s`=" & Clas_Main.Set_Double_MySql(txtQuant_fiosTfascon_s.Text) & ","
            sql &= "`fases_tfascon_s`=" & Clas_Main.Set_Double_MySql(txtFasesTfascon_s.Text) & ","
            sql &= "`id_tcor`=" & Clas_Main.Set_Double_MySql(txtIdTcor.Text) & ","
            sql &= "`cor_nom`='" & Clas_Main.Set_String_MySql(txtCodIdTcor.Text, True) & "',"
            sql &= "`corr_tcor`='" & Clas_Main.Set_String_MySql(txtCorrTcor.Text, True) & "',"
            sql &= "`ds_tcor`='" & Clas_Main.Set_String_MySql(txtDescrTcor.Text, True) & "',"
            sql &= "`id_treltp`=" & Clas_Main.Set_Double_MySql(txtIdTreltp.Text) & ","
            sql &= "`rel_tp`='" & Clas_Main.Set_String_MySql(txtCodIdTreltp.Text, True) & "',"
            sql &= "`ds_treltp`='" & Clas_Main.Set_String_MySql(txtDescrTreltp.Text, True) & "',"
            sql &= "`id_treltc`=" & Clas_Main.Set_Double_MySql(txtIdTreltc.Text) & ","
            sql &= "`rel_tc`='" & Clas_Main.Set_String_MySql(txtCodIdTreltc.Text, True) & "',"
            sql &= "`ds_treltc`='" & Clas_Main.Set_String_MySql(txtDescrTreltc.Text, True) & "',"
            sql &= "`odi`='" & Clas_Main.Set_String_MySql(txtOdi.Text, True) & "',"
            sql &= "`ti`='" & Clas_Main.Set_String_MySql(txtTi.Text, True) & "',"
            sql &= "`cm`='" & Clas_Main.Set_String_MySql(txtCm.Text, True) & "',"
            sql &= "`tuc`='" & Clas_Main.Set_String_MySql(txtTuc.Text, True) & "',"
            sql &= "`a1`='" & Clas_Main.Set_String_MySql(txtA1.Text, True) & "',"
            sql &= "`a2`='" & Clas_Main.Set_String_MySql(txtA2.Text, True) & "',"
            sql &= "`a3`='" & Clas_Main.Set_String_MySql(txtA3.Text, True) & "',"
            sql &= "`a4`='" & Clas_Main.Set_String_MySql(txtA4.Text, True) & "',"
            sql &= "`a5`='" & Clas_Main.Set_String_MySql(txtA5.Text, True) & "',"
            sql &= "`a6`='" & Clas_Main.Set_String_MySql(txtA6.Text, True) & "',"
            sql &= "`iduc`='" & Clas_Main.Set_String_MySql(txtIduc.Text, True) & "',"
            sql &= "`id_tsitcont`=" & Clas_Main.Set_Double_MySql(txtIdTsitcont.Text) & ","
            sql &= "`sitcont`='" & Clas_Main.Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
            sql &= "`ds_tsitcont`='" & Clas_Main.Set_String_MySql(txtDescrTsitcont.Text, True) & "',"
            ' The date is written as a four-digit year, two-digit month and two-digit day joined
            ' by hyphens, whatever format the picker displays.
            sql &= "`dat_imo`='" & Format(dtpDat_imo.Value, "yyyy-MM-dd") & "',"
            sql &= "`per_fer`=" & Clas_Main.Set_Double_MySql(CDbl(txtPer_fer.Text)) & ","
            sql &= "`per_tot`=" & Clas_Main.Set_Double_MySql(CDbl(txtPer_tot.Text)) & ","
            sql &= "`r`=" & Clas_Main.Set_Double_MySql(CDbl(txtR.Text)) & ","
            sql &= "`xhl`=" & Clas_Main.Set_Double_MySql(CDbl(txtXhl.Text)) & ","
            sql &= "`ene_01`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_01.Text)) & ","
            sql &= "`ene_02`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_02.Text)) & ","
            sql &= "`ene_03`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_03.Text)) & ","
            sql &= "`ene_04`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_04.Text)) & ","
            sql &= "`ene_05`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_05.Text)) & ","
            sql &= "`ene_06`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_06.Text)) & ","
            sql &= "`ene_07`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_07.Text)) & ","
            sql &= "`ene_08`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_08.Text)) & ","
            sql &= "`ene_09`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_09.Text)) & ","
            sql &= "`ene_10`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_10.Text)) & ","
            sql &= "`ene_11`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_11.Text)) & ","
            sql &= "`ene_12`=" & Clas_Main.Set_Double_MySql(CDbl(txtEne_12.Text)) & ","
            ' descr is the last column and carries no trailing comma, which lets the where clause
            ' or the end of the statement follow directly.
            sql &= "`descr`='" & Clas_Main.Set_String_MySql(txtDescr.Text, True) & "'"

            ' Only updates get a where clause, keyed on id. CLng raises an exception if txtId
            ' holds non-numeric text.
            If txtId.Text.Length > 0 Then sql &= " where `id` =" & CLng(txtId.Text)

            Dim resp As Integer
            ' resp is passed by reference to Execute. Only the success path is handled here. On
            ' failure txtId keeps its old value, so retrying a new record issues the insert again.
            If Clas_MySQL.Execute(sql, True, True, resp) Then
                ' Fetches the id generated for tabela. Storing it in txtId turns the next Salvar
                ' for this record into an update instead of a second insert.
                If txtId.Text.Length = 0 Then txtId.Text = Get_Last_Insert_ID(tabela, "")
                MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
            End If
        Else
            ' Shows the text returned by TestarCampos. No SQL is built on this path.
            MsgBox(resultado, MsgBoxStyle.Exclamation, "Atenção")
        End If

    End Sub

#Region "FORMATAR TEXTBOX DOUBLE"
    ''' <summary>
    ''' One handler filters keys for every box listed here. These are the same boxes Salvar converts
    ''' with CDbl.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTen_reg.KeyPress,
        txtPer_tot.KeyPress, txtPer_fer.KeyPress,
        txtR.KeyPress, txtXhl.KeyPress, txtEne_01.KeyPress, txtEne_02.KeyPress, txtEne_03.KeyPress, txtEne_04.KeyPress, txtEne_05.KeyPress, txtEne_06.KeyPress, txtEne_07.KeyPress, txtEne_08.KeyPress, txtEne_09.KeyPress, txtEne_10.KeyPress, txtEne_11.KeyPress, txtEne_12.KeyPress
        Clas_Main.SomenteDouble(e.KeyChar, sender, False)
    End Sub
#End Region

#Region "LIMPAR CAMPOS"

    ''' <summary>
    ''' The id, code and detail boxes of a group are cleared together. Otherwise Salvar would still
    ''' write an id and details from an earlier lookup next to an empty code. Focus returns to the
    ''' code box so a new code can be entered at once.
    ''' </summary>
    Private Sub btLimparPotenciaNominal_Click(sender As Object, e As EventArgs) Handles btLimparPotenciaNominal.Click
        txtIdTpotaprt.Clear()
        txtCodIdTpotaprt.Clear()
        txtPotTpotaprt.Clear()
        txtDescrTpotaprt.Clear()
        txtCodIdTpotaprt.Focus()
    End Sub

    ''' <summary>
    ''' Clears the regulator-type group and refocuses its code box, so the next id, code and
    ''' description written by Salvar come from a fresh lookup.
    ''' </summary>
    Private Sub btLimparTipoRegulador_Click(sender As Object, e As EventArgs) Handles btLimparTipoRegulador.Click
        txtIdTregu.Clear()
        txtCodIdTregu.Clear()
        txtDescrTregu.Clear()
        txtCodIdTregu.Focus()
    End Sub

    ''' <summary>
    ''' This group has four boxes, including wire count and phases. All of them are cleared so no
    ''' stale numbers reach Salvar.
    ''' </summary>
    Private Sub btLimparFasesPrim_Click(sender As Object, e As EventArgs) Handles btLimparFasesPrim.Click
        txtIdTfascon_p.Clear()
        txtCodIdTfascon_p.Clear()
        txtQuant_fiosTfascon_p.Clear()
        txtFasesTfascon_p.Clear()
        txtCodIdTfascon_p.Focus()
    End Sub

    ''' <summary>
    ''' The current group includes txtCorrTcor, which is cleared along with the id, code and
    ''' description.
    ''' </summary>
    Private Sub btLimparCorrenteNominal_Click(sender As Object, e As EventArgs) Handles btLimparCorrenteNominal.Click
        txtIdTcor.Clear()
        txtCodIdTcor.Clear()
        txtCorrTcor.Clear()
        txtDescrTcor.Clear()
        txtCodIdTcor.Focus()
    End Sub

    ''' <summary>
    ''' Clears the group whose id, code and description Salvar writes to id_treltp, rel_tp and
    ''' ds_treltp, then refocuses its code box.
    ''' </summary>
    Private Sub btLimparTransformadorPotencial_Click(sender As Object, e As EventArgs) Handles btLimparTransformadorPotencial.Click
        txtIdTreltp.Clear()
        txtCodIdTreltp.Clear()
        txtDescrTreltp.Clear()
        txtCodIdTreltp.Focus()
    End Sub

    ''' <summary>
    ''' Clears the group that feeds id_treltc, rel_tc and ds_treltc, then refocuses its code box for
    ''' the next lookup.
    ''' </summary>
    Private Sub btLimparTransformadorCorrente_Click(sender As Object, e As EventArgs) Handles btLimparTransformadorCorrente.Click
        txtIdTreltc.Clear()
        txtCodIdTreltc.Clear()
        txtDescrTreltc.Clear()
        txtCodIdTreltc.Focus()
    End Sub

    ''' <summary>
    ''' Clears the group that feeds id_tsitcont, sitcont and ds_tsitcont, then refocuses its code
    ''' box.
    ''' </summary>
    Private Sub btLimparSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescrTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

#End Region

#Region "PESQUISAR CÓDIGO AO DAR ENTER"

    ''' <summary>
    ''' F3 opens a search, passing this form and the name of the method to call back as a string, so
    ''' renaming that method requires changing the string too. Enter runs a direct lookup with the
    ''' typed code and is ignored when the box is empty. SuppressKeyPress stops the key from
    ''' reaching the text box.
    ''' </summary>
    Private Sub txtCodIdTpotaprt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpotaprt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPotenciaNominal(Me, "LocalizarPotenciaNominal", "")
        ElseIf e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTpotaprt.Text <> "" Then LocalizarPotenciaNominal(txtCodIdTpotaprt.Text)
        End If
    End Sub

    Private Sub txtCodIdTregu_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTregu.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTipoRegulador(Me, "LocalizarTipoRegulador", "")
        ElseIf e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTregu.Text <> "" Then LocalizarTipoRegulador(txtCodIdTregu.Text)
        End If
    End Sub

    Private Sub txtCodIdTfascon_p_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon_p.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The primary and secondary groups share PesquisarFasesConexao. Only the callback name
            ' string decides which group receives the result.
            PesquisarFasesConexao(Me, "LocalizarFasesPrim", "")
        ElseIf e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon_p.Text <> "" Then LocalizarFasesPrim(txtCodIdTfascon_p.Text)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the primary clear button for the secondary connection group, covering all four of
    ''' its boxes.
    ''' </summary>
    Private Sub btLimparFasesSec_Click(sender As Object, e As EventArgs) Handles btLimparFasesSec.Click
        txtIdTfascon_s.Clear()
        txtCodIdTfascon_s.Clear()
        txtQuant_fiosTfascon_s.Clear()
        txtFasesTfascon_s.Clear()
        txtCodIdTfascon_s.Focus()
    End Sub

    Private Sub txtCodIdTfascon_s_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon_s.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Passes the secondary callback name. Enter below uses LocalizarFasesSec, so a result
            ' lands in the _s boxes.
            PesquisarFasesConexao(Me, "LocalizarFasesSec", "")
        ElseIf e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon_s.Text <> "" Then LocalizarFasesSec(txtCodIdTfascon_s.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter pattern as the other code boxes, feeding the current group.
    ''' </summary>
    Private Sub txtCodIdTcor_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcor.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
        ElseIf e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcor.Text <> "" Then LocalizarCorrenteNominal(txtCodIdTcor.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter pattern, feeding the group written to id_treltp, rel_tp and ds_treltp.
    ''' </summary>
    Private Sub txtCodIdTreltp_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTreltp.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTransformadorPotencial(Me, "LocalizarTransformadorPotencial", "")
        ElseIf e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTreltp.Text <> "" Then LocalizarTransformadorPotencial(txtCodIdTreltp.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter pattern, feeding the group written to id_treltc, rel_tc and ds_treltc.
    ''' </summary>
    Private Sub txtCodIdTreltc_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTreltc.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTransformadorCorrente(Me, "LocalizarTransformadorCorrente", "")
        ElseIf e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTreltc.Text <> "" Then LocalizarTransformadorCorrente(txtCodIdTreltc.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same F3 and Enter pattern, feeding the group written to id_tsitcont, sitcont and
    ''' ds_tsitcont.
    ''' </summary>
    Private Sub txtCodIdTsitcont_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitcont.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
        ElseIf e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitcont.Text <> "" Then LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
        End If
    End Sub

#End Region

#Region "ATALHOS DO FORM"
    ''' <summary>
    ''' For keys typed inside a child control this needs the form's KeyPreview turned on.
    ''' </summary>
    Private Sub frmCadastroEquipRegulador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Ctrl combinations are mapped to buttons with PerformClick, so a shortcut runs exactly
        ' the handler a mouse click would. For example, Ctrl+S follows btSalvar's click path. Ctrl
        ' with any other key passes through untouched.
        If e.Control = True Then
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
        ElseIf e.KeyCode = Keys.Escape Then
            e.SuppressKeyPress = True
            ' Escape is routed through btFechar rather than closing the form directly, so whatever
            ' that button's handler does also happens on Escape.
            btFechar.PerformClick()
        End If


    End Sub
#End Region

#Region "COMPONENTES DO FORM"

    Private Sub frmCadastroEquipRegulador_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Owner must be set before the form loads, for example by showing it with an owner. If
        ' Owner is Nothing, reading Owner.Icon raises a NullReferenceException.
        Icon = Owner.Icon
    End Sub

#End Region

End Class
