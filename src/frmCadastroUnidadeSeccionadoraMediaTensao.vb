' Lets the user look up connection-phase and activation-situation records, and closes on a button.
' Each lookup button passes this form and the name of one of its public lookup methods to a shared
' search helper. LocalizarFasesConexao fills the connection-phase text boxes from the `tfascon`
' row whose `cod_id` matches.
Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeSeccionadoraMediaTensao
    Inherits System.Windows.Forms.Form

#Region "Botoões"
    Private Sub btFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub
#End Region

#Region "Fases de Conexão"
    Private Sub btLocalizaFasesConexao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btLocalizaFasesConexao.Click
        ' Passes the method name as a string, so renaming LocalizarFasesConexao means updating
        ' this literal.
        PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub

    Public Sub LocalizarFasesConexao(ByVal idcodigo As String)
        ' Backslashes and single quotes are doubled so the code stays one MySQL literal, e.g.
        ' O'B\1 becomes O''B\\1.
        Dim tSql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rsFascon As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(tSql, rsFascon, True, True) Then
            ' When no row matches, the id and the copied details are cleared and only the typed code
            ' remains. When the query fails, the fields keep their previous values.
            If rsFascon.RecordCount > 0 Then
                Me.txtIdTfascon.Text = Clas_Main.Set_String_MySql(CStr(rsFascon.Fields("id").Value), False)
                ' Each column goes through ValidarCampo with "" as its fallback value.
                Me.txtCodIdTfascon.Text = CStr(Clas_Main.ValidarCampo(rsFascon.Fields("cod_id"), ""))
                Me.txtQuantFiosTfascon.Text = CStr(Clas_Main.ValidarCampo(rsFascon.Fields("quant_fios"), ""))
                Me.txtFasesTfascon.Text = CStr(Clas_Main.ValidarCampo(rsFascon.Fields("fases"), ""))
            Else
                Me.txtIdTfascon.Clear()
                Me.txtQuantFiosTfascon.Clear()
                Me.txtFasesTfascon.Clear()
            End If
        End If
    End Sub
#End Region

#Region "Situação de Ativação"
    Private Sub btLocalizaSituacaoAtivacao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btLocalizaSituacaoAtivacao.Click
        ' Passes LocalizarSituacaoAtivacao by name, so renaming it means updating this literal.
        PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
    End Sub

#End Region
End Class
