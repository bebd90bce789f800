' Handles this form's lookup, delete and close actions. Each lookup button passes the form and the
' name of one of its public Localizar methods to a Pesquisar routine. Those methods query a table
' by cod_id and copy the matching row into the related text boxes, or clear them when nothing
' matches. Deleting removes the row whose numeric id is in txtId from the table named by the field
' tabela, then clears the whole form. In the code box, F3 opens the search and Enter looks up the
' typed code.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head

Partial Public Class frmCadastroCircuitoMediaTensao
    Inherits System.Windows.Forms.Form

    'variável da tabela do objeto

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The string names the public LocalizarBarramento method below, so keep the two in step when
    ''' renaming either.
    ''' </summary>
    Private Sub btLocalizaBarramento_Click(sender As Object, e As EventArgs) Handles btLocalizaBarramento.Click
        PesquisarBarramento(Me, "LocalizarBarramento", "")
    End Sub

    ''' <summary>
    ''' Fills the busbar id and code from the row whose cod_id matches. If the query finds no row,
    ''' the id is cleared and only the typed code remains.
    ''' </summary>
    Public Sub LocalizarBarramento(ByVal idcodigo As String)
        Dim cSql As String
        Dim tRs As New ADODB.Recordset

        ' Backslashes are doubled before quotes so the code stays one quoted literal; for example
        ' a\b'c is sent as 'a\\b''c'.
        cSql = "select * from " & Integracao.BD_Bdgd & ".`bar` " &
               "where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        ' When the query itself fails, the boxes keep whatever they held; only an empty result
        ' clears them.
        If Query_Consult(cSql, tRs, True, True) Then
            If tRs.RecordCount > 0 Then
                txtIdBar.Text = Set_String_MySql(tRs!id.Value, False)
                txtCodidBar.Text = ValidarCampo(tRs!cod_id, "")
            Else
                txtIdBar.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub

    ''' <summary>
    ''' Follows the same pattern as LocalizarBarramento but uses the sub table and also fills the
    ''' name. On no match, the id and name are cleared while the typed code stays.
    ''' </summary>
    Public Sub LocalizarSubestacao(ByVal idCodigo As String)
        Dim cSql As String
        Dim tRs As New ADODB.Recordset

        cSql = "select * from " & Integracao.BD_Bdgd & ".`sub` " &
               "where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(cSql, tRs, True, True) Then
            If tRs.RecordCount > 0 Then
                txtIdSub.Text = Set_String_MySql(tRs!id.Value, False)
                txtCodIdSub.Text = ValidarCampo(tRs!cod_id, "")
                txtNomSub.Text = ValidarCampo(tRs!nom, "")
            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaTensao.Click
        PesquisarTensao(Me, "LocalizarTensao", "")
    End Sub

    Public Sub LocalizarTensao(ByVal idCodigo As String)
        Dim cSql As String
        Dim tRs As New ADODB.Recordset

        ' Unlike the other lookups, this reads tten from the BD_Dda_Nss database rather than
        ' BD_Bdgd.
        cSql = "select * from " & Integracao.BD_Dda_Nss & ".`tten` " &
               "where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(cSql, tRs, True, True) Then
            If tRs.RecordCount > 0 Then
                txtIdTten.Text = Set_String_MySql(tRs!id.Value, False)
                txtCodIdTten.Text = ValidarCampo(tRs!cod_id, "")
                txtTenTten.Text = ValidarCampo(tRs!ten, "")
                txtDescrTten.Text = ValidarCampo(tRs!descr, "")
            Else
                ' Clearing id, ten and descr stops values from an earlier match from showing next
                ' to a code that found nothing.
                txtIdTten.Clear()
                txtTenTten.Clear()
                txtDescrTten.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTransfSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaTransfSubestacao.Click
        PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
    End Sub

    ''' <summary>
    ''' Looks up untrs by cod_id and fills only the id and code boxes.
    ''' </summary>
    Public Sub LocalizarTransformadoraSubestacao(ByVal idcodigo As String)
        Dim cSql As String
        Dim tRs As New ADODB.Recordset

        cSql = "select * from " & Integracao.BD_Bdgd & ".`untrs` " &
               "where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(cSql, tRs, True, True) Then
            If tRs.RecordCount > 0 Then
                txtIdUntrs.Text = Set_String_MySql(tRs!id.Value, False)
                txtCodIdUntrs.Text = ValidarCampo(tRs!cod_id, "")
            Else
                txtIdUntrs.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    Private Sub Excluir()
        ' An empty id means no record is loaded, so the button does nothing and does not ask for
        ' confirmation.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?",
                           vbQuestion + vbYesNo, "Exclusão") = vbYes Then

                Dim cSql As String
                Dim i As Integer
                Dim idRegistro As Long

                ' A non-numeric id skips the DELETE, but the form is still cleared below. For id
                ' 42 the statement ends WHERE `id` = 42, unquoted because the value is a Long.
                If Long.TryParse(txtId.Text, idRegistro) Then
                    cSql = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & idRegistro.ToString()
                    Call Execute(cSql, True, True, i)
                End If

                'Limpar tela
                Call Form_Clear(Me)
                ' Focus returns to the code box so the next record can be typed at once.
                Call txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        PesquisarMediaTensao(Me, "Localizar", "")
    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If (e.KeyCode = Keys.F3) Then
            ' SuppressKeyPress keeps F3 and Enter from reaching the text box as input.
            e.SuppressKeyPress = True
            PesquisarMediaTensao(Me, "Localizar", "")
        End If

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            ' With a blank code, Enter does nothing beyond swallowing the key.
            If Not txtCod_id.Text = "" Then Call Localizar(txtCod_id.Text)
        End If
    End Sub

End Class
