' Drives the conductor segment registration form: keyboard and button handlers for the record code
' and for each cable-type lookup group, the save routine, and clearing of single lookup groups.
' Each lookup group is a trio of text boxes: a hidden numeric id, a typed code and a description,
' filled by a Localizar method after Enter on the code or a search opened with F3. Salvar reads
' every trio plus the electrical values and free-text columns, builds one MySQL INSERT or UPDATE
' statement in the BD_Bdgd database, and runs it through Clas_MySQL. The txtId box is the shared
' state that picks insert or update, and it receives the generated id after the first successful
' insert.
Imports Falcon_Sup

Partial Public Class frmCadastroSegCondutor
    Inherits Form

    ''' <summary>
    ''' F3 opens the segment search, passing "Localizar" as the name of this form's lookup method,
    ''' while Enter looks up the typed code directly. SuppressKeyPress stops the text box from also
    ''' processing either keystroke.
    ''' </summary>
    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarSegmentoCondutor(Me, "Localizar", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty code is not looked up, so Enter in a blank field does nothing.
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Starts a new record by clearing the form through Mod_Head.Form_Clear, then returns focus to
    ''' the code so the user can type a code or press F3 straight away.
    ''' </summary>
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Mod_Head.Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    ''' <summary>
    ''' Validates, builds and runs the save statement. Every column assignment ends in a comma
    ''' except the last one, descr. A column added after descr must therefore add the comma to
    ''' descr's line, and a column added anywhere else must keep its own trailing comma.
    ''' </summary>
    Private Sub Salvar()
        ' Only these controls go to TestarCampos: the record code, dist, the typed code of each
        ' lookup group, the six numeric electrical values, and the cm, tuc and a1 fields for phase
        ' and neutral. The hidden ids, the descriptions, a2 to a6 and descr are not in the list.
        Dim Campos() As Control = {txtCod_id, txtDist, txtCodIdTcabogeom, txtCodIdTcabofor, txtCodIdTcabobit_1, txtCodIdTcabobit_2, txtCodIdTcabobit_3, txtCodIdTcabobit_neu, txtCodIdTcabomat_1, txtCodIdTcabomat_2, txtCodIdTcabomat_3, txtCodIdTcabomat_neu, txtCodIdTcaboiso_1, txtCodIdTcaboiso_2, txtCodIdTcaboiso_3, txtCodIdTcaboiso_neu, txtCnd_fas, txtR1, txtX1, txtFtrcnv, txtCnom, txtCmax, txtCm_fas, txtTuc_fas, txtA1_fas, txtCm_neu, txtTuc_neu, txtA1_neu}
        ' A non-empty message from TestarCampos means a check failed. The message is shown and
        ' nothing is written.
        Dim Msg As String = Clas_Main.TestarCampos(Campos)

        If Msg.Length > 0 Then
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Atenção")
        Else
            ' The statement uses MySQL's INSERT ... SET form, so insert and update share one
            ' column list and differ only in the leading verb and the trailing WHERE. The table
            ' comes from the form's tabela field, qualified by the BD_Bdgd database name.
            Dim Sql As String = "insert into " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
            ' A non-empty txtId means the form holds a stored record. Example: a fresh record has
            ' an empty txtId, so the statement starts with insert. If that succeeds and txtId
            ' receives 15, the next save starts with update and ends with where `id`=15.
            If txtId.Text.Length > 0 Then Sql = "update " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "

            ' Text columns are wrapped in single quotes, and each value is first passed through
            ' Set_String_MySql with True. The lookup applies the same call to a typed code before
            ' placing it between quotes.
            Sql &= "`cod_id`='" & Clas_Main.Set_String_MySql(txtCod_id.Text, True) & "',"
            Sql &= "`dist`='" & Clas_Main.Set_String_MySql(txtDist.Text, True) & "',"

            ' Each lookup group writes three columns: the hidden id without quotes via
            ' Set_Double_MySql, then the code and the description as quoted text. This pattern
            ' repeats for formation, for the phase and neutral gauges, for materials and for
            ' insulations.
            Sql &= "`id_tcabogeom`=" & Clas_Main.Set_Double_MySql(txtIdTcabogeom.Text) & ","
            Sql &= "`geom_cab`='" & Clas_Main.Set_String_MySql(txtCodIdTcabogeom.Text, True) & "',"
            Sql &= "`ds_tcabogeom`='" & Clas_Main.Set_String_MySql(txtDescrTcabogeom.Text, True) & "',"

            Sql &= "`id_tcabofor`=" & Clas_Main.Set_Double_MySql(txtIdTcabofor.Text) & ","
            Sql &= "`form_cab`='" & Clas_Main.Set_String_MySql(txtCodIdTcabofor.Text, True) & "',"
            Sql &= "`ds_tcabofor`='" & Clas_Main.Set_String_MySql(txtDescrTcabofor.Text, True) & "',"

            Sql &= "`id_tcabobit_1`=" & Clas_Main.Set_Double_MySql(txtIdTcabobit_1.Text) & ","
            Sql &= "`bit_fas_1`='" & Clas_Main.Set_String_MySql(txtCodIdTcabobit_1.Text, True) & "',"
            Sql &= "`ds_tcabobit_1`='" & Clas_Main.Set_String_MySql(txtDescrTcabobit_1.Text, True) & "',"

            Sql &= "`id_tcabobit_2`=" & Clas_Main.Set_Double_MySql(txtIdTcabobit_2.Text) & ","
            Sql &= "`bit_fas_2`='" & Clas_Main.Set_String_MySql(txtCodIdTcabobit_2.Text, True) & "',"
            Sql &= "`ds_tcabobit_2`='" & Clas_Main.Set_String_MySql(txtDescrTcabobit_2.Text, True) & "',"

            Sql &= "`id_tcabobit_3`=" & Clas_Main.Set_Double_MySql(txtIdTcabobit_3.Text) & ","
            Sql &= "`bit_fas_3`='" & Clas_Main.Set_String_MySql(txtCodIdTcabobit_3.Text, True) & "',"
            Sql &= "`ds_tcabobit_3`='" & Clas_Main.Set_String_MySql(txtDescrTcabobit_3.Text, True) & "',"

            Sql &= "`id_tcabobit_neu`=" & Clas_Main.Set_Double_MySql(txtIdTcabobit_neu.Text) & ","
            Sql &= "`bit_neu`='" & Clas_Main.Set_String_MySql(txtCodIdTcabobit_neu.Text, True) & "',"
            Sql &= "`ds_tcabobit_neu`='" & Clas_Main.Set_String_MySql(txtDescrTcabobit_neu.Text, True) & "',"

            Sql &= "`id_tcabomat_1`=" & Clas_Main.Set_Double_MySql(txtIdTcabomat_1.Text) & ","
            Sql &= "`mat_fas_1`='" & Clas_Main.Set_String_MySql(txtCodIdTcabomat_1.Text, True) & "',"
            Sql &= "`ds_tcabomat_1`='" & Clas_Main.Set_String_MySql(txtDescrTcabomat_1.Text, True) & "',"

            Sql &= "`id_tcabomat_2`=" & Clas_Main.Set_Double_MySql(txtIdTcabomat_2.Text) & ","
            Sql &= "`mat_fas_2`='" & Clas_Main.Set_String_MySql(txtCodIdTcabomat_2.Text, True) & "',"
            Sql &= "`ds_tcabomat_2`='" & Clas_Main.Set_String_MySql(txtDescrTcabomat_2.Text, True) & "',"

            Sql &= "`id_tcabomat_3`=" & Clas_Main.Set_Double_MySql(txtIdTcabomat_3.Text) & ","
            Sql &= "`mat_fas_3`='" & Clas_Main.Set_String_MySql(txtCodIdTcabomat_3.Text, True) & "',"
            Sql &= "`ds_tcabomat_3`='" & Clas_Main.Set_String_MySql(txtDescrTcabomat_3.Text, True) & "',"

            Sql &= "`id_tcabomat_neu`=" & Clas_Main.Set_Double_MySql(txtIdTcabomat_neu.Text) & ","
            Sql &= "`mat_neu`='" & Clas_Main.Set_String_MySql(txtCodIdTcabomat_neu.Text, True) & "',"
            Sql &= "`ds_tcabomat_neu`='" & Clas_Main.Set_String_MySql(txtDescrTcabomat_neu.Text, True) & "',"

            Sql &= "`id_tcaboiso_1`=" & Clas_Main.Set_Double_MySql(txtIdTcaboiso_1.Text) & ","
            Sql &= "`iso_fas_1`='" & Clas_Main.Set_String_MySql(txtCodIdTcaboiso_1.Text, True) & "',"
            Sql &= "`ds_tcaboiso_1`='" & Clas_Main.Set_String_MySql(txtDescrTcaboiso_1.Text, True) & "',"

            Sql &= "`id_tcaboiso_2`=" & Clas_Main.Set_Double_MySql(txtIdTcaboiso_2.Text) & ","
            Sql &= "`iso_fas_2`='" & Clas_Main.Set_String_MySql(txtCodIdTcaboiso_2.Text, True) & "',"
            Sql &= "`ds_tcaboiso_2`='" & Clas_Main.Set_String_MySql(txtDescrTcaboiso_2.Text, True) & "',"

            Sql &= "`id_tcaboiso_3`=" & Clas_Main.Set_Double_MySql(txtIdTcaboiso_3.Text) & ","
            Sql &= "`iso_fas_3`='" & Clas_Main.Set_String_MySql(txtCodIdTcaboiso_3.Text, True) & "',"
            Sql &= "`ds_tcaboiso_3`='" & Clas_Main.Set_String_MySql(txtDescrTcaboiso_3.Text, True) & "',"

            Sql &= "`id_tcaboiso_neu`=" & Clas_Main.Set_Double_MySql(txtIdTcaboiso_neu.Text) & ","
            Sql &= "`iso_neu`='" & Clas_Main.Set_String_MySql(txtCodIdTcaboiso_neu.Text, True) & "',"
            Sql &= "`ds_tcaboiso_neu`='" & Clas_Main.Set_String_MySql(txtDescrTcaboiso_neu.Text, True) & "',"

            ' These six values go through CDbl before formatting, while the id columns above pass
            ' raw text. CDbl uses the current culture and raises InvalidCastException on text it
            ' cannot parse, such as an empty box. All six boxes are among the fields given to
            ' TestarCampos, and the KeyPress handlers below filter what is typed into them.
            Sql &= "`cnd_fas`=" & Clas_Main.Set_Double_MySql(CDbl(txtCnd_fas.Text)) & ","
            Sql &= "`r1`=" & Clas_Main.Set_Double_MySql(CDbl(txtR1.Text)) & ","
            Sql &= "`x1`=" & Clas_Main.Set_Double_MySql(CDbl(txtX1.Text)) & ","
            Sql &= "`ftrcnv`=" & Clas_Main.Set_Double_MySql(CDbl(txtFtrcnv.Text)) & ","
            Sql &= "`cnom`=" & Clas_Main.Set_Double_MySql(CDbl(txtCnom.Text)) & ","
            Sql &= "`cmax`=" & Clas_Main.Set_Double_MySql(CDbl(txtCmax.Text)) & ","

            ' The cm, tuc and a1 to a6 columns are sent as quoted text. Because a2 to a6 are not
            ' in Campos, they are written whatever they contain.
            Sql &= "`cm_fas`='" & Clas_Main.Set_String_MySql(txtCm_fas.Text, True) & "',"
            Sql &= "`tuc_fas`='" & Clas_Main.Set_String_MySql(txtTuc_fas.Text, True) & "',"
            Sql &= "`a1_fas`='" & Clas_Main.Set_String_MySql(txtA1_fas.Text, True) & "',"
            Sql &= "`a2_fas`='" & Clas_Main.Set_String_MySql(txtA2_fas.Text, True) & "',"
            Sql &= "`a3_fas`='" & Clas_Main.Set_String_MySql(txtA3_fas.Text, True) & "',"
            Sql &= "`a4_fas`='" & Clas_Main.Set_String_MySql(txtA4_fas.Text, True) & "',"
            Sql &= "`a5_fas`='" & Clas_Main.Set_String_MySql(txtA5_fas.Text, True) & "',"
            Sql &= "`a6_fas`='" & Clas_Main.Set_String_MySql(txtA6_fas.Text, True) & "',"

            Sql &= "`cm_neu`='" & Clas_Main.Set_String_MySql(txtCm_neu.Text, True) & "',"
            Sql &= "`tuc_neu`='" & Clas_Main.Set_String_MySql(txtTuc_neu.Text, True) & "',"
            Sql &= "`a1_neu`='" & Clas_Main.Set_String_MySql(txtA1_neu.Text, True) & "',"
            Sql &= "`a2_neu`='" & Clas_Main.Set_String_MySql(txtA2_neu.Text, True) & "',"
            Sql &= "`a3_neu`='" & Clas_Main.Set_String_MySql(txtA3_neu.Text, True) & "',"
            Sql &= "`a4_neu`='" & Clas_Main.Set_String_MySql(txtA4_neu.Text, True) & "',"
            Sql &= "`a5_neu`='" & Clas_Main.Set_String_MySql(txtA5_neu.Text, True) & "',"
            Sql &= "`a6_neu`='" & Clas_Main.Set_String_MySql(txtA6_neu.Text, True) & "',"

            ' This is the last assignment and has no trailing comma, so the WHERE clause or the
            ' end of the statement follows directly.
            Sql &= "`descr`='" & Clas_Main.Set_String_MySql(txtDescr.Text, True) & "'"

            ' The WHERE clause is added only for an update, and an insert has none.
            If txtId.Text.Length > 0 Then Sql &= " where `id`=" & txtId.Text

            ' Execute returns True on success. On False this routine shows nothing and txtId is
            ' unchanged, so a failed insert is tried again as an insert on the next save.
            If Clas_MySQL.Execute(Sql, True, True, 0) Then
                ' After an insert, the generated id for tabela is copied into txtId, so later
                ' saves of the same record update it instead of inserting another row. On an
                ' update, txtId already holds the id and is left alone.
                If txtId.Text.Length = 0 Then txtId.Text = CStr(Mod_Hand.Get_Last_Insert_ID(tabela, ""))
                MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The five decimal fields share this handler. It passes the typed character and the sending
    ''' box to Clas_Main.SomenteDouble.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtX1.KeyPress, txtR1.KeyPress, txtCmax.KeyPress, txtCnom.KeyPress, txtFtrcnv.KeyPress
        Clas_Main.SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' Only cnd_fas uses the integer filter, but Salvar still converts it with CDbl.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCnd_fas.KeyPress
        Clas_Main.SomenteInteger(e.KeyChar, sender, False)
    End Sub

    Private Sub btLimparTipoGeometriaCabo_Click(sender As Object, e As EventArgs) Handles btLimparTipoGeometriaCabo.Click
        ' The hidden id, the typed code and its description are cleared. Focus returns so a new
        ' code can be entered or searched with F3.
        txtIdTcabogeom.Clear()
        txtCodIdTcabogeom.Clear()
        txtDescrTcabogeom.Clear()
        txtCodIdTcabogeom.Focus()
    End Sub

    ''' <summary>
    ''' This is the same three-box reset as the geometry group above, applied to the cable formation
    ''' group. Each Limpar handler that follows repeats it for its own group.
    ''' </summary>
    Private Sub btLimparTipoFormacaoCabo_Click(sender As Object, e As EventArgs) Handles btLimparTipoFormacaoCabo.Click
        txtIdTcabofor.Clear()
        txtCodIdTcabofor.Clear()
        txtDescrTcabofor.Clear()
        txtCodIdTcabofor.Focus()
    End Sub

    Private Sub btLimparTipoBitolaFase1_Click(sender As Object, e As EventArgs) Handles btLimparTipoBitolaFase1.Click
        txtIdTcabobit_1.Clear()
        txtCodIdTcabobit_1.Clear()
        txtDescrTcabobit_1.Clear()
        txtCodIdTcabobit_1.Focus()
    End Sub

    Private Sub btLimparTipoBitolaFase2_Click(sender As Object, e As EventArgs) Handles btLimparTipoBitolaFase2.Click
        txtIdTcabobit_2.Clear()
        txtCodIdTcabobit_2.Clear()
        txtDescrTcabobit_2.Clear()
        txtCodIdTcabobit_2.Focus()
    End Sub

    Private Sub btLimparTipoBitolaFase3_Click(sender As Object, e As EventArgs) Handles btLimparTipoBitolaFase3.Click
        txtIdTcabobit_3.Clear()
        txtCodIdTcabobit_3.Clear()
        txtDescrTcabobit_3.Clear()
        txtCodIdTcabobit_3.Focus()
    End Sub

    Private Sub btLimparTipoBitolaNeutro_Click(sender As Object, e As EventArgs) Handles btLimparTipoBitolaNeutro.Click
        txtIdTcabobit_neu.Clear()
        txtCodIdTcabobit_neu.Clear()
        txtDescrTcabobit_neu.Clear()
        txtCodIdTcabobit_neu.Focus()
    End Sub

    Private Sub btLimparTipoMaterialFase1_Click(sender As Object, e As EventArgs) Handles btLimparTipoMaterialFase1.Click
        txtIdTcabomat_1.Clear()
        txtCodIdTcabomat_1.Clear()
        txtDescrTcabomat_1.Clear()
        txtCodIdTcabomat_1.Focus()
    End Sub

    Private Sub btLimparTipoMaterialFase2_Click(sender As Object, e As EventArgs) Handles btLimparTipoMaterialFase2.Click
        txtIdTcabomat_2.Clear()
        txtCodIdTcabomat_2.Clear()
        txtDescrTcabomat_2.Clear()
        txtCodIdTcabomat_2.Focus()
    End Sub

    Private Sub btLimparTipoMaterialFase3_Click(sender As Object, e As EventArgs) Handles btLimparTipoMaterialFase3.Click
        txtIdTcabomat_3.Clear()
        txtCodIdTcabomat_3.Clear()
        txtDescrTcabomat_3.Clear()
        txtCodIdTcabomat_3.Focus()
    End Sub

    Private Sub btLimparTipoMaterialNeutro_Click(sender As Object, e As EventArgs) Handles btLimparTipoMaterialNeutro.Click
        txtIdTcabomat_neu.Clear()
        txtCodIdTcabomat_neu.Clear()
        txtDescrTcabomat_neu.Clear()
        txtCodIdTcabomat_neu.Focus()
    End Sub

    Private Sub btLimparTipoIsolacaoFase1_Click(sender As Object, e As EventArgs) Handles btLimparTipoIsolacaoFase1.Click
        txtIdTcaboiso_1.Clear()
        txtCodIdTcaboiso_1.Clear()
        txtDescrTcaboiso_1.Clear()
        txtCodIdTcaboiso_1.Focus()
    End Sub

    Private Sub btLimparTipoIsolacaoFase2_Click(sender As Object, e As EventArgs) Handles btLimparTipoIsolacaoFase2.Click
        txtIdTcaboiso_2.Clear()
        txtCodIdTcaboiso_2.Clear()
        txtDescrTcaboiso_2.Clear()
        txtCodIdTcaboiso_2.Focus()
    End Sub

    Private Sub btLimparTipoIsolacaoFase3_Click(sender As Object, e As EventArgs) Handles btLimparTipoIsolacaoFase3.Click
        txtIdTcaboiso_3.Clear()
        txtCodIdTcaboiso_3.Clear()
        txtDescrTcaboiso_3.Clear()
        txtCodIdTcaboiso_3.Focus()
    End Sub

    Private Sub btLimparTipoIsolacaoNeutro_Click(sender As Object, e As EventArgs) Handles btLimparTipoIsolacaoNeutro.Click
        txtIdTcaboiso_neu.Clear()
        txtCodIdTcaboiso_neu.Clear()
        txtDescrTcaboiso_neu.Clear()
        txtCodIdTcaboiso_neu.Focus()
    End Sub

#Region "Com Codigo validado"

#Region "Tipo de Geometria do Cabo"
    ''' <summary>
    ''' This follows the same F3/Enter pattern as the record code. F3 opens the geometry type search
    ''' with the name of this group's lookup method, Enter looks up the typed code directly, and an
    ''' empty code is ignored.
    ''' </summary>
    Private Sub txtCodIdTcabogeom_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabogeom.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoGeometriaCabo(Me, "LocalizarTipoGeometriaCabo", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabogeom.Text <> "" Then
                LocalizarTipoGeometriaCabo(txtCodIdTcabogeom.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Formação do Cabo"
    Private Sub txtCodIdTcabofor_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabofor.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoFormacaoCabo(Me, "LocalizarTipoFormacaoCabo", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabofor.Text <> "" Then
                LocalizarTipoFormacaoCabo(txtCodIdTcabofor.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Bitola da Fase 1"
    ''' <summary>
    ''' The three phase gauges and the neutral gauge all open PesquisarTipoBitolaFase. Only the
    ''' method name passed differs, and it names the Localizar method for this field's own group.
    ''' </summary>
    Private Sub txtCodIdTcabobit_1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabobit_1.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoBitolaFase(Me, "LocalizarTipoBitolaFase1", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabobit_1.Text <> "" Then
                LocalizarTipoBitolaFase1(txtCodIdTcabobit_1.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Bitola da Fase 2"
    Private Sub txtCodIdTcabobit_2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabobit_2.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoBitolaFase(Me, "LocalizarTipoBitolaFase2", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabobit_2.Text <> "" Then
                LocalizarTipoBitolaFase2(txtCodIdTcabobit_2.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Bitola da Fase 3"
    Private Sub txtCodIdTcabobit_3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabobit_3.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoBitolaFase(Me, "LocalizarTipoBitolaFase3", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabobit_3.Text <> "" Then
                LocalizarTipoBitolaFase3(txtCodIdTcabobit_3.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Bitola do Neutro"
    Private Sub txtCodIdTcabobit_neu_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabobit_neu.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoBitolaFase(Me, "LocalizarTipoBitolaNeutro", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabobit_neu.Text <> "" Then
                LocalizarTipoBitolaNeutro(txtCodIdTcabobit_neu.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Material da Fase 1"
    ''' <summary>
    ''' The material groups share PesquisarTipoMaterialFase in the same way, with a different method
    ''' name for each phase and for the neutral.
    ''' </summary>
    Private Sub txtCodIdTcabomat_1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabomat_1.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoMaterialFase(Me, "LocalizarTipoMaterialFase1", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabomat_1.Text <> "" Then
                LocalizarTipoMaterialFase1(txtCodIdTcabomat_1.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Material da Fase 2"
    Private Sub txtCodIdTcabomat_2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabomat_2.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoMaterialFase(Me, "LocalizarTipoMaterialFase2", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabomat_2.Text <> "" Then
                LocalizarTipoMaterialFase2(txtCodIdTcabomat_2.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Material da Fase 3"
    Private Sub txtCodIdTcabomat_3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabomat_3.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoMaterialFase(Me, "LocalizarTipoMaterialFase3", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabomat_3.Text <> "" Then
                LocalizarTipoMaterialFase3(txtCodIdTcabomat_3.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Material do Neutro"
    Private Sub txtCodIdTcabomat_neu_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcabomat_neu.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoMaterialFase(Me, "LocalizarTipoMaterialNeutro", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcabomat_neu.Text <> "" Then
                LocalizarTipoMaterialNeutro(txtCodIdTcabomat_neu.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Isolação da Fase 1"
    ''' <summary>
    ''' The insulation groups share PesquisarTipoIsolacaoFase, with a different method name for each
    ''' phase and for the neutral.
    ''' </summary>
    Private Sub txtCodIdTcaboiso_1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcaboiso_1.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoIsolacaoFase(Me, "LocalizarTipoIsolacaoFase1", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcaboiso_1.Text <> "" Then
                LocalizarTipoIsolacaoFase1(txtCodIdTcaboiso_1.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Isolação da Fase 2"
    Private Sub txtCodIdTcaboiso_2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcaboiso_2.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoIsolacaoFase(Me, "LocalizarTipoIsolacaoFase2", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcaboiso_2.Text <> "" Then
                LocalizarTipoIsolacaoFase2(txtCodIdTcaboiso_2.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Isolação da Fase 3"
    Private Sub txtCodIdTcaboiso_3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcaboiso_3.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoIsolacaoFase(Me, "LocalizarTipoIsolacaoFase3", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcaboiso_3.Text <> "" Then
                LocalizarTipoIsolacaoFase3(txtCodIdTcaboiso_3.Text)
            End If
        End If

    End Sub
#End Region

#Region "Tipo de Isolação do Neutro"
    Private Sub txtCodIdTcaboiso_neu_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTcaboiso_neu.KeyDown

        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTipoIsolacaoFase(Me, "LocalizarTipoIsolacaoNeutro", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTcaboiso_neu.Text <> "" Then
                LocalizarTipoIsolacaoNeutro(txtCodIdTcaboiso_neu.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' The search button opens the same search as F3 does in the neutral insulation code box, with
    ''' the same method name.
    ''' </summary>
    Private Sub btLocalizarTipoIsolacaoNeutro_Click(sender As Object, e As EventArgs) Handles btLocalizarTipoIsolacaoNeutro.Click
        modPesquisa.PesquisarTipoIsolacaoFase(Me, "LocalizarTipoIsolacaoNeutro", "")
    End Sub
#End Region

    ''' <summary>
    ''' Looks up one insulation type by code and fills the neutral insulation trio, which Salvar
    ''' later writes to id_tcaboiso_neu, iso_neu and ds_tcaboiso_neu. Unlike the event handlers it
    ''' is Public, so code outside the form can call it. Its name matches the string passed to the
    ''' search.
    ''' </summary>
    Public Sub LocalizarTipoIsolacaoNeutro(ByVal idcodigo As String)
        ' The type table lives in the BD_Dda_Nss database, not in the BD_Bdgd database that Salvar
        ' writes to. The code passes through Set_String_MySql before it goes between the quotes.
        Dim Sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tcaboiso` where `cod_id` = '" & Clas_Main.Set_String_MySql(idcodigo, True) & "'"

        Dim RR As New ADODB.Recordset

        ' If Query_Consult returns False, none of the three boxes is touched.
        If Clas_MySQL.Query_Consult(Sql, RR, True, True) Then
            ' When nothing matches, the id and description are cleared, the typed code stays and
            ' no message is shown.
            If RR.RecordCount > 0 Then
                ' When there are one or more matches, the row the recordset is positioned on is
                ' used. Its id goes through Set_String_MySql with False, while the code and
                ' description go through ValidarCampo with an empty default.
                txtIdTcaboiso_neu.Text = Clas_Main.Set_String_MySql(RR.Fields("id").Value, False)

                ' The stored cod_id replaces what the user typed, so the box shows the code
                ' exactly as the table holds it.
                txtCodIdTcaboiso_neu.Text = Clas_Main.ValidarCampo(RR.Fields("cod_id"), "")

                txtDescrTcaboiso_neu.Text = Clas_Main.ValidarCampo(RR.Fields("descr"), "")
            Else
                txtIdTcaboiso_neu.Clear()
                txtDescrTcaboiso_neu.Clear()
            End If
        End If
    End Sub
#End Region


End Class
