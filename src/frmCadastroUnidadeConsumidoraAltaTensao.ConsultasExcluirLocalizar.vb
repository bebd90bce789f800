' Fills the form's reference fields from lookup tables and deletes the loaded record. Each search
' button hands the form, plus a string naming one of the Localizar methods here, to a Pesquisar
' helper. The Localizar method then queries one table by code, escaping the code with EscaparSql,
' and writes the row's id, code and descriptive columns into the matching controls. Each lookup
' reads from one of two schemas, Integracao.BD_Bdgd or Integracao.BD_Dda_Nss, fixed per table.
' Deletion keys on the internal id held in txtId, so a record must be loaded before Excluir does
' anything.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main

Partial Public Class frmCadastroUnidadeConsumidoraAltaTensao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares a value for use inside a single-quoted MySQL literal. Backslashes are doubled,
    ''' since MySQL reads them as escape characters by default, and single quotes are doubled. For
    ''' example, A'B\C becomes A''B\\C. Nothing becomes an empty string, so callers never
    ''' concatenate a null into the query.
    ''' </summary>
    Private Function EscaparSql(ByVal valor As String) As String
        If valor Is Nothing Then Return ""
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    '-----------------------------------------------------------------------------------------------------

    Sub LocalizarPontoNotavel(ByVal idcodigo As String)
        ' Every Localizar method follows the same pattern. When nothing matches, the id and
        ' descriptive fields are cleared and only the typed code remains. When several rows share the
        ' key, only the first row read is used.
        Dim sql As String = "select * from " & Integracao.BD_Bdgd & ".`ponnot` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rs As New ADODB.Recordset
        ' When the query itself fails, neither branch runs, so the fields keep whatever they held
        ' before. Only a successful query that returns no rows reaches the clearing branch.
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                ' The id goes through Set_String_MySql while the text columns go through
                ' ValidarCampo. The stored cod_id then overwrites what the user typed, so the box
                ' shows the code exactly as the table holds it.
                Me.txtIdPonnot.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodidPonnot.Text = ValidarCampo(rs.Fields("cod_id"), "")
            Else
                ' This table feeds no descriptive field, so the id box is the only one cleared.
                Me.txtIdPonnot.Clear()
            End If
        End If
    End Sub

    '----------------------------------------------------------------------

    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        ' The string argument is spelled the same as the LocalizarSubestacao method. The same
        ' pairing holds for every button below, so rename both together.
        PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub

    ''' <summary>
    ''' Fills the substation id, code and name from BD_Bdgd. A miss clears the id and name but
    ''' leaves the typed code.
    ''' </summary>
    Sub LocalizarSubestacao(ByVal idCodigo As String)
        Dim sql As String = "select * from " & Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdSub.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodIdSub.Text = ValidarCampo(rs.Fields("cod_id"), "")
                Me.txtNomSub.Text = ValidarCampo(rs.Fields("nom"), "")
            Else
                Me.txtIdSub.Clear()
                Me.txtNomSub.Clear()
            End If
        End If
    End Sub
    '------------------------------------------------------------------

    Private Sub btLocalizaConjunto_Click(sender As Object, e As EventArgs) Handles btLocalizaConjunto.Click
        ' The string passed here matches LocalizarConjunto below.
        PesquisarConjunto1(Me, "LocalizarConjunto", "")
    End Sub

    ''' <summary>
    ''' Besides id, code and name, this lookup sets two check boxes from the row's sist_inte and
    ''' sist_subt columns.
    ''' </summary>
    Public Sub LocalizarConjunto(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Integracao.BD_Bdgd & ".`conj` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdConj.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                ' Unlike the other lookups, cod_id here goes through Set_String_MySql, the same
                ' helper used for id, rather than ValidarCampo.
                Me.txtCodIdConj.Text = Clas_Main.Set_String_MySql(rs.Fields("cod_id").Value, False)
                ' ToString turns a DBNull name into an empty string instead of raising an error.
                Me.txtNomConj.Text = rs.Fields("nom").Value.ToString
                ' The field values are assigned straight to Checked, which relies on late
                ' conversion to Boolean. These columns therefore need non-null values that
                ' convert, such as 0 or 1.
                Me.chkSistInteConj.Checked = rs.Fields("sist_inte").Value
                Me.chkSistSsubtConj.Checked = rs.Fields("sist_subt").Value
            Else
                Me.txtIdConj.Clear()
                Me.txtNomConj.Clear()
                ' Check boxes have no Clear method, so both are reset to False explicitly.
                ' Otherwise the flags of a previously found conjunto would stay visible.
                Me.chkSistInteConj.Checked = False
                Me.chkSistSsubtConj.Checked = False
            End If
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------

    Private Sub btLocalizaClasse_Subclasse_Click(sender As Object, e As EventArgs) Handles btLocalizaClasse_Subclasse.Click
        PesquisarClasse_Subclasse(Me, "LocalizarClasse_Subclasse", "")
    End Sub

    Sub LocalizarClasse_Subclasse(ByVal idcodigo As String)
        ' Class and subclass rows come from BD_Dda_Nss, not BD_Bdgd. The schema used by each
        ' lookup must match the one where that table lives.
        Dim sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tclasubcla` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rsClaSubCla_ As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rsClaSubCla_, True, True) Then
            If rsClaSubCla_.RecordCount > 0 Then
                Me.txtIdTclasubcla.Text = Clas_Main.Set_String_MySql(rsClaSubCla_.Fields("id").Value, False)
                Me.txtCodIdTclasubcla.Text = ValidarCampo(rsClaSubCla_.Fields("cod_id"), "")
                Me.txtDescrTclasubcla.Text = ValidarCampo(rsClaSubCla_.Fields("descr"), "")
            Else
                Me.txtIdTclasubcla.Clear()
                Me.txtDescrTclasubcla.Clear()
            End If
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------

    Private Sub btLocalizaAtividadeEconomica_Click(sender As Object, e As EventArgs) Handles btLocalizaAtividadeEconomica.Click
        PesquisarCnae1(Me, "LocalizarAtividadeEconomica", "")
    End Sub

    Public Sub LocalizarAtividadeEconomica(ByVal idcodigo As String)
        ' The CNAE table is matched on its codigo column rather than cod_id. Its codigo and
        ' descricao fill txtCodigoCnae and txtDescricaoCnae.
        Dim sql As String = "select * from " & Integracao.BD_Bdgd & ".`cnae` where `codigo` = '" & EscaparSql(idcodigo) & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdCnae.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodigoCnae.Text = ValidarCampo(rs.Fields("codigo"), "")
                Me.txtDescricaoCnae.Text = ValidarCampo(rs.Fields("descricao"), "")
            Else
                Me.txtIdCnae.Clear()
                Me.txtDescricaoCnae.Clear()
            End If
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------------
    Private Sub btLocalizaFasesConexao_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao.Click
        PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub

    Public Sub LocalizarFasesConexao(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdTfascon.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodIdTfascon.Text = ValidarCampo(rs.Fields("cod_id"), "")
                ' Both quant_fios and fases come from the same row and are cleared together on a
                ' miss, so the two boxes always describe one entry.
                Me.txtQuantFiosTfascon.Text = ValidarCampo(rs.Fields("quant_fios"), "")
                Me.txtFasesTfascon.Text = ValidarCampo(rs.Fields("fases"), "")
            Else
                Me.txtIdTfascon.Clear()
                Me.txtQuantFiosTfascon.Clear()
                Me.txtFasesTfascon.Clear()
            End If
        End If
    End Sub
    '-------------------------------------------------------------------------------------------

    Private Sub btLocalizaGrupoTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaGrupoTensao.Click
        PesquisarGrupoTensao(Me, "LocalizarGrupoTensao", "")
    End Sub
    Public Sub LocalizarGrupoTensao(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tgruten` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdTgruten.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodIdTgruten.Text = ValidarCampo(rs.Fields("cod_id"), "")
                Me.txtDescrTgruten.Text = ValidarCampo(rs.Fields("descr"), "")
            Else
                Me.txtIdTgruten.Clear()
                Me.txtDescrTgruten.Clear()
            End If
        End If
    End Sub

    '----------------------------------------------------------------------------------------------

    Private Sub btLocalizaTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaTensao.Click
        PesquisarTensao(Me, "LocalizarTensao", "")
    End Sub
    Sub LocalizarTensao(ByVal idCodigo As String)
        Dim sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdTten.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodIdTten.Text = ValidarCampo(rs.Fields("cod_id"), "")
                ' The tten lookup fills two descriptive boxes, ten and descr, and a miss clears
                ' both along with the id.
                Me.txtTenTten.Text = ValidarCampo(rs.Fields("ten"), "")
                Me.txtDescrTten.Text = ValidarCampo(rs.Fields("descr"), "")
            Else
                Me.txtIdTten.Clear()
                Me.txtTenTten.Clear()
                Me.txtDescrTten.Clear()
            End If
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------

    Private Sub btLocalizaGrupoTarifario_Click(sender As Object, e As EventArgs) Handles btLocalizaGrupoTarifario.Click
        PesquisarGrupoTarifario(Me, "LocalizarGrupoTarifario", "")
    End Sub
    Sub LocalizarGrupoTarifario(ByVal idCodigo As String)
        Dim sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tgrutar` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        ' The tariff group lookup fills id, code and descr from BD_Dda_Nss.
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdTgrutar.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodIdTgrutar.Text = ValidarCampo(rs.Fields("cod_id"), "")
                Me.txtDescrTgrutar.Text = ValidarCampo(rs.Fields("descr"), "")
            Else
                Me.txtIdTgrutar.Clear()
                Me.txtDescrTgrutar.Clear()
            End If
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------------

    Private Sub btLocalizaSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoAtivacao.Click
        PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
    End Sub
    Sub LocalizarSituacaoAtivacao(ByVal idCodigo As String)
        ' The activation situation lookup fills id, code and descr from tsitati in BD_Dda_Nss.
        Dim sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tsitati` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdTsitati.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodIdTsitati.Text = ValidarCampo(rs.Fields("cod_id"), "")
                Me.txtDescrTsitati.Text = ValidarCampo(rs.Fields("descr"), "")
            Else
                Me.txtIdTsitati.Clear()
                Me.txtDescrTsitati.Clear()
            End If
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------

    Private Sub btLocalizaAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLocalizaAreaLocalizacao.Click
        PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
    End Sub

    Sub LocalizarAreaLocalizacao(ByVal idcodigo As String)
        ' The area lookup fills id, code and descr from tare in BD_Dda_Nss.
        Dim sql As String = "select * from " & Integracao.BD_Dda_Nss & ".`tare` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdTare.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodIdTare.Text = ValidarCampo(rs.Fields("cod_id"), "")
                Me.txtDescrTare.Text = ValidarCampo(rs.Fields("descr"), "")
            Else
                Me.txtIdTare.Clear()
                Me.txtDescrTare.Clear()
            End If
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------

    Private Sub btLocalizaCircuitoAltaTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaCircuitoAltaTensao.Click
        PesquisarCircuitoAltaTensao1(Me, "LocalizarCircuitoAltaTensao", "")
    End Sub
    Public Sub LocalizarCircuitoAltaTensao(ByVal idcodigo As String)
        ' The circuit lookup reads ctat from BD_Bdgd, the same schema as the substation and
        ' conjunto lookups.
        Dim sql As String = "select * from " & Integracao.BD_Bdgd & ".`ctat` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                Me.txtIdCtat.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                Me.txtCodIdCtat.Text = ValidarCampo(rs.Fields("cod_id"), "")
                Me.txtNomCtat.Text = ValidarCampo(rs.Fields("nom"), "")
            Else
                Me.txtIdCtat.Clear()
                Me.txtNomCtat.Clear()
            End If
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------

    Private Sub btExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    ''' <summary>
    ''' Deletes the record currently shown, after asking the user to confirm.
    ''' </summary>
    Private Sub Excluir()
        ' An empty txtId means no record has been loaded, so nothing happens and no prompt is
        ' shown.
        If txtId.Text.Length > 0 Then
            ' Only a Yes answer proceeds; No leaves the form and the database untouched.
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = MsgBoxResult.Yes Then
                Dim erro As Integer = 0
                ' The row is deleted by the internal id in txtId, not by the code in txtCod_id,
                ' from the table named by the form-level tabela in BD_Bdgd. erro is handed to
                ' Execute but not read afterwards. The form is cleared once Execute returns.
                Clas_MySQL.Execute("DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = '" & EscaparSql(txtId.Text) & "'", True, True, erro)
                Call Form_Clear(Me)
                ' Focus goes back to the code box so the next code can be typed at once.
                txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' Localizar names the form's own main lookup, the same method that Enter calls in
        ' txtCod_id_KeyDown.
        PesquisarUniConsumAltaTensao(Me, "Localizar", "")
    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        ' F3 opens the same search as the Pesquisar button.
        If e.KeyCode = Keys.F3 Then
            ' SuppressKeyPress stops the key from reaching the text box. F3 and Enter therefore
            ' insert nothing, and Enter does not give the single-line beep.
            e.SuppressKeyPress = True
            PesquisarUniConsumAltaTensao(Me, "Localizar", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty code skips the lookup. Any other text, including spaces, goes to Localizar
            ' exactly as typed.
            If Me.txtCod_id.Text <> "" Then
                Me.Localizar(Me.txtCod_id.Text)
            End If
        End If
    End Sub
End Class
