' Drives a record-maintenance form in which most fields are references to rows in other tables,
' each resolved from a typed code. Every reference group works the same way. A search button, or
' F3 in its code box, calls a Pesquisar routine with this form and the name of the group's public
' Localizar method as a string. Enter in the code box calls that Localizar method directly, and a
' Limpar button empties the group. Each Localizar runs one SELECT filtered by the escaped code and
' copies the row into the group's boxes, or clears them on no match. Deletion acts on the record
' id in txtId and then resets the whole form.
Imports ADODB
Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeConsumidoraMediaTensao
    Inherits System.Windows.Forms.Form


#Region "Botões"


    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        ' Only closes the form; nothing typed is saved or checked first.
        Close()
    End Sub


    Private Sub btLocalizaPontoNotavel_Click(sender As Object, e As EventArgs) Handles btLocalizaPontoNotavel.Click

        ' The second argument names the public method on this form that matches this group, here
        ' LocalizarPontoNotavel. The same string-and-method pairing is used by every search button
        ' and every F3 handler below, so renaming a Localizar method means updating those strings
        ' as well.
        PesquisarPontoNotavel(Me, "LocalizarPontoNotavel", "")
    End Sub

    ''' <summary>
    ''' Prepares text for placement between single quotes in a MySQL literal. Backslashes are
    ''' doubled so MySQL reads them as literal characters, and single quotes are doubled so they
    ''' cannot end the literal. Example: a\'b becomes a\\''b, which MySQL reads back as a\'b. All
    ''' the Localizar methods pass their code through this before concatenating it.
    ''' </summary>
    Private Function EscaparSql(valor As String) As String
        Return Replace(Replace(valor, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' Fills only the notable point id and code. If no row matches, the id is cleared; if the
    ''' query fails, the boxes keep what they held. If several rows share the code, only the first
    ''' is used.
    ''' </summary>
    Public Sub LocalizarPontoNotavel(idcodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        ' Only the code typed by the user is escaped; the database name is taken from
        ' Clas_Main.Integracao and inserted as it stands. The same applies to the other lookups.
        strsql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`ponnot` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        ' The boxes are touched only when Query_Consult returns True. On any other result the form
        ' keeps whatever it showed before, which is why a failed query leaves the boxes unchanged.
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdPonnot.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                ' The code box is rewritten from the row. With an exact cod_id match this usually
                ' just restores what the user typed.
                txtCodidPonnot.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")

            Else
                ' On no match only the id is cleared, so the code the user typed stays visible for
                ' correction.
                txtIdPonnot.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaMediaTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaMediaTensao.Click
        PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
    End Sub

    ''' <summary>
    ''' Looks up a feeder by cod_id in BD_Bdgd and fills its id, code and name. The id and name are
    ''' cleared when nothing is found.
    ''' </summary>
    Public Sub LocalizarMediaTensao(idCodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        ' Feeder data lives in the BD_Bdgd database, in table ctmt, matched on cod_id.
        strsql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`ctmt` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtidCtmt.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdCtmt.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                ' The name box is filled here only, and the summary above says it is cleared when
                ' nothing matches, so the name never shows a value from an earlier lookup.
                txtNomCtmt.Text = Clas_Main.ValidarCampo(rst.Fields("nom"), "")

            Else
                txtidCtmt.Clear()
                txtNomCtmt.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTransformadoraSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaTransformadoraSubestacao.Click
        PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
    End Sub

    ''' <summary>
    ''' Looks up a transformer unit by cod_id in the untrs table of BD_Bdgd and fills only its id
    ''' and code. On no match the id is cleared and the typed code is kept; if the query fails,
    ''' nothing changes.
    ''' </summary>
    Public Sub LocalizarTransformadoraSubestacao(idcodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        ' The pattern is the same as the other lookups: one escaped equality filter on cod_id and
        ' select * from the table.
        strsql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`untrs` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdUntrs.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdUntrs.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")

            Else
                txtIdUntrs.Clear()
            End If
        End If
    End Sub


    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub

    ''' <summary>
    ''' Looks up a substation by cod_id and fills its id, code and name. The id and name are cleared on
    ''' no match.
    ''' </summary>
    Public Sub LocalizarSubestacao(idCodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        ' Substations are looked up in table sub of BD_Bdgd.
        strsql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdSub.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdSub.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtNomSub.Text = Clas_Main.ValidarCampo(rst.Fields("nom"), "")

            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaConjunto_Click(sender As Object, e As EventArgs) Handles btLocalizaConjunto.Click
        PesquisarConjunto1(Me, "LocalizarConjunto", "")
    End Sub


    ''' <summary>
    ''' Looks up a set by cod_id in the conj table of BD_Bdgd. It fills the id, the code, the name
    ''' and two checkboxes. On no match it clears the id and name and unchecks both boxes, so no
    ''' flag from an earlier set is left on screen.
    ''' </summary>
    Public Sub LocalizarConjunto(idcodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        strsql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`conj` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdConj.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                ' Unlike the other lookups, the code comes through Set_String_MySql and the name
                ' through a plain ToString, not through ValidarCampo.
                txtCodIdConj.Text = Clas_Main.Set_String_MySql(rst.Fields("cod_id").Value, False)
                txtNomConj.Text = rst.Fields("nom").Value.ToString
                ' The checkboxes take the raw field values and rely on Visual Basic converting
                ' them to Boolean. Under that conversion any nonzero number becomes True and zero
                ' becomes False.
                chkSistInteConj.Checked = rst.Fields("sist_inte").Value
                chkSistSsubtConj.Checked = rst.Fields("sist_subt").Value
            Else
                txtIdConj.Clear()
                txtNomConj.Clear()
                chkSistInteConj.Checked = False
                chkSistSsubtConj.Checked = False
            End If
        End If
    End Sub


    Private Sub btLocalizaClasse_Subclasse_Click(sender As Object, e As EventArgs) Handles btLocalizaClasse_Subclasse.Click
        PesquisarClasse_Subclasse(Me, "LocalizarClasse_Subclasse", "")
    End Sub


    ''' <summary>
    ''' Looks up a class/subclass entry by cod_id. This lookup reads from the BD_Dda_Nss database,
    ''' not BD_Bdgd, as do the connection-phase, voltage-group, voltage, tariff-group,
    ''' activation-status and area lookups.
    ''' </summary>
    Public Sub LocalizarClasse_Subclasse(idcodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        ' Table tclasubcla in BD_Dda_Nss; the description column is descr.
        strsql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tclasubcla` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then
                ' Fills id, code and description. On no match only the id and description are
                ' cleared, and the code is kept.
                txtIdTclasubcla.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTclasubcla.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTclasubcla.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")
            Else
                txtIdTclasubcla.Clear()
                txtDescrTclasubcla.Clear()
            End If
        End If
    End Sub


    Private Sub btLocalizaAtividadeEconomica_Click(sender As Object, e As EventArgs) Handles btLocalizaAtividadeEconomica.Click
        PesquisarCnae1(Me, "LocalizarAtividadeEconomica", "")
    End Sub


    ''' <summary>
    ''' Looks up an economic activity in the cnae table of BD_Bdgd. This is the only lookup that
    ''' filters on a column named codigo instead of cod_id, and its description column is descricao
    ''' instead of descr.
    ''' </summary>
    Public Sub LocalizarAtividadeEconomica(idcodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        strsql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`cnae` where `codigo` = '" & EscaparSql(idcodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdCnae.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                ' The code box is refilled from the codigo column, matching the filter used above.
                txtCodigoCnae.Text = Clas_Main.ValidarCampo(rst.Fields("codigo"), "")
                txtDescricaoCnae.Text = Clas_Main.ValidarCampo(rst.Fields("descricao"), "")

            Else
                txtIdCnae.Clear()
                txtDescricaoCnae.Clear()
            End If
        End If
    End Sub


    Private Sub btLocalizaFasesConexao_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao.Click
        PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub


    ''' <summary>
    ''' Looks up a connection-phase entry in tfascon of BD_Dda_Nss. Besides id and code, it fills
    ''' the wire count from quant_fios and the phases from fases.
    ''' </summary>
    Public Sub LocalizarFasesConexao(idcodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        strsql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdTfascon.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTfascon.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                ' ValidarCampo is given an empty default, the same one used for the text columns.
                txtQuantFiosTfascon.Text = Clas_Main.ValidarCampo(rst.Fields("quant_fios"), "")
                txtFasesTfascon.Text = Clas_Main.ValidarCampo(rst.Fields("fases"), "")

            Else
                ' On no match the id and both detail boxes are cleared; the code box keeps the
                ' user's text.
                txtIdTfascon.Clear()
                txtQuantFiosTfascon.Clear()
                txtFasesTfascon.Clear()
            End If
        End If
    End Sub


    Private Sub btLocalizaGrupoTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaGrupoTensao.Click
        PesquisarGrupoTensao(Me, "LocalizarGrupoTensao", "")
    End Sub


    ''' <summary>
    ''' Looks up a voltage group in tgruten of BD_Dda_Nss and fills its id, code and description. On
    ''' no match the id and description are cleared.
    ''' </summary>
    Public Sub LocalizarGrupoTensao(idcodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        strsql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tgruten` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdTgruten.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTgruten.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTgruten.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")
            Else
                txtIdTgruten.Clear()
                txtDescrTgruten.Clear()
            End If

        End If
    End Sub

    Private Sub btLocalizaTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaTensao.Click
        PesquisarTensao(Me, "LocalizarTensao", "")
    End Sub

    ''' <summary>
    ''' Looks up a voltage entry in tten of BD_Dda_Nss. It fills the id, the code, the value from
    ''' the ten column and the description. On no match all three non-code boxes are cleared.
    ''' </summary>
    Public Sub LocalizarTensao(idCodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        strsql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdTten.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTten.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtTenTten.Text = Clas_Main.ValidarCampo(rst.Fields("ten"), "")
                txtDescrTten.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")

            Else
                txtIdTten.Clear()
                txtTenTten.Clear()
                txtDescrTten.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaGrupoTarifario_Click(sender As Object, e As EventArgs) Handles btLocalizaGrupoTarifario.Click
        PesquisarGrupoTarifario(Me, "LocalizarGrupoTarifario", "")
    End Sub

    ''' <summary>
    ''' Looks up a tariff group in tgrutar of BD_Dda_Nss. It fills the id, code and description, and
    ''' clears the id and description when no row matches.
    ''' </summary>
    Public Sub LocalizarGrupoTarifario(idCodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        strsql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tgrutar` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdTgrutar.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTgrutar.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTgrutar.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")

            Else
                txtIdTgrutar.Clear()
                txtDescrTgrutar.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoAtivacao.Click
        PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
    End Sub

    ''' <summary>
    ''' Looks up an activation status in tsitati of BD_Dda_Nss and fills its id, code and
    ''' description. The id and description are cleared on no match.
    ''' </summary>
    Public Sub LocalizarSituacaoAtivacao(idCodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        strsql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitati` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdTsitati.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTsitati.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTsitati.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")

            Else
                txtIdTsitati.Clear()
                txtDescrTsitati.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLocalizaAreaLocalizacao.Click
        PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
    End Sub


    ''' <summary>
    ''' Looks up a location area in tare of BD_Dda_Nss and fills its id, code and description. On no
    ''' match the id and description are cleared; if the query fails, everything is left as it was.
    ''' </summary>
    Public Sub LocalizarAreaLocalizacao(idcodigo As String)
        Dim strsql As String
        Dim rst As New Recordset

        strsql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tare` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        If Clas_MySQL.Query_Consult(strsql, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdTare.Text = Clas_Main.Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTare.Text = Clas_Main.ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTare.Text = Clas_Main.ValidarCampo(rst.Fields("descr"), "")

            Else
                txtIdTare.Clear()
                txtDescrTare.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub


    ''' <summary>
    ''' Deletes the current record by its numeric id, after a Yes/No confirmation. Nothing happens
    ''' when txtId is empty, fails IsNumeric, or the user answers No.
    ''' </summary>
    Private Sub Excluir()
        ' The numeric check matters because the id is concatenated into the SQL without quotes or
        ' escaping. Example: txtId holding 42 gives DELETE FROM <BD_Bdgd>.`<tabela>` WHERE `id` =
        ' 42.
        If txtId.Text.Length > 0 AndAlso IsNumeric(txtId.Text) Then
            If MsgBox("Deseja excluir o registro selecionado?", vbQuestion + vbYesNo, "Exclusão") = vbYes Then
                Dim strSql As String

                ' The target table comes from the field tabela, and the database is always
                ' BD_Bdgd. Whatever tabela holds decides which table loses the row.
                strSql = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text

                ' The result of Execute is not checked. The form is cleared below whether or not
                ' the delete succeeded.
                Clas_MySQL.Execute(strSql, True, True, 0)
                ' Form_Clear is applied to the whole form, so every reference group is emptied
                ' along with the main record. The cursor then goes back to the main code box,
                ' ready for the next record.
                Mod_Head.Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If

    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' This is the main record's search. Unlike the reference groups, it names the method
        ' Localizar, which receives the main code.
        PesquisarUniConsumMediaTensao(Me, "Localizar", "")
    End Sub


    ''' <summary>
    ''' Keyboard entry point for the main code. F3 opens the same search as btPesquisar, and Enter
    ''' looks up the typed code directly.
    ''' </summary>
    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' Setting SuppressKeyPress stops the key from also reaching the text box, so F3 or
            ' Enter does not produce a beep or extra input there.
            e.SuppressKeyPress = True
            PesquisarUniConsumMediaTensao(Me, "Localizar", "")
        End If
        ' The two key checks are separate If blocks, but a single KeyDown carries only one
        ' KeyCode, so at most one of them runs.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty code box is ignored, so Enter on a blank box does not trigger a lookup.
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Each reference code box from here on repeats the main pattern. F3 opens that group's
    ''' Pesquisar routine with its Localizar name, and Enter with non-empty text calls the Localizar
    ''' method directly with the box's text.
    ''' </summary>
    Private Sub txtCodidPonnot_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodidPonnot.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPontoNotavel(Me, "LocalizarPontoNotavel", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Only the empty string is skipped. A code made only of spaces is still sent to the
            ' lookup and will normally find nothing, which clears the id.
            If txtCodidPonnot.Text <> "" Then LocalizarPontoNotavel(txtCodidPonnot.Text)
        End If
    End Sub

    ''' <summary>
    ''' This is the transformer unit code box; its Enter path fills only the id and code.
    ''' </summary>
    Private Sub txtCodIdUntrs_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdUntrs.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdUntrs.Text <> "" Then LocalizarTransformadoraSubestacao(txtCodIdUntrs.Text)
        End If
    End Sub

    ''' <summary>
    ''' This is the feeder code box; a successful lookup also fills the feeder name.
    ''' </summary>
    Private Sub txtCodIdCtmt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdCtmt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdCtmt.Text <> "" Then LocalizarMediaTensao(txtCodIdCtmt.Text)
        End If
    End Sub

    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then LocalizarSubestacao(txtCodIdSub.Text)
        End If
    End Sub

    ''' <summary>
    ''' This is the set code box. Its lookup also sets or clears the two checkboxes.
    ''' </summary>
    Private Sub txtCodIdConj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdConj.Text <> "" Then LocalizarConjunto(txtCodIdConj.Text)
        End If
    End Sub

    Private Sub txtCodIdTclasubcla_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTclasubcla.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarClasse_Subclasse(Me, "LocalizarClasse_Subclasse", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTclasubcla.Text <> "" Then LocalizarClasse_Subclasse(txtCodIdTclasubcla.Text)
        End If
    End Sub

    ''' <summary>
    ''' This is the economic-activity code box. Its value is matched against the codigo column, not
    ''' cod_id.
    ''' </summary>
    Private Sub txtCodigoCnae_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodigoCnae.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarCnae1(Me, "LocalizarAtividadeEconomica", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodigoCnae.Text <> "" Then LocalizarAtividadeEconomica(txtCodigoCnae.Text)
        End If
    End Sub

    ''' <summary>
    ''' This is the connection-phase code box; its lookup fills the wire count and phases as well.
    ''' </summary>
    Private Sub txtCodIdTfascon_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon.Text <> "" Then LocalizarFasesConexao(txtCodIdTfascon.Text)
        End If
    End Sub

    Private Sub txtCodIdTgruten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTgruten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarGrupoTensao(Me, "LocalizarGrupoTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTgruten.Text <> "" Then LocalizarGrupoTensao(txtCodIdTgruten.Text)
        End If
    End Sub

    ''' <summary>
    ''' This is the voltage code box; its lookup fills the voltage value and the description.
    ''' </summary>
    Private Sub txtCodIdTten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTensao(Me, "LocalizarTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTten.Text <> "" Then LocalizarTensao(txtCodIdTten.Text)
        End If
    End Sub

    Private Sub txtCodIdTgrutar_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTgrutar.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarGrupoTarifario(Me, "LocalizarGrupoTarifario", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTgrutar.Text <> "" Then LocalizarGrupoTarifario(txtCodIdTgrutar.Text)
        End If
    End Sub

    Private Sub txtCodIdTsitati_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitati.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitati.Text <> "" Then LocalizarSituacaoAtivacao(txtCodIdTsitati.Text)
        End If
    End Sub

    ''' <summary>
    ''' This is the last reference group, the location area, and its handler has the same F3/Enter
    ''' shape as the others.
    ''' </summary>
    Private Sub txtCodIdTare_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTare.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTare.Text <> "" Then LocalizarAreaLocalizacao(txtCodIdTare.Text)
        End If
    End Sub

    ' Botoes Limpar: cada um limpa o codigo, o que o seu Localizar preenche e o id oculto
    Private Sub btLimparPontoNotavel_Click(sender As Object, e As EventArgs) Handles btLimparPontoNotavel.Click
        txtIdPonnot.Clear()
        txtCodidPonnot.Clear()
        ' Focus goes back to the code box so the user can type a new code straight away. Every
        ' Limpar handler below ends the same way.
        txtCodidPonnot.Focus()
    End Sub
    Private Sub btLimparTransformadoraSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparTransformadoraSubestacao.Click
        txtIdUntrs.Clear()
        txtCodIdUntrs.Clear()
        txtCodIdUntrs.Focus()
    End Sub
    Private Sub btLimparMediaTensao_Click(sender As Object, e As EventArgs) Handles btLimparMediaTensao.Click
        txtidCtmt.Clear()
        txtCodIdCtmt.Clear()
        txtNomCtmt.Clear()
        txtCodIdCtmt.Focus()
    End Sub
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        txtIdConj.Clear()
        txtCodIdConj.Clear()
        txtNomConj.Clear()
        ' Both checkboxes are unchecked here as well, so this reset matches what LocalizarConjunto
        ' does on no match.
        chkSistInteConj.Checked = False
        chkSistSsubtConj.Checked = False
        txtCodIdConj.Focus()
    End Sub
    Private Sub btLimparClasse_Subclasse_Click(sender As Object, e As EventArgs) Handles btLimparClasse_Subclasse.Click
        txtIdTclasubcla.Clear()
        txtCodIdTclasubcla.Clear()
        txtDescrTclasubcla.Clear()
        txtCodIdTclasubcla.Focus()
    End Sub
    Private Sub btLimparAtividadeEconomica_Click(sender As Object, e As EventArgs) Handles btLimparAtividadeEconomica.Click
        txtIdCnae.Clear()
        txtCodigoCnae.Clear()
        txtDescricaoCnae.Clear()
        txtCodigoCnae.Focus()
    End Sub
    Private Sub btLimparFasesConexao_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao.Click
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
        ' All four boxes of the phase group are cleared, including the wire count and phases that
        ' LocalizarFasesConexao fills.
        txtQuantFiosTfascon.Clear()
        txtFasesTfascon.Clear()
        txtCodIdTfascon.Focus()
    End Sub
    Private Sub btLimparGrupoTensao_Click(sender As Object, e As EventArgs) Handles btLimparGrupoTensao.Click
        txtIdTgruten.Clear()
        txtCodIdTgruten.Clear()
        txtDescrTgruten.Clear()
        txtCodIdTgruten.Focus()
    End Sub
    Private Sub btLimparTensao_Click(sender As Object, e As EventArgs) Handles btLimparTensao.Click
        txtIdTten.Clear()
        txtCodIdTten.Clear()
        ' The voltage value box is cleared along with the description, since LocalizarTensao fills
        ' both.
        txtTenTten.Clear()
        txtDescrTten.Clear()
        txtCodIdTten.Focus()
    End Sub
    Private Sub btLimparGrupoTarifario_Click(sender As Object, e As EventArgs) Handles btLimparGrupoTarifario.Click
        txtIdTgrutar.Clear()
        txtCodIdTgrutar.Clear()
        txtDescrTgrutar.Clear()
        txtCodIdTgrutar.Focus()
    End Sub
    Private Sub btLimparSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoAtivacao.Click
        txtIdTsitati.Clear()
        txtCodIdTsitati.Clear()
        txtDescrTsitati.Clear()
        txtCodIdTsitati.Focus()
    End Sub
    Private Sub btLimparAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLimparAreaLocalizacao.Click
        ' As with the other Limpar handlers, only this group's boxes change. The rest of the form
        ' and the database are untouched.
        txtIdTare.Clear()
        txtCodIdTare.Clear()
        txtDescrTare.Clear()
        txtCodIdTare.Focus()
    End Sub


#End Region

End Class
