' Edits one record of a table named by the form's tabela field, in the database named by
' Integracao.BD_Bdgd, and wires up the keyboard handling and lookup helpers around it. Salvar
' checks the required boxes, then builds a single INSERT or UPDATE statement from every box and
' check box and runs it through Execute. The txtId box is the shared state that picks between the
' two: it is empty for a new record, and it is filled with the new id after the first successful
' insert. Each lookup field pairs a visible code box with hidden id and description boxes, which
' the Limpar buttons clear as a group. Form-level Ctrl and Escape shortcuts only press the
' matching toolbar buttons.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Hand
Partial Public Class frmCadastroCircuitoMediaTensao
    Inherits System.Windows.Forms.Form

    Private Sub Salvar()
        ' Only these boxes are passed to TestarCampos, so only they count as required. The hidden
        ' id boxes, the description boxes, txtCodIdUntrs and txtDescr are left out and can be
        ' saved empty. A new mandatory column needs its box added here as well as in the SQL
        ' below.
        Dim controls() As Control = { _
                                     txtCod_id, txtNom, _
                                     txtCodidBar, _
                                     txtCodIdSub, _
                                     txtPac, _
                                     txtCodIdTten, txtTen_ope, _
                                     txtDist, _
                                     txtEnes_01, txtEnes_02, txtEnes_03, txtEnes_04, txtEnes_05, txtEnes_06, txtEnes_07, txtEnes_08, txtEnes_09, txtEnes_10, txtEnes_11, txtEnes_12, _
                                     txtPerd_a3a, txtPerd_a4, txtPerd_b, txtPerd_med, txtPerd_a3a_a4, txtPerd_a3a_b, txtPerd_a4_a3a, txtPerd_a4_b, txtPerd_b_a3a, txtPerd_b_a4, _
                                     txtPntmt_01, txtPntmt_02, txtPntmt_03, txtPntmt_04, txtPntmt_05, txtPntmt_06, txtPntmt_07, txtPntmt_08, txtPntmt_09, txtPntmt_10, txtPntmt_11, txtPntmt_12, _
                                     txtPntbt_01, txtPntbt_02, txtPntbt_03, txtPntbt_04, txtPntbt_05, txtPntbt_06, txtPntbt_07, txtPntbt_08, txtPntbt_09, txtPntbt_10, txtPntbt_11, txtPntbt_12 _
                                    }
        ' A non-empty message means at least one listed box failed the check. The message is shown
        ' and nothing is written.
        Dim strMsg As String = TestarCampos(controls)
        If strMsg.Length > 0 Then
            MsgBox(strMsg, vbExclamation, "Atenção")
        Else
            ' Both statements use MySQL's "SET column=value" form, so the column list below is
            ' built once for insert and update alike. With txtId empty the result is "insert into
            ' <db>.`<tabela>` set `cod_id`='...',...,`descr`='...'". With an id, the prefix is
            ' swapped and a where clause is appended at the end.
            Dim sql As String = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
            ' A non-empty txtId means the record already exists in the table, either loaded
            ' earlier or saved once already.
            If txtId.Text.Length > 0 Then
                sql = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
            End If
            ' Text columns are wrapped in single quotes around Set_String_MySql(..., True).
            ' Numeric columns further down go through Set_Double_MySql with no quotes. Every
            ' assignment ends in a comma except the last one (descr).
            sql = sql & "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
            sql = sql & "`nom`='" & Set_String_MySql(txtNom.Text, True) & "',"
            ' The numeric id column comes from the hidden txtIdBar, while barr takes the code the
            ' user sees in txtCodidBar. btLimparBarramento clears both together, so they stay in
            ' step.
            sql = sql & "`id_bar`=" & Set_Double_MySql(txtIdBar.Text) & ","
            sql = sql & "`barr`='" & Set_String_MySql(txtCodidBar.Text, True) & "',"
            ' The substation uses the same pairing: id_sub from the hidden txtIdSub, the code from
            ' txtCodIdSub, and its name from txtNomSub.
            sql = sql & "`id_sub`=" & Set_Double_MySql(txtIdSub.Text) & ","
            sql = sql & "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
            sql = sql & "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"
            sql = sql & "`pac`='" & Set_String_MySql(txtPac.Text, True) & "',"
            ' The voltage lookup fills four columns from four boxes: the hidden id, the code, the
            ' value and the description.
            sql = sql & "`id_tten`=" & Set_Double_MySql(txtIdTten.Text) & ","
            sql = sql & "`ten_nom`='" & Set_String_MySql(txtCodIdTten.Text, True) & "',"
            sql = sql & "`ten_tten`=" & Set_Double_MySql(txtTenTten.Text) & ","
            sql = sql & "`ds_tten`='" & Set_String_MySql(txtDescrTten.Text, True) & "',"
            sql = sql & "`ten_ope`=" & Set_Double_MySql(txtTen_ope.Text) & ","
            ' VB turns the Boolean into the text True or False when it is concatenated. MySQL
            ' reads those words as 1 and 0, so no quotes are used.
            sql = sql & "`atip` = " & chkAtip.Checked & ","
            sql = sql & "`reconfig` = " & chkReconfig.Checked & ","
            sql = sql & "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
            ' id_untrs and uni_tr_s come from the transformer lookup pair. txtCodIdUntrs is not in
            ' the required list, so both can be saved empty.
            sql = sql & "`id_untrs`=" & Set_Double_MySql(txtIdUntrs.Text) & ","
            sql = sql & "`uni_tr_s`='" & Set_String_MySql(txtCodIdUntrs.Text, True) & "',"
            ' enes_01 to enes_12 map one to one onto the twelve numbered boxes. The same
            ' one-to-one pattern applies to the perd, pntmt and pntbt groups below.
            sql = sql & "`enes_01`=" & Set_Double_MySql(txtEnes_01.Text) & ","
            sql = sql & "`enes_02`=" & Set_Double_MySql(txtEnes_02.Text) & ","
            sql = sql & "`enes_03`=" & Set_Double_MySql(txtEnes_03.Text) & ","
            sql = sql & "`enes_04`=" & Set_Double_MySql(txtEnes_04.Text) & ","
            sql = sql & "`enes_05`=" & Set_Double_MySql(txtEnes_05.Text) & ","
            sql = sql & "`enes_06`=" & Set_Double_MySql(txtEnes_06.Text) & ","
            sql = sql & "`enes_07`=" & Set_Double_MySql(txtEnes_07.Text) & ","
            sql = sql & "`enes_08`=" & Set_Double_MySql(txtEnes_08.Text) & ","
            sql = sql & "`enes_09`=" & Set_Double_MySql(txtEnes_09.Text) & ","
            sql = sql & "`enes_10`=" & Set_Double_MySql(txtEnes_10.Text) & ","
            sql = sql & "`enes_11`=" & Set_Double_MySql(txtEnes_11.Text) & ","
            sql = sql & "`enes_12`=" & Set_Double_MySql(txtEnes_12.Text) & ","
            sql = sql & "`perd_a3a`=" & Set_Double_MySql(txtPerd_a3a.Text) & ","
            sql = sql & "`perd_a4`=" & Set_Double_MySql(txtPerd_a4.Text) & ","
            sql = sql & "`perd_b`=" & Set_Double_MySql(txtPerd_b.Text) & ","
            sql = sql & "`perd_med`=" & Set_Double_MySql(txtPerd_med.Text) & ","
            sql = sql & "`perd_a3a_a4`=" & Set_Double_MySql(txtPerd_a3a_a4.Text) & ","
            sql = sql & "`perd_a3a_b`=" & Set_Double_MySql(txtPerd_a3a_b.Text) & ","
            sql = sql & "`perd_a4_a3a`=" & Set_Double_MySql(txtPerd_a4_a3a.Text) & ","
            sql = sql & "`perd_a4_b`=" & Set_Double_MySql(txtPerd_a4_b.Text) & ","
            sql = sql & "`perd_b_a3a`=" & Set_Double_MySql(txtPerd_b_a3a.Text) & ","
            sql = sql & "`perd_b_a4`=" & Set_Double_MySql(txtPerd_b_a4.Text) & ","
            sql = sql & "`pntmt_01`=" & Set_Double_MySql(txtPntmt_01.Text) & ","
            sql = sql & "`pntmt_02`=" & Set_Double_MySql(txtPntmt_02.Text) & ","
            sql = sql & "`pntmt_03`=" & Set_Double_MySql(txtPntmt_03.Text) & ","
            sql = sql & "`pntmt_04`=" & Set_Double_MySql(txtPntmt_04.Text) & ","
            sql = sql & "`pntmt_05`=" & Set_Double_MySql(txtPntmt_05.Text) & ","
            sql = sql & "`pntmt_06`=" & Set_Double_MySql(txtPntmt_06.Text) & ","
            sql = sql & "`pntmt_07`=" & Set_Double_MySql(txtPntmt_07.Text) & ","
            sql = sql & "`pntmt_08`=" & Set_Double_MySql(txtPntmt_08.Text) & ","
            sql = sql & "`pntmt_09`=" & Set_Double_MySql(txtPntmt_09.Text) & ","
            sql = sql & "`pntmt_10`=" & Set_Double_MySql(txtPntmt_10.Text) & ","
            sql = sql & "`pntmt_11`=" & Set_Double_MySql(txtPntmt_11.Text) & ","
            sql = sql & "`pntmt_12`=" & Set_Double_MySql(txtPntmt_12.Text) & ","
            sql = sql & "`pntbt_01`=" & Set_Double_MySql(txtPntbt_01.Text) & ","
            sql = sql & "`pntbt_02`=" & Set_Double_MySql(txtPntbt_02.Text) & ","
            sql = sql & "`pntbt_03`=" & Set_Double_MySql(txtPntbt_03.Text) & ","
            sql = sql & "`pntbt_04`=" & Set_Double_MySql(txtPntbt_04.Text) & ","
            sql = sql & "`pntbt_05`=" & Set_Double_MySql(txtPntbt_05.Text) & ","
            sql = sql & "`pntbt_06`=" & Set_Double_MySql(txtPntbt_06.Text) & ","
            sql = sql & "`pntbt_07`=" & Set_Double_MySql(txtPntbt_07.Text) & ","
            sql = sql & "`pntbt_08`=" & Set_Double_MySql(txtPntbt_08.Text) & ","
            sql = sql & "`pntbt_09`=" & Set_Double_MySql(txtPntbt_09.Text) & ","
            sql = sql & "`pntbt_10`=" & Set_Double_MySql(txtPntbt_10.Text) & ","
            sql = sql & "`pntbt_11`=" & Set_Double_MySql(txtPntbt_11.Text) & ","
            sql = sql & "`pntbt_12`=" & Set_Double_MySql(txtPntbt_12.Text) & ","
            ' This is the last assignment, so it carries no trailing comma. A new column added
            ' after it has to move the comma, or the statement becomes invalid.
            sql = sql & "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"
            ' The where clause is added only in update mode. Without it, an update would overwrite
            ' every row of the table.
            If txtId.Text.Length > 0 Then
                sql = sql & " where `id` =" & Set_Double_MySql(txtId.Text)
            End If
            ' The form reacts only when Execute returns True. On False it neither shows the
            ' success message nor records an id.
            If Execute(sql, True, True, 0) Then
                ' After an insert, the new id is written back into txtId. A second save then takes
                ' the update branch instead of inserting the same circuit again.
                If txtId.Text.Length = 0 Then txtId.Text = Get_Last_Insert_ID(tabela, "")
                MsgBox("Registro salvo com sucesso.", vbInformation, "Salvo.")
            End If
        End If
    End Sub

#Region "KeyPress"
    ''' <summary>
    ''' One handler serves every numeric box. Each keystroke goes to SomenteDouble together with the
    ''' box that raised it. A new numeric field has to be added to this Handles list to get the same
    ''' filtering.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnes_01.KeyPress, txtEnes_02.KeyPress, txtEnes_03.KeyPress, txtEnes_04.KeyPress, txtEnes_05.KeyPress, txtEnes_06.KeyPress, txtEnes_07.KeyPress, txtEnes_08.KeyPress, txtEnes_09.KeyPress, txtEnes_10.KeyPress, txtEnes_11.KeyPress, txtEnes_12.KeyPress, _
                                                                                                                                                txtPntmt_01.KeyPress, txtPntmt_02.KeyPress, txtPntmt_03.KeyPress, txtPntmt_04.KeyPress, txtPntmt_05.KeyPress, txtPntmt_06.KeyPress, txtPntmt_07.KeyPress, txtPntmt_08.KeyPress, txtPntmt_09.KeyPress, txtPntmt_10.KeyPress, txtPntmt_11.KeyPress, txtPntmt_12.KeyPress, _
                                                                                                                                                txtPntbt_01.KeyPress, txtPntbt_02.KeyPress, txtPntbt_03.KeyPress, txtPntbt_04.KeyPress, txtPntbt_05.KeyPress, txtPntbt_06.KeyPress, txtPntbt_07.KeyPress, txtPntbt_08.KeyPress, txtPntbt_09.KeyPress, txtPntbt_10.KeyPress, txtPntbt_11.KeyPress, txtPntbt_12.KeyPress, _
                                                                                                                                                txtPerd_a3a.KeyPress, txtPerd_b_a4.KeyPress, txtPerd_med.KeyPress, txtPerd_b_a3a.KeyPress, txtPerd_b.KeyPress, txtPerd_a4_b.KeyPress, txtPerd_a4.KeyPress, txtPerd_a3a_a4.KeyPress, txtPerd_a4_a3a.KeyPress, txtPerd_a3a_b.KeyPress, txtTen_ope.KeyPress
        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' F3 opens the busbar search and passes this form plus the method name "LocalizarBarramento".
    ''' Enter looks up the typed code directly. Suppressing the key stops it from reaching the text
    ''' box itself.
    ''' </summary>
    Private Sub txtCodidBar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodidBar.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarBarramento(Me, "LocalizarBarramento", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Enter on an empty code box is ignored, so no lookup runs with a blank key.
            If txtCodidBar.Text <> "" Then
                LocalizarBarramento(txtCodidBar.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same F3/Enter pattern for the substation code, resolved by LocalizarSubestacao.
    ''' </summary>
    Private Sub txtCodIdSub_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then
                LocalizarSubestacao(txtCodIdSub.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same F3/Enter pattern for the voltage code, resolved by LocalizarTensao.
    ''' </summary>
    Private Sub txtCodIdTten_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTensao(Me, "LocalizarTensao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTten.Text <> "" Then
                LocalizarTensao(txtCodIdTten.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same F3/Enter pattern for the transformer unit code, resolved by
    ''' LocalizarTransformadoraSubestacao.
    ''' </summary>
    Private Sub txtCodIdUntrs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdUntrs.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdUntrs.Text <> "" Then
                LocalizarTransformadoraSubestacao(txtCodIdUntrs.Text)
            End If
        End If
    End Sub
#End Region

#Region "Click"
    ''' <summary>
    ''' Clears the busbar code and its hidden id, then returns focus so the user can type or press
    ''' F3 again.
    ''' </summary>
    Private Sub btLimparBarramento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btLimparBarramento.Click
        txtIdBar.Clear()
        txtCodidBar.Clear()
        txtCodidBar.Focus()
    End Sub

    ''' <summary>
    ''' The substation name box is cleared along with the id and the code, so no name from the
    ''' previous choice is left behind.
    ''' </summary>
    Private Sub btLimparSubestacao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btLimparSubestacao.Click
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub

    ''' <summary>
    ''' All four voltage boxes are cleared, because Salvar writes each of them to its own column.
    ''' </summary>
    Private Sub btLimparTensao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btLimparTensao.Click
        txtIdTten.Clear()
        txtCodIdTten.Clear()
        txtTenTten.Clear()
        txtDescrTten.Clear()
        txtCodIdTten.Focus()
    End Sub

    ''' <summary>
    ''' Clears the transformer unit code and its hidden id, then returns focus to the code box.
    ''' </summary>
    Private Sub btLimparTransfSubestacao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btLimparTransfSubestacao.Click
        txtIdUntrs.Clear()
        txtCodIdUntrs.Clear()
        txtCodIdUntrs.Focus()
    End Sub
#End Region

#Region "KeyDown"
    ''' <summary>
    ''' Protocolos default dos formulários de cadastro do navegador
    ''' </summary>
    Private Sub frmCadastroCircuitoMediaTensao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' These shortcuts reach the form only if it receives key events before its child controls.
        ' Each one only presses the matching button, so the button's own Click handler does the
        ' work. For example, Ctrl+S runs whatever btSalvar is wired to.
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
        Else
            ' Escape without Ctrl presses the close button. Escape with Ctrl falls into the branch
            ' above and does nothing.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub
#End Region

    Private Sub frmCadastroCircuitoMediaTensao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The icon is copied from the owner form. The form must therefore be shown with an owner
        ' set, or Owner is Nothing and this line throws.
        Me.Icon = Owner.Icon
    End Sub
End Class
