' Lookup buttons on the unit registration form open a search through a Pesquisar helper, passing
' the form and a string that equals the name of the public Localizar method that fills the
' matching fields, so each method and its string must be renamed together. Each Localizar method
' takes a code, queries one table in the Integracao.BD_Dda_Nss schema by cod_id, and copies the
' found row's columns into text boxes. The three connection-phase lookups run the same query
' against tfascon and differ only in the suffix of the boxes they fill.
Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeTransformadoraDistribuicao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the form directly; nothing in this handler saves or checks pending edits first.
    ''' </summary>
    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click

        Me.Close()

    End Sub

    Private Sub btLocalizaFasesConexao_p_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao_p.Click

        ' The second argument must match the method name below exactly, including the _p suffix,
        ' or the wrong field set would be targeted.
        PesquisarFasesConexao(Me, "LocalizarFasesConexao_p", "")

    End Sub

    Public Sub LocalizarFasesConexao_p(ByVal idcodigo As String)

        ' Backslashes are doubled and single quotes doubled so the code stays inside the quoted
        ' MySQL literal; for example a\b'c becomes a\\b''c before being placed between the quotes.
        Dim sSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim Result As New ADODB.Recordset

        ' Query_Consult fills Result and returns whether it succeeded; the text boxes are touched
        ' only on success.
        If Query_Consult(sSQL, Result, True, True) Then
            ' When no row matches, the id and the copied details are cleared and only the typed
            ' code remains; when the query fails, they keep what they held. No message is shown here.
            If Result.RecordCount > 0 Then
                ' The id goes through Set_String_MySql on the raw Value, while the other columns
                ' pass the Field object to ValidarCampo with an empty default.
                Me.txtIdTfascon_p.Text = Set_String_MySql(Result.Fields("id").Value, False)
                ' The code box is overwritten with the stored cod_id, so after a hit it shows the
                ' database value rather than what was typed.
                Me.txtCodIdTfascon_p.Text = ValidarCampo(Result.Fields("cod_id"), "")
                Me.txtQuantFiosTfascon_p.Text = ValidarCampo(Result.Fields("quant_fios"), "")
                Me.txtFasesTfascon_p.Text = ValidarCampo(Result.Fields("fases"), "")
            Else
                Me.txtIdTfascon_p.Clear()
                Me.txtQuantFiosTfascon_p.Clear()
                Me.txtFasesTfascon_p.Clear()
            End If
        End If

    End Sub

    Private Sub btLocalizaFasesConexao_s_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao_s.Click

        PesquisarFasesConexao(Me, "LocalizarFasesConexao_s", "")

    End Sub

    Public Sub LocalizarFasesConexao_s(ByVal idcodigo As String)

        ' Same query as the _p lookup; only the _s boxes receive the result, so the three phase
        ' sets stay independent.
        Dim sSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim Result As New ADODB.Recordset

        If Query_Consult(sSQL, Result, True, True) Then
            If Result.RecordCount > 0 Then
                ' If more than one row shared the cod_id, only the first row the recordset is
                ' positioned on would be copied.
                Me.txtIdTfascon_s.Text = Set_String_MySql(Result.Fields("id").Value, False)
                Me.txtCodIdTfascon_s.Text = ValidarCampo(Result.Fields("cod_id"), "")
                Me.txtQuantFiosTfascon_s.Text = ValidarCampo(Result.Fields("quant_fios"), "")
                Me.txtFasesTfascon_s.Text = ValidarCampo(Result.Fields("fases"), "")
            Else
                Me.txtIdTfascon_s.Clear()
                Me.txtQuantFiosTfascon_s.Clear()
                Me.txtFasesTfascon_s.Clear()
            End If
        End If

    End Sub

    Private Sub btLocalizaFasesConexao_t_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao_t.Click

        PesquisarFasesConexao(Me, "LocalizarFasesConexao_t", "")

    End Sub

    Public Sub LocalizarFasesConexao_t(ByVal idcodigo As String)

        ' Identical to the _p and _s queries; the _t boxes are filled, following the same clearing
        ' rule on no match.
        Dim sSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim Result As New ADODB.Recordset

        If Query_Consult(sSQL, Result, True, True) Then
            If Result.RecordCount > 0 Then
                Me.txtIdTfascon_t.Text = Set_String_MySql(Result.Fields("id").Value, False)
                Me.txtCodIdTfascon_t.Text = ValidarCampo(Result.Fields("cod_id"), "")
                Me.txtQuantFiosTfascon_t.Text = ValidarCampo(Result.Fields("quant_fios"), "")
                Me.txtFasesTfascon_t.Text = ValidarCampo(Result.Fields("fases"), "")
            Else
                Me.txtIdTfascon_t.Clear()
                Me.txtQuantFiosTfascon_t.Clear()
                Me.txtFasesTfascon_t.Clear()
            End If
        End If

    End Sub

    Private Sub btLocalizaSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoAtivacao.Click

        PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")

    End Sub

    Public Sub LocalizarSituacaoAtivacao(ByVal idCodigo As String)

        ' Reads tsitati, whose row supplies only id, cod_id and descr, so fewer boxes are filled
        ' than in the phase lookups.
        Dim sSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tsitati` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim Result As New ADODB.Recordset

        If Query_Consult(sSQL, Result, True, True) Then
            If Result.RecordCount > 0 Then
                Me.txtIdTsitati.Text = Set_String_MySql(Result.Fields("id").Value, False)
                Me.txtCodIdTsitati.Text = ValidarCampo(Result.Fields("cod_id"), "")
                Me.txtDescrTsitati.Text = ValidarCampo(Result.Fields("descr"), "")
            Else
                ' As in the phase lookups, the code box is left as typed while the id and
                ' description are emptied.
                Me.txtIdTsitati.Clear()
                Me.txtDescrTsitati.Clear()
            End If
        End If

    End Sub

    Private Sub btLocalizaTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLocalizaTipoUnidade.Click

        PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")

    End Sub

    Public Sub LocalizarTipoUnidade(ByVal idcodigo As String)

        ' Reads tuni and fills unidade and descr alongside id and cod_id.
        Dim sSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tuni` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim Result As New ADODB.Recordset

        If Query_Consult(sSQL, Result, True, True) Then
            If Result.RecordCount > 0 Then
                Me.txtIdTuni.Text = Set_String_MySql(Result.Fields("id").Value, False)
                Me.txtCodIdTuni.Text = ValidarCampo(Result.Fields("cod_id"), "")
                Me.txtUnidadeTuni.Text = ValidarCampo(Result.Fields("unidade"), "")
                Me.txtDescrTuni.Text = ValidarCampo(Result.Fields("descr"), "")
            Else
                ' Clearing the id on no match leaves the unit type unset while the typed code
                ' stays visible.
                Me.txtIdTuni.Clear()
                Me.txtUnidadeTuni.Clear()
                Me.txtDescrTuni.Clear()
            End If
        End If

    End Sub

    Private Sub btLocalizaPosse_Click(sender As Object, e As EventArgs) Handles btLocalizaPosse.Click

        ' Follows the same pattern as the other buttons, naming LocalizarPosse as the method
        ' string.
        PesquisarPosse(Me, "LocalizarPosse", "")

    End Sub

End Class
