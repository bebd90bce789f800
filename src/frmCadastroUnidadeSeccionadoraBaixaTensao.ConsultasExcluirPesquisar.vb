' Pesquisas das tabelas relacionadas, exclusão e pesquisa do registro.
Partial Public Class frmCadastroUnidadeSeccionadoraBaixaTensao

    Public Sub LocalizarSituacaoAtivacao(ByVal idCodigo As String)
        Dim Rst As New ADODB.Recordset
        ' If Query_Consult reports failure, the form is left untouched. Every lookup in this class
        ' passes the same two True flags and a parameter dictionary.
        If Query_Consult("select * from " & Integracao.BD_Dda_Nss & ".`tsitati` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idCodigo}}) Then
            ' Only the first row is read. When no row matches, the id and description are cleared
            ' but the typed code stays in txtCodIdTsitati, so Salvar would still send that code
            ' with the id box empty.
            If Rst.RecordCount > 0 Then
                ' CStr needs a non-null id value. This id box is the value Salvar later writes
                ' through Numero as id_tsitati.
                txtIdTsitati.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTsitati.Text = ValidarCampo(Rst("cod_id"), "")
                txtDescrTsitati.Text = ValidarCampo(Rst("descr"), "")
            Else
                txtIdTsitati.Clear()
                txtDescrTsitati.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' F3 in txtCodIdTuni calls the same helper, so the button and the key share one search path.
    ''' The helper receives this form and the name of its public LocalizarTipoUnidade method.
    ''' </summary>
    Private Sub btLocalizaTipoUnidade_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaTipoUnidade.Click
        PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
    End Sub

    ''' <summary>
    ''' Same pattern as LocalizarSituacaoAtivacao, against `tuni`. It has an extra unidade box,
    ''' which the miss branch also clears.
    ''' </summary>
    Public Sub LocalizarTipoUnidade(ByVal idcodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Dda_Nss & ".`tuni` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idcodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdTuni.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTuni.Text = ValidarCampo(Rst("cod_id"), "")
                txtUnidadeTuni.Text = ValidarCampo(Rst("unidade"), "")
                txtDescrTuni.Text = ValidarCampo(Rst("descr"), "")
            Else
                txtIdTuni.Clear()
                txtUnidadeTuni.Clear()
                txtDescrTuni.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaPosicaoNormalOperacao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaPosicaoNormalOperacao.Click
        PesquisarPosicaoNormalOperacao(Me, "LocalizarPosicaoNormalOperacao", "")
    End Sub

    ''' <summary>
    ''' Reads `tnorope`. Salvar stores these boxes as id_tnorope, p_n_ope and ds_tnorope, and
    ''' Localizar restores them from those columns rather than querying this table again.
    ''' </summary>
    Public Sub LocalizarPosicaoNormalOperacao(ByVal idcodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Dda_Nss & ".`tnorope` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idcodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdTnorope.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTnorope.Text = ValidarCampo(Rst("cod_id"), "")
                txtDescrTnorope.Text = ValidarCampo(Rst("descr"), "")
            Else
                txtIdTnorope.Clear()
                txtDescrTnorope.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaEloFusivel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaEloFusivel.Click
        PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")
    End Sub

    ''' <summary>
    ''' Reads `tcapelfu`. The three boxes it fills map to id_tcapelfu, cap_elo and ds_tcapelfu when
    ''' the record is saved.
    ''' </summary>
    Public Sub LocalizarEloFusivel(ByVal idcodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Dda_Nss & ".`tcapelfu` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idcodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdTcapelfu.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTcapelfu.Text = ValidarCampo(Rst("cod_id"), "")
                txtDescrTcapelfu.Text = ValidarCampo(Rst("descr"), "")
            Else
                txtIdTcapelfu.Clear()
                txtDescrTcapelfu.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaCorrenteNominal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaCorrenteNominal.Click
        PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
    End Sub

    ''' <summary>
    ''' Reads `tcor` and fills four boxes. The corr value is kept as text and saved as corr_tcor as
    ''' it stands, while the id passes through Numero.
    ''' </summary>
    Public Sub LocalizarCorrenteNominal(ByVal idcodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Dda_Nss & ".`tcor` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idcodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdTcor.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTcor.Text = ValidarCampo(Rst("cod_id"), "")
                txtCorrTcor.Text = ValidarCampo(Rst("corr"), "")
                txtDescrTcor.Text = ValidarCampo(Rst("descr"), "")
            Else
                txtIdTcor.Clear()
                txtCorrTcor.Clear()
                txtDescrTcor.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaPosse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaPosse.Click
        PesquisarPosse(Me, "LocalizarPosse", "")
    End Sub

    ''' <summary>
    ''' Reads `tpos`. On a miss, only the id and description are cleared.
    ''' </summary>
    Public Sub LocalizarPosse(ByVal idCodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Dda_Nss & ".`tpos` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idCodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdTpos.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTpos.Text = ValidarCampo(Rst("cod_id"), "")
                txtDescrTpos.Text = ValidarCampo(Rst("descr"), "")
            Else
                txtIdTpos.Clear()
                txtDescrTpos.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTransformadoraDistribuicao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaTransformadoraDistribuicao.Click
        PesquisarTransformadoraDistribuicao(Me, "LocalizarTransformadoraDistribuicao", "")
    End Sub

    ''' <summary>
    ''' Unlike the lookups above, this reads `untrd` from the Integracao.BD_Bdgd schema, the same
    ''' schema that holds the record itself. It fills only the id and code boxes.
    ''' </summary>
    Public Sub LocalizarTransformadoraDistribuicao(ByVal idCodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Bdgd & ".`untrd` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idCodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdUntrd.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdUntrd.Text = ValidarCampo(Rst("cod_id"), "")
            Else
                txtIdUntrd.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTransformadoraSubestacao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaTransformadoraSubestacao.Click
        PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
    End Sub

    ''' <summary>
    ''' Mirror of LocalizarTransformadoraDistribuicao for `untrs`, feeding id_untrs and uni_tr_s.
    ''' </summary>
    Public Sub LocalizarTransformadoraSubestacao(ByVal idCodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Bdgd & ".`untrs` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idCodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdUntrs.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdUntrs.Text = ValidarCampo(Rst("cod_id"), "")
            Else
                txtIdUntrs.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaMediaTensao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaMediaTensao.Click
        PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
    End Sub

    ''' <summary>
    ''' Reads `ctmt` from BD_Bdgd. The nom column fills txtNomCtmt, which Salvar stores as ds_ctmt.
    ''' </summary>
    Public Sub LocalizarMediaTensao(ByVal idCodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Bdgd & ".`ctmt` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idCodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdCtmt.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdCtmt.Text = ValidarCampo(Rst("cod_id"), "")
                txtNomCtmt.Text = ValidarCampo(Rst("nom"), "")
            Else
                txtIdCtmt.Clear()
                txtNomCtmt.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSubestacao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaSubestacao.Click
        PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub

    ''' <summary>
    ''' Reads `sub` from BD_Bdgd. The nom column fills txtNomSub, which Salvar stores as ds_sub.
    ''' </summary>
    Public Sub LocalizarSubestacao(ByVal idCodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Bdgd & ".`sub` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idCodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdSub.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdSub.Text = ValidarCampo(Rst("cod_id"), "")
                txtNomSub.Text = ValidarCampo(Rst("nom"), "")
            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both this button and the F3 handler of txtCodIdConj go through PesquisarConjunto1.
    ''' </summary>
    Private Sub btLocalizaConjunto_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaConjunto.Click
        PesquisarConjunto1(Me, "LocalizarConjunto", "")
    End Sub

    ''' <summary>
    ''' Handles the `conj` row differently from the other lookups. The cod_id goes through
    ''' Set_String_MySql and nom through ToString. The two flag columns go through CBool into check
    ''' boxes, which Salvar writes as sist_inte_conj and sist_subt_conj.
    ''' </summary>
    Public Sub LocalizarConjunto(ByVal idcodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Bdgd & ".`conj` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idcodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdConj.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdConj.Text = Set_String_MySql(CStr(Rst("cod_id").Value), False)
                txtNomConj.Text = Rst("nom").Value.ToString
                ' CBool treats 0 as False and any non-zero value, such as 1, as True. A null
                ' column cannot be converted by CBool.
                chkSistInteConj.Checked = CBool(Rst("sist_inte").Value)
                chkSistSsubtConj.Checked = CBool(Rst("sist_subt").Value)
            Else
                txtIdConj.Clear()
                txtNomConj.Clear()
                ' The miss branch resets both flags to False, the same state btLimparConjunto
                ' leaves.
                chkSistInteConj.Checked = False
                chkSistSsubtConj.Checked = False
            End If
        End If
    End Sub

    Private Sub btLocalizaAreaLocalizacao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaAreaLocalizacao.Click
        PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
    End Sub

    ''' <summary>
    ''' Reads `tare` from BD_Dda_Nss. The result feeds id_tare, are_loc and ds_tare.
    ''' </summary>
    Public Sub LocalizarAreaLocalizacao(ByVal idCodigo As String)
        Dim Rst As New ADODB.Recordset
        If Query_Consult("select * from " & Integracao.BD_Dda_Nss & ".`tare` where `cod_id` = @cod_id", Rst, True, True, New Dictionary(Of String, Object) From {{"cod_id", idCodigo}}) Then
            If Rst.RecordCount > 0 Then
                txtIdTare.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTare.Text = ValidarCampo(Rst("cod_id"), "")
                txtDescrTare.Text = ValidarCampo(Rst("descr"), "")
            Else
                txtIdTare.Clear()
                txtDescrTare.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    ''' <summary>
    ''' Deletes the loaded record by its id, not by cod_id. If no record is loaded, the id box is
    ''' empty and nothing happens; otherwise the user must answer Yes first.
    ''' </summary>
    Private Sub Excluir()
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = vbYes Then
                ' txtId holds the zero-padded text that Localizar wrote, for example 00042, and it
                ' is bound as @id in that form. The table name comes from the form's tabela field.
                Execute("DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = @id", True, True, 0, New Dictionary(Of String, Object) From {{"id", txtId.Text}})
                ' Execute's result is not checked here, so the form is cleared and focus returns
                ' to txtCod_id after the call either way.
                Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisar.Click
        ' Opens the record search, giving the helper this form and the name of the public
        ' Localizar method.
        PesquisarSeccioBaixaTensao(Me, "Localizar", "")
    End Sub

    ''' <summary>
    ''' F3 opens the record search, and Enter loads the record whose cod_id was typed.
    ''' SuppressKeyPress keeps either key from reaching the text box.
    ''' </summary>
    Private Sub txtCod_id_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSeccioBaixaTensao(Me, "Localizar", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty code is ignored, so pressing Enter in a blank box never reaches Localizar
            ' and never triggers its Form_Clear.
            If txtCod_id.Text <> "" Then Localizar(txtCod_id.Text)
        End If
    End Sub

End Class
