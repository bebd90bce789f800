' Handles the search buttons of the low-voltage consumer unit registration form and fills its
' linked-record boxes from tables in the database named by Integracao.BD_Bdgd. Each button handler
' calls a Pesquisar routine, passing this form, the name of the matching Localizar method as a
' string and an empty string. Each Localizar method looks up one cod_id in its own table (ponnot,
' untrd, untrs or ctmt). On a match it copies the row's id and cod_id into the form's boxes, and
' for ctmt also the name.
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL

Partial Public Class frmCadastroUnidadeConsumidoraBaixaTensao
    Inherits System.Windows.Forms.Form

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Private Sub btLocalizaPontoNotavel_Click(sender As Object, e As EventArgs) Handles btLocalizaPontoNotavel.Click

        ' The method name is passed as text, so it has to match the Localizar method declared
        ' below exactly.
        PesquisarPontoNotavel(Me, "LocalizarPontoNotavel", "")

    End Sub

    ''' <summary>
    ''' Fills the service point's id and code from the first row whose cod_id equals idcodigo. If no
    ''' row matches, the id box is cleared; if the query fails, the boxes keep what they held.
    ''' </summary>
    Public Sub LocalizarPontoNotavel(idcodigo As String)
        Dim vRs As New Recordset
        Dim vSql As String

        ' Backslashes are doubled first and single quotes second, so a closing backslash cannot
        ' escape the query's closing quote. For example, O'Neil\ becomes O''Neil\\.
        vSql = "select * from " + Integracao.BD_Bdgd + ".`ponnot` where `cod_id` = '" + Replace(Replace(idcodigo, "\", "\\"), "'", "''") + "'"
        If Query_Consult(vSql, vRs, True, True) Then
            If vRs.RecordCount > 0 Then
                txtIdPonnot.Text = Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodidPonnot.Text = ValidarCampo(vRs.Fields("cod_id"), "")
            Else
                ' Only the id box is cleared, so the code box keeps whatever it held before.
                txtIdPonnot.Clear()
            End If
        End If
    End Sub


    Private Sub btLocalizaTransformadoraDistribuicao_Click(sender As Object, e As EventArgs) Handles btLocalizaTransformadoraDistribuicao.Click

        PesquisarTransformadoraDistribuicao(Me, "LocalizarTransformadoraDistribuicao", "")

    End Sub

    ''' <summary>
    ''' Same lookup as for the service point, against untrd. The id box is cleared when nothing
    ''' matches.
    ''' </summary>
    Public Sub LocalizarTransformadoraDistribuicao(idcodigo As String)
        Dim vRs As New Recordset
        Dim vSql As String

        ' Escapes the code in the same order as the service point lookup.
        vSql = "select * from " + Integracao.BD_Bdgd + ".`untrd` where `cod_id` = '" + Replace(Replace(idcodigo, "\", "\\"), "'", "''") + "'"
        If Query_Consult(vSql, vRs, True, True) Then
            If vRs.RecordCount > 0 Then
                txtIdUntrd.Text = Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdUntrd.Text = ValidarCampo(vRs.Fields("cod_id"), "")
            Else
                txtIdUntrd.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTransformadoraSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaTransformadoraSubestacao.Click

        PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")

    End Sub

    ''' <summary>
    ''' Same lookup against untrs. The id box is cleared when nothing matches.
    ''' </summary>
    Public Sub LocalizarTransformadoraSubestacao(idcodigo As String)
        Dim vRs As New Recordset
        Dim vSql As String

        ' Same escaping and quoting as the other lookups, against untrs.
        vSql = "select * from " + Integracao.BD_Bdgd + ".`untrs` where `cod_id` = '" + Replace(Replace(idcodigo, "\", "\\"), "'", "''") + "'"
        If Query_Consult(vSql, vRs, True, True) Then
            If vRs.RecordCount > 0 Then
                txtIdUntrs.Text = Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdUntrs.Text = ValidarCampo(vRs.Fields("cod_id"), "")
            Else
                txtIdUntrs.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaMediaTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaMediaTensao.Click

        PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")

    End Sub

    ''' <summary>
    ''' Works like the other lookups, but against ctmt, and also fills the name box from the nom
    ''' column. If the query fails, all three boxes keep their text.
    ''' </summary>
    Public Sub LocalizarMediaTensao(idCodigo As String)
        Dim vRs As New Recordset
        Dim vSql As String

        vSql = "select * from " + Integracao.BD_Bdgd + ".`ctmt` where `cod_id` = '" + Replace(Replace(idCodigo, "\", "\\"), "'", "''") + "'"
        If Query_Consult(vSql, vRs, True, True) Then
            If vRs.RecordCount > 0 Then
                txtIdCtmt.Text = Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdCtmt.Text = ValidarCampo(vRs.Fields("cod_id"), "")
                txtNomCtmt.Text = ValidarCampo(vRs.Fields("nom"), "")
            Else
                ' When nothing matches, the id and name are cleared but the code box is left as it
                ' was.
                txtIdCtmt.Clear()
                txtNomCtmt.Clear()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Passes the name LocalizarSubestacao in the same way the other handlers pass their lookup
    ''' names.
    ''' </summary>
    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click

        PesquisarSubestacao(Me, "LocalizarSubestacao", "")

    End Sub

End Class
