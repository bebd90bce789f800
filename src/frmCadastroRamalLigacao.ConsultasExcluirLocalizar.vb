' Fills the lookup fields of the branch-connection form from related records, deletes the current
' record, and handles the search keys on its code box. Each lookup button calls a Pesquisar helper
' with this form and, as a string, the name of the matching Localizar method. Each Localizar
' method takes a code, selects the rows whose `cod_id` equals it, and copies the first row's `id`,
' `cod_id` and any descriptive columns into that group's text boxes. When nothing matches, it
' clears the same boxes instead. Deletion uses `txtId` and `Me.tabela`, then resets the whole form
' through `Form_Clear`.
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Main
Imports Falcon_Sup.Mod_Head


Partial Public Class frmCadastroRamalLigacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the form without saving or checking for pending edits.
    ''' </summary>
    Private Sub btFechar_Click(sender As Object, e As System.EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the search for the first notable point. The method name passed as text is what ties
    ''' this button to LocalizarPontoNotavel1 below.
    ''' </summary>
    Private Sub btLocalizaPontoNotavel1_Click(sender As Object, e As EventArgs) Handles btLocalizaPontoNotavel1.Click
        PesquisarPontoNotavel(Me, "LocalizarPontoNotavel1", "")
    End Sub

    ''' <summary>
    ''' Looks up a notable point by its code and fills only the `_1` boxes, so it never disturbs the
    ''' second point's boxes.
    ''' </summary>
    Sub LocalizarPontoNotavel1(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        ' Backslashes are doubled first and single quotes second, so the typed code stays inside
        ' one MySQL string literal. For example, O'Neil becomes 'O''Neil', and ab\ becomes 'ab\\',
        ' so the closing quote is not escaped.
        sSQL = "select * from " & Integracao.BD_Bdgd & ".`ponnot` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        ' The boxes change only when Query_Consult returns True. Otherwise they keep what they
        ' showed before.
        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                ' With no match, the id is cleared and the typed code stays. With
                ' several matches, only the first row is shown.
                If oRst.RecordCount > 0 Then
                    ' The id goes through Set_String_MySql while the code goes through
                    ' ValidarCampo, which receives the Field object itself rather than its Value.
                    txtIdPonnot_1.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdPonnot_1.Text = ValidarCampo(.Fields("cod_id"), "")
                Else
                    txtIdPonnot_1.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaPontoNotavel2_Click(sender As Object, e As EventArgs) Handles btLocalizaPontoNotavel2.Click
        PesquisarPontoNotavel(Me, "LocalizarPontoNotavel2", "")
    End Sub

    ''' <summary>
    ''' Mirrors LocalizarPontoNotavel1 but writes to the `_2` boxes. This lets the form hold two
    ''' different notable points at once.
    ''' </summary>
    Sub LocalizarPontoNotavel2(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Bdgd & ".`ponnot` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdPonnot_2.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdPonnot_2.Text = ValidarCampo(.Fields("cod_id"), "")
                Else
                    txtIdPonnot_2.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaTransformadoraDistribuicao_Click(sender As Object, e As EventArgs) Handles btLocalizaTransformadoraDistribuicao.Click
        PesquisarTransformadoraDistribuicao(Me, "LocalizarTransformadoraDistribuicao", "")
    End Sub

    ''' <summary>
    ''' Same lookup pattern against the `untrd` table, filling the `Untrd` id and code boxes.
    ''' </summary>
    Sub LocalizarTransformadoraDistribuicao(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Bdgd & ".`untrd` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdUntrd.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdUntrd.Text = ValidarCampo(.Fields("cod_id"), "")
                Else
                    txtIdUntrd.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaTransformadoraSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaTransformadoraSubestacao.Click
        PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
    End Sub

    ''' <summary>
    ''' Same lookup pattern against the `untrs` table, filling the `Untrs` id and code boxes.
    ''' </summary>
    Sub LocalizarTransformadoraSubestacao(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Bdgd & ".`untrs` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdUntrs.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdUntrs.Text = ValidarCampo(.Fields("cod_id"), "")
                Else
                    txtIdUntrs.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaMediaTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaMediaTensao.Click
        PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
    End Sub

    ''' <summary>
    ''' Lookup against `ctmt`. Besides id and code, it also copies the `nom` column.
    ''' </summary>
    Sub LocalizarMediaTensao(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Bdgd & ".`ctmt` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdCtmt.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdCtmt.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtNomCtmt.Text = ValidarCampo(.Fields("nom"), "")
                Else
                    ' Both id and name are cleared, so a failed lookup does not leave a name
                    ' belonging to an earlier match beside the new code.
                    txtIdCtmt.Clear()
                    txtNomCtmt.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaFasesConexao_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao.Click
        PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub

    Sub LocalizarFasesConexao(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        ' This table is read from the schema in Integracao.BD_Dda_Nss, not BD_Bdgd. The same holds
        ' for `tare`, `tpos` and `tsitcont` below.
        sSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdTfascon.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdTfascon.Text = ValidarCampo(.Fields("cod_id"), "")
                    ' The wire count and phases are shown as read. On no match, all three derived
                    ' boxes are cleared together.
                    txtQuant_fiosTfascon.Text = ValidarCampo(.Fields("quant_fios"), "")
                    txtFasesTfascon.Text = ValidarCampo(.Fields("fases"), "")
                Else
                    txtIdTfascon.Clear()
                    txtQuant_fiosTfascon.Clear()
                    txtFasesTfascon.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub

    ''' <summary>
    ''' Lookup against `sub`, filling id, code and `nom`.
    ''' </summary>
    Sub LocalizarSubestacao(ByVal idCodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & idCodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdSub.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdSub.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtNomSub.Text = ValidarCampo(.Fields("nom"), "")
                Else
                    txtIdSub.Clear()
                    txtNomSub.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaConjunto_Click(sender As Object, e As EventArgs) Handles btLocalizaConjunto.Click
        PesquisarConjunto1(Me, "LocalizarConjunto", "")
    End Sub

    ''' <summary>
    ''' Lookup against `conj`. Unlike the other lookups, it reads `cod_id` through Set_String_MySql
    ''' and `nom` through Value.ToString instead of ValidarCampo.
    ''' </summary>
    Sub LocalizarConjunto(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Bdgd & ".`conj` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdConj.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdConj.Text = Set_String_MySql(.Fields("cod_id").Value, False)
                    txtNomConj.Text = .Fields("nom").Value.ToString
                    ' The two checkboxes take the raw `sist_inte` and `sist_subt` values directly,
                    ' relying on Visual Basic's implicit conversion to Boolean.
                    chkSist_inteConj.Checked = .Fields("sist_inte").Value
                    chkSist_subtConj.Checked = .Fields("sist_subt").Value
                Else
                    txtIdConj.Clear()
                    txtNomConj.Clear()
                    ' Both flags are reset to False on no match, so earlier flags are not kept
                    ' next to an unmatched code.
                    chkSist_inteConj.Checked = False
                    chkSist_subtConj.Checked = False
                End If
            End With
        End If

    End Sub

    Private Sub btLocalizaAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLocalizaAreaLocalizacao.Click
        PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
    End Sub

    ''' <summary>
    ''' Lookup against `tare`, filling id, code and `descr`.
    ''' </summary>
    Sub LocalizarAreaLocalizacao(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tare` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdTare.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdTare.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtDescrTare.Text = ValidarCampo(.Fields("descr"), "")
                Else
                    txtIdTare.Clear()
                    txtDescrTare.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaPosse_Click(sender As Object, e As EventArgs) Handles btLocalizaPosse.Click
        PesquisarPosse(Me, "LocalizarPosse", "")
    End Sub

    ''' <summary>
    ''' Lookup against `tpos`, filling id, code and `descr`.
    ''' </summary>
    Sub LocalizarPosse(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tpos` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdTpos.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdTpos.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtDescrTpos.Text = ValidarCampo(.Fields("descr"), "")
                Else
                    txtIdTpos.Clear()
                    txtDescrTpos.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizarSegmentoCondutor_Click(sender As Object, e As EventArgs) Handles btLocalizarSegmentoCondutor.Click
        PesquisarSegmentoCondutor(Me, "LocalizarSegmentoCondutor", "")
    End Sub

    ''' <summary>
    ''' Lookup against `segcon`, filling only the id and code boxes.
    ''' </summary>
    Sub LocalizarSegmentoCondutor(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Bdgd & ".`segcon` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdSegcon.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdSegcon.Text = ValidarCampo(.Fields("cod_id"), "")
                Else
                    txtIdSegcon.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaSituacaoContabil_fas_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoContabil_fas.Click
        ' The `_fas` and `_neu` buttons open the same search. Only the callback name differs,
        ' which decides which set of boxes receives the chosen record.
        PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil_fas", "")
    End Sub

    ''' <summary>
    ''' Reads `tsitcont` and fills the `_fas` boxes.
    ''' </summary>
    Sub LocalizarSituacaoContabil_fas(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdTsitcont_fas.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdTsitcont_fas.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtDescrTsitcont_fas.Text = ValidarCampo(.Fields("descr"), "")
                Else
                    txtIdTsitcont_fas.Clear()
                    txtDescrTsitcont_fas.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btLocalizaSituacaoContabil_neu_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoContabil_neu.Click
        PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil_neu", "")
    End Sub

    ''' <summary>
    ''' Same query as LocalizarSituacaoContabil_fas, but it writes to the `_neu` boxes, so the two
    ''' accounting situations are held separately.
    ''' </summary>
    Sub LocalizarSituacaoContabil_neu(ByVal idcodigo As String)
        Dim sSQL As String
        Dim oRst As New ADODB.Recordset

        sSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & idcodigo.Replace("\", "\\").Replace("'", "''") & "'"

        If Query_Consult(sSQL, oRst, True, True) Then
            With oRst
                If oRst.RecordCount > 0 Then
                    txtIdTsitcont_neu.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdTsitcont_neu.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtDescrTsitcont_neu.Text = ValidarCampo(.Fields("descr"), "")
                Else
                    txtIdTsitcont_neu.Clear()
                    txtDescrTsitcont_neu.Clear()
                End If
            End With
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    ''' <summary>
    ''' Deletes the record whose id is shown in `txtId` from the table named by `Me.tabela`, after a
    ''' Yes/No confirmation.
    ''' </summary>
    Private Sub Excluir()
        Dim ssql As String

        ' The id is joined into the statement without quotes, so deletion goes ahead only when
        ' `txtId` is non-empty and numeric. An empty box or text such as "abc" returns without any
        ' prompt.
        If txtId.Text.Length > 0 AndAlso IsNumeric(txtId.Text) Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = vbYes Then
                ' For example, `txtId` = 42 gives DELETE FROM <BD_Bdgd schema>.`<tabela>` WHERE
                ' `id` = 42.
                ssql = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & Me.tabela & "` WHERE `id` = " & txtId.Text
                ' Execute's result is not checked. The form is cleared and focus returns to the
                ' code box right after the call, whatever the call reports.
                Execute(ssql, True, True, 0)
                Form_Clear(Me)
                Me.txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' Opens the branch-connection search with Localizar as the callback name. F3 in the code
        ' box does the same.
        PesquisarRamalLigacao(Me, "Localizar", "")
    End Sub

    ''' <summary>
    ''' F3 and Enter are the only keys handled. Any other key reaches the text box unchanged.
    ''' </summary>
    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If (e.KeyCode = Keys.F3) Then
            ' SuppressKeyPress stops the key from also reaching the text box as a keystroke.
            e.SuppressKeyPress = True
            PesquisarRamalLigacao(Me, "Localizar", "")
        End If

        If (e.KeyCode = Keys.Enter) Then
            e.SuppressKeyPress = True

            ' Enter looks up the typed code directly through Localizar without opening the search.
            ' An empty box does nothing.
            If Not txtCod_id.Text = "" Then Localizar(txtCod_id.Text)
        End If
    End Sub

End Class
