' Unidade seccionadora de baixa tensão: as peças de código seguem as da média tensão.
Partial Public Class frmCadastroUnidadeSeccionadoraBaixaTensao

    Private Sub btFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Private Sub btLocalizaFasesConexao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaFasesConexao.Click
        ' The string names the public Sub LocalizarFasesConexao below, which receives the chosen
        ' code, so renaming one means renaming the other.
        PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub

    Public Sub LocalizarFasesConexao(ByVal idcodigo As String)
        Dim Rst As New ADODB.Recordset
        ' The code is sent as the @cod_id parameter in a dictionary rather than joined into the
        ' SQL text. If the query fails, every box keeps its previous value.
        If Query_Consult("select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idcodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdTfascon.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTfascon.Text = ValidarCampo(Rst("cod_id"), "")
                txtQuantFiosTfascon.Text = ValidarCampo(Rst("quant_fios"), "")
                txtFasesTfascon.Text = ValidarCampo(Rst("fases"), "")
            Else
                ' With no match, the code box keeps what was typed, while the id, wire count and
                ' phases are emptied.
                txtIdTfascon.Clear()
                txtQuantFiosTfascon.Clear()
                txtFasesTfascon.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSituacaoAtivacao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaSituacaoAtivacao.Click
        PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
    End Sub

End Class
