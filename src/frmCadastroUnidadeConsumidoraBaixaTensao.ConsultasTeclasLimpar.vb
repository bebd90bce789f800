Imports ADODB
Imports Falcon_Sup
Partial Public Class frmCadastroUnidadeConsumidoraBaixaTensao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes text fit inside a single-quoted MySQL literal. Backslashes are doubled because MySQL
    ''' treats them as escapes by default, and quotes are doubled, so O'Neil\x becomes O''Neil\\x.
    ''' The two replacements touch different characters, so their order does not change the result.
    ''' </summary>
    Private Function EscaparSql(ByVal valor As String) As String
        ' The substation, feeder set, class/subclass, CNAE, phases, voltage group, voltage, tariff
        ' group, activation status and area lookups, plus Excluir, all quote their value through
        ' this helper. LocalizarPontoNotavel, LocalizarTransformadoraDistribuicao,
        ' LocalizarTransformadoraSubestacao and LocalizarMediaTensao repeat the same two Replace
        ' calls inline instead, so any change to the quoting has to be made in all of those places
        ' together.
        Return Replace(Replace(valor, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' Fills the substation fields from the row whose cod_id matches. If it finds no row, the id
    ''' and name are cleared; if the query fails, the fields keep their previous values.
    ''' </summary>
    Public Sub LocalizarSubestacao(ByVal idCodigo As String)
        ' Only the table name is wrapped in backticks; the schema name from Integracao.BD_Bdgd is
        ' joined in bare, so it must be a plain identifier. For a typed code SE'01 the clause
        ' becomes `cod_id` = 'SE''01', which MySQL reads back as SE'01.
        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            ' Only the current row after the query, the first one returned, is read, so if several
            ' sub rows share a cod_id the others are ignored.
            If rsQuery.RecordCount > 0 Then
                ' The id goes through Set_String_MySql with the raw Value, while the text columns
                ' hand the Field object itself to ValidarCampo with "" as the second argument. The
                ' two helpers take different inputs, so one cannot simply be swapped for the
                ' other.
                txtIdSub.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                ' The code box is rewritten with the stored cod_id, replacing whatever the user
                ' had typed.
                txtCodIdSub.Text = Clas_Main.ValidarCampo(rsQuery.Fields("cod_id"), "")
                txtNomSub.Text = Clas_Main.ValidarCampo(rsQuery.Fields("nom"), "")
            Else
                ' txtCodIdSub is not cleared on a miss, so the code just typed stays in the box
                ' beside an empty id and name, ready to be corrected.
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The callback is passed as the text "LocalizarConjunto". Renaming that method means changing
    ''' this string as well.
    ''' </summary>
    Private Sub btLocalizaConjunto_Click(sender As Object, e As EventArgs) Handles btLocalizaConjunto.Click
        ' Every search button in this class passes an empty third argument, as this one does.
        modPesquisa.PesquisarConjunto1(Me, "LocalizarConjunto", "")
    End Sub

    ''' <summary>
    ''' Same pattern as LocalizarSubestacao, but against the conj table. A miss clears the id, name
    ''' and flags.
    ''' </summary>
    Public Sub LocalizarConjunto(ByVal idcodigo As String)

        ' Built the same way as the substation lookup; only the table name differs.
        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`conj` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            If rsQuery.RecordCount > 0 Then
                txtIdConj.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                ' Unlike the other lookups, cod_id here is read through Set_String_MySql on its
                ' Value rather than through ValidarCampo on the Field.
                txtCodIdConj.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("cod_id").Value, False)
                ' A null nom becomes an empty string here, because DBNull.ToString returns "".
                txtNomConj.Text = rsQuery.Fields("nom").Value.ToString
                ' sist_inte and sist_subt are assigned straight to Boolean through late-bound
                ' conversion, so both columns must hold non-null values that convert to Boolean.
                chkSistInteConj.Checked = rsQuery.Fields("sist_inte").Value
                chkSistSsubtConj.Checked = rsQuery.Fields("sist_subt").Value
            Else
                ' On a miss both checkboxes fall back to False, the same state btLimparConjunto
                ' leaves, while the typed code in txtCodIdConj is kept.
                txtIdConj.Clear()
                txtNomConj.Clear()
                chkSistInteConj.Checked = False
                chkSistSsubtConj.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The string argument must match the name of the public method below.
    ''' </summary>
    Private Sub btLocalizaClasse_Subclasse_Click(sender As Object, e As EventArgs) Handles btLocalizaClasse_Subclasse.Click
        ' The callback named here is LocalizarClasse_Subclasse, defined just below, which is also
        ' what Enter in txtCodIdTclasubcla calls.
        modPesquisa.PesquisarClasse_Subclasse(Me, "LocalizarClasse_Subclasse", "")
    End Sub

    ''' <summary>
    ''' Fills the class/subclass id, code and description from the tclasubcla row whose cod_id
    ''' matches. A miss clears the id and description but keeps the typed code, and a failed query
    ''' changes nothing.
    ''' </summary>
    Public Sub LocalizarClasse_Subclasse(ByVal idcodigo As String)

        ' Class/subclass, connection phases, voltage group, voltage, tariff group, activation
        ' status and area come from the BD_Dda_Nss schema. Substation, feeder set and CNAE come
        ' from BD_Bdgd.
        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tclasubcla` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            ' As in the other lookups, only the first returned row is used.
            If rsQuery.RecordCount > 0 Then
                txtIdTclasubcla.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                txtCodIdTclasubcla.Text = Clas_Main.ValidarCampo(rsQuery.Fields("cod_id"), "")
                ' The description comes from the descr column, the same column name that tgruten,
                ' tgrutar, tsitati and tare are read from below.
                txtDescrTclasubcla.Text = Clas_Main.ValidarCampo(rsQuery.Fields("descr"), "")
            Else
                txtIdTclasubcla.Clear()
                txtDescrTclasubcla.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaAtividadeEconomica_Click(sender As Object, e As EventArgs) Handles btLocalizaAtividadeEconomica.Click
        ' The callback text must match LocalizarAtividadeEconomica, which also serves the Enter
        ' key in txtCodigoCnae.
        modPesquisa.PesquisarCnae1(Me, "LocalizarAtividadeEconomica", "")
    End Sub

    ''' <summary>
    ''' Unlike the other lookups, cnae is matched on its codigo column, not on cod_id.
    ''' </summary>
    Public Sub LocalizarAtividadeEconomica(ByVal idcodigo As String)

        ' The code is compared as text, so it must be given exactly as it is stored in codigo.
        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`cnae` where `codigo` = '" & EscaparSql(idcodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            If rsQuery.RecordCount > 0 Then
                txtIdCnae.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                ' txtCodigoCnae is rewritten from the codigo column, the same column the WHERE
                ' clause matched on, not from cod_id.
                txtCodigoCnae.Text = Clas_Main.ValidarCampo(rsQuery.Fields("codigo"), "")
                txtDescricaoCnae.Text = Clas_Main.ValidarCampo(rsQuery.Fields("descricao"), "")
            Else
                ' On a miss only the id and description are cleared; the typed CNAE code stays in
                ' txtCodigoCnae.
                txtIdCnae.Clear()
                txtDescricaoCnae.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaFasesConexao_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao.Click
        ' The callback text must stay equal to the name of LocalizarFasesConexao.
        modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub

    ''' <summary>
    ''' Fills id, code, wire count and phases together, so all four always come from the same
    ''' tfascon row.
    ''' </summary>
    Public Sub LocalizarFasesConexao(ByVal idcodigo As String)

        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            If rsQuery.RecordCount > 0 Then
                txtIdTfascon.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                txtCodIdTfascon.Text = Clas_Main.ValidarCampo(rsQuery.Fields("cod_id"), "")
                ' quant_fios and fases are both shown as text through ValidarCampo, and nothing in
                ' this method checks that the wire count is numeric.
                txtQuantFiosTfascon.Text = Clas_Main.ValidarCampo(rsQuery.Fields("quant_fios"), "")
                txtFasesTfascon.Text = Clas_Main.ValidarCampo(rsQuery.Fields("fases"), "")
            Else
                ' All three derived boxes are cleared on a miss, so no wire count or phases from
                ' an earlier row stay beside an unmatched code.
                txtIdTfascon.Clear()
                txtQuantFiosTfascon.Clear()
                txtFasesTfascon.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaGrupoTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaGrupoTensao.Click
        ' The callback text must stay equal to the name of LocalizarGrupoTensao.
        modPesquisa.PesquisarGrupoTensao(Me, "LocalizarGrupoTensao", "")
    End Sub

    ''' <summary>
    ''' Fills the voltage group id, code and description from the tgruten row with the matching
    ''' cod_id. A miss clears the id and description, and a failed query leaves every box as it was.
    ''' </summary>
    Public Sub LocalizarGrupoTensao(ByVal idcodigo As String)

        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tgruten` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            If rsQuery.RecordCount > 0 Then
                txtIdTgruten.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                txtCodIdTgruten.Text = Clas_Main.ValidarCampo(rsQuery.Fields("cod_id"), "")
                txtDescrTgruten.Text = Clas_Main.ValidarCampo(rsQuery.Fields("descr"), "")
            Else
                txtIdTgruten.Clear()
                txtDescrTgruten.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaTensao.Click
        ' The callback text must stay equal to the name of LocalizarTensao.
        modPesquisa.PesquisarTensao(Me, "LocalizarTensao", "")
    End Sub

    ''' <summary>
    ''' tten supplies both the numeric voltage (ten) and its description. Both are taken from the
    ''' same row.
    ''' </summary>
    Public Sub LocalizarTensao(ByVal idCodigo As String)
        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            If rsQuery.RecordCount > 0 Then
                txtIdTten.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                txtCodIdTten.Text = Clas_Main.ValidarCampo(rsQuery.Fields("cod_id"), "")
                ' The ten value is placed in the box as text through ValidarCampo, with no numeric
                ' formatting applied in this method.
                txtTenTten.Text = Clas_Main.ValidarCampo(rsQuery.Fields("ten"), "")
                txtDescrTten.Text = Clas_Main.ValidarCampo(rsQuery.Fields("descr"), "")
            Else
                ' On a miss the voltage box is cleared along with the id and description;
                ' txtCodIdTten keeps the typed code.
                txtIdTten.Clear()
                txtTenTten.Clear()
                txtDescrTten.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaGrupoTarifario_Click(sender As Object, e As EventArgs) Handles btLocalizaGrupoTarifario.Click
        ' The callback text must stay equal to the name of LocalizarGrupoTarifario.
        modPesquisa.PesquisarGrupoTarifario(Me, "LocalizarGrupoTarifario", "")
    End Sub

    ''' <summary>
    ''' Fills the tariff group id, code and description from tgrutar, matched on cod_id. A miss
    ''' clears the id and description, and a failed query leaves the boxes untouched.
    ''' </summary>
    Public Sub LocalizarGrupoTarifario(ByVal idCodigo As String)
        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tgrutar` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            If rsQuery.RecordCount > 0 Then
                txtIdTgrutar.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                txtCodIdTgrutar.Text = Clas_Main.ValidarCampo(rsQuery.Fields("cod_id"), "")
                txtDescrTgrutar.Text = Clas_Main.ValidarCampo(rsQuery.Fields("descr"), "")
            Else
                txtIdTgrutar.Clear()
                txtDescrTgrutar.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoAtivacao.Click
        ' The callback text must stay equal to the name of LocalizarSituacaoAtivacao.
        modPesquisa.PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
    End Sub

    ''' <summary>
    ''' Same pattern against tsitati in BD_Dda_Nss: id, code and description come from the first
    ''' matching row, and a miss clears the id and description.
    ''' </summary>
    Public Sub LocalizarSituacaoAtivacao(ByVal idCodigo As String)
        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitati` where `cod_id` = '" & EscaparSql(idCodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            If rsQuery.RecordCount > 0 Then
                txtIdTsitati.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                txtCodIdTsitati.Text = Clas_Main.ValidarCampo(rsQuery.Fields("cod_id"), "")
                txtDescrTsitati.Text = Clas_Main.ValidarCampo(rsQuery.Fields("descr"), "")
            Else
                txtIdTsitati.Clear()
                txtDescrTsitati.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLocalizaAreaLocalizacao.Click
        ' The callback text must stay equal to the name of LocalizarAreaLocalizacao.
        modPesquisa.PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
    End Sub

    ''' <summary>
    ''' Same pattern against tare in BD_Dda_Nss: id, code and description come from the first
    ''' matching row, and a miss clears the id and description.
    ''' </summary>
    Public Sub LocalizarAreaLocalizacao(ByVal idcodigo As String)

        Dim SQLComand As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tare` where `cod_id` = '" & EscaparSql(idcodigo) & "'"
        Dim rsQuery As New Recordset
        If Clas_MySQL.Query_Consult(SQLComand, rsQuery, True, True) Then
            If rsQuery.RecordCount > 0 Then
                txtIdTare.Text = Clas_Main.Set_String_MySql(rsQuery.Fields("id").Value, False)
                txtCodIdTare.Text = Clas_Main.ValidarCampo(rsQuery.Fields("cod_id"), "")
                txtDescrTare.Text = Clas_Main.ValidarCampo(rsQuery.Fields("descr"), "")
            Else
                txtIdTare.Clear()
                txtDescrTare.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        ' The button only forwards to Excluir, which holds the checks and the confirmation.
        Excluir()
    End Sub

    ''' <summary>
    ''' Does nothing, and shows no message, until a unit has been loaded into txtId. The delete then
    ''' also needs a Yes answer.
    ''' </summary>
    Private Sub Excluir()
        ' When txtId is empty, for example before any unit is loaded or after Mod_Head.Form_Clear,
        ' this test makes the button a silent no-op.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = MsgBoxResult.Yes Then
                ' The id is quoted and escaped like the lookup codes, so it is compared as a
                ' string literal.
                Dim idSql As String = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = '" & EscaparSql(txtId.Text) & "'"
                ' Nothing from Execute is read back, so this method cannot tell a deleted row from
                ' an id that matched none.
                Clas_MySQL.Execute(idSql, True, True, 0)
                ' Clearing runs right after Execute, whatever its outcome, and focus returns to
                ' the code box for the next entry.
                Mod_Head.Form_Clear(Me)
                ' Select puts the caret in txtCod_id, where Enter or F3 start the next lookup
                ' through txtCod_id_KeyDown.
                txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' The callback text "Localizar" names the method that loads a unit, which is the same one
        ' the Enter key calls.
        modPesquisa.PesquisarUniConsumBaixaTensao(Me, "Localizar", "")
    End Sub

    ''' <summary>
    ''' F3 opens the unit search. Enter looks up the typed code directly.
    ''' </summary>
    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        ' The two key tests are separate Ifs, but each KeyDown carries a single KeyCode, so at
        ' most one branch runs.
        If e.KeyCode = Keys.F3 Then
            ' Stops the key from reaching the TextBox, so no character or beep follows the search.
            e.SuppressKeyPress = True
            modPesquisa.PesquisarUniConsumBaixaTensao(Me, "Localizar", "")
        End If

        ' Keys.Return and Keys.Enter share the value 13, so this test matches the same key as the
        ' Keys.Enter checks in the other handlers.
        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            ' A blank code is ignored rather than sent as an empty-string lookup.
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If
    End Sub

    Private Sub txtCodidPonnot_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodidPonnot.KeyDown
        ' Same F3/Enter scheme as txtCod_id_KeyDown, aimed at the service point search and its
        ' LocalizarPontoNotavel callback.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarPontoNotavel(Me, "LocalizarPontoNotavel", "")
        End If

        ' Enter on an empty box does nothing beyond suppressing the key.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodidPonnot.Text <> "" Then LocalizarPontoNotavel(txtCodidPonnot.Text)
        End If
    End Sub

    Private Sub txtCodIdUntrd_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdUntrd.KeyDown
        ' F3 opens the distribution transformer search, whose callback text must stay equal to
        ' LocalizarTransformadoraDistribuicao.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTransformadoraDistribuicao(Me, "LocalizarTransformadoraDistribuicao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdUntrd.Text <> "" Then LocalizarTransformadoraDistribuicao(txtCodIdUntrd.Text)
        End If
    End Sub

    Private Sub txtCodIdUntrs_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdUntrs.KeyDown
        ' F3 opens the substation transformer search, whose callback text must stay equal to
        ' LocalizarTransformadoraSubestacao.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdUntrs.Text <> "" Then LocalizarTransformadoraSubestacao(txtCodIdUntrs.Text)
        End If
    End Sub

    Private Sub txtCodIdCtmt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdCtmt.KeyDown
        ' The callback text for the medium voltage circuit search is LocalizarMediaTensao, the
        ' same method Enter calls below.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdCtmt.Text <> "" Then LocalizarMediaTensao(txtCodIdCtmt.Text)
        End If
    End Sub

    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        ' The same search and callback that btLocalizaSubestacao_Click uses, so F3 and the button
        ' behave alike.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then LocalizarSubestacao(txtCodIdSub.Text)
        End If
    End Sub

    Private Sub txtCodIdConj_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        ' The same search and callback as btLocalizaConjunto_Click, so F3 and the button behave
        ' alike.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdConj.Text <> "" Then LocalizarConjunto(txtCodIdConj.Text)
        End If
    End Sub

    Private Sub txtCodIdTclasubcla_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTclasubcla.KeyDown
        ' The same search and callback as btLocalizaClasse_Subclasse_Click.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarClasse_Subclasse(Me, "LocalizarClasse_Subclasse", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTclasubcla.Text <> "" Then LocalizarClasse_Subclasse(txtCodIdTclasubcla.Text)
        End If
    End Sub

    Private Sub txtCodigoCnae_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodigoCnae.KeyDown
        ' The same CNAE search and callback as btLocalizaAtividadeEconomica_Click.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarCnae1(Me, "LocalizarAtividadeEconomica", "")
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter hands the box text over unchanged, so any surrounding spaces become part of
            ' the codigo being compared.
            e.SuppressKeyPress = True
            If txtCodigoCnae.Text <> "" Then LocalizarAtividadeEconomica(txtCodigoCnae.Text)
        End If
    End Sub

    Private Sub txtCodIdTfascon_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        ' The same search and callback as btLocalizaFasesConexao_Click.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTfascon.Text <> "" Then LocalizarFasesConexao(txtCodIdTfascon.Text)
        End If
    End Sub

    Private Sub txtCodIdTgruten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTgruten.KeyDown
        ' The same search and callback as btLocalizaGrupoTensao_Click.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarGrupoTensao(Me, "LocalizarGrupoTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTgruten.Text <> "" Then LocalizarGrupoTensao(txtCodIdTgruten.Text)
        End If
    End Sub

    Private Sub txtCodIdTten_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTten.KeyDown
        ' The same search and callback as btLocalizaTensao_Click.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTensao(Me, "LocalizarTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTten.Text <> "" Then LocalizarTensao(txtCodIdTten.Text)
        End If
    End Sub

    Private Sub txtCodIdTgrutar_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTgrutar.KeyDown
        ' The same search and callback as btLocalizaGrupoTarifario_Click.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarGrupoTarifario(Me, "LocalizarGrupoTarifario", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTgrutar.Text <> "" Then LocalizarGrupoTarifario(txtCodIdTgrutar.Text)
        End If
    End Sub

    Private Sub txtCodIdTsitati_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsitati.KeyDown
        ' The same search and callback as btLocalizaSituacaoAtivacao_Click.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsitati.Text <> "" Then LocalizarSituacaoAtivacao(txtCodIdTsitati.Text)
        End If
    End Sub

    Private Sub txtCodIdTare_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTare.KeyDown
        ' The same search and callback as btLocalizaAreaLocalizacao_Click.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            modPesquisa.PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTare.Text <> "" Then LocalizarAreaLocalizacao(txtCodIdTare.Text)
        End If
    End Sub

    ' Botoes Limpar: cada um limpa o codigo, o que o seu Localizar preenche e o id oculto
    Private Sub btLimparPontoNotavel_Click(sender As Object, e As EventArgs) Handles btLimparPontoNotavel.Click
        ' Only the id and code are cleared, because LocalizarPontoNotavel fills no other box.
        txtIdPonnot.Clear()
        txtCodidPonnot.Clear()
        txtCodidPonnot.Focus()
    End Sub
    Private Sub btLimparTransformadoraDistribuicao_Click(sender As Object, e As EventArgs) Handles btLimparTransformadoraDistribuicao.Click
        ' LocalizarTransformadoraDistribuicao fills only the id and code, so those are the only
        ' boxes reset here.
        txtIdUntrd.Clear()
        txtCodIdUntrd.Clear()
        txtCodIdUntrd.Focus()
    End Sub
    Private Sub btLimparTransformadoraSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparTransformadoraSubestacao.Click
        ' LocalizarTransformadoraSubestacao fills only the id and code, so those are the only
        ' boxes reset here.
        txtIdUntrs.Clear()
        txtCodIdUntrs.Clear()
        txtCodIdUntrs.Focus()
    End Sub
    Private Sub btLimparMediaTensao_Click(sender As Object, e As EventArgs) Handles btLimparMediaTensao.Click
        txtIdCtmt.Clear()
        txtCodIdCtmt.Clear()
        ' The circuit name is cleared too, because LocalizarMediaTensao fills it from nom.
        txtNomCtmt.Clear()
        txtCodIdCtmt.Focus()
    End Sub
    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        ' Clears the same three boxes that LocalizarSubestacao fills, including the code the user
        ' typed.
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        txtIdConj.Clear()
        txtCodIdConj.Clear()
        txtNomConj.Clear()
        ' Both checkboxes are reset to False, the same state a missed LocalizarConjunto lookup
        ' leaves.
        chkSistInteConj.Checked = False
        chkSistSsubtConj.Checked = False
        txtCodIdConj.Focus()
    End Sub
    Private Sub btLimparClasse_Subclasse_Click(sender As Object, e As EventArgs) Handles btLimparClasse_Subclasse.Click
        ' Clears the three boxes LocalizarClasse_Subclasse fills.
        txtIdTclasubcla.Clear()
        txtCodIdTclasubcla.Clear()
        txtDescrTclasubcla.Clear()
        txtCodIdTclasubcla.Focus()
    End Sub
    Private Sub btLimparAtividadeEconomica_Click(sender As Object, e As EventArgs) Handles btLimparAtividadeEconomica.Click
        ' Clears the three boxes LocalizarAtividadeEconomica fills, including the typed codigo.
        txtIdCnae.Clear()
        txtCodigoCnae.Clear()
        txtDescricaoCnae.Clear()
        txtCodigoCnae.Focus()
    End Sub
    Private Sub btLimparFasesConexao_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao.Click
        ' Clears all four boxes LocalizarFasesConexao fills, so no wire count or phases are left
        ' behind.
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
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
        ' Clears all four boxes LocalizarTensao fills, including the voltage value.
        txtIdTten.Clear()
        txtCodIdTten.Clear()
        txtTenTten.Clear()
        txtDescrTten.Clear()
        txtCodIdTten.Focus()
    End Sub
    Private Sub btLimparGrupoTarifario_Click(sender As Object, e As EventArgs) Handles btLimparGrupoTarifario.Click
        ' Clears the three boxes LocalizarGrupoTarifario fills.
        txtIdTgrutar.Clear()
        txtCodIdTgrutar.Clear()
        txtDescrTgrutar.Clear()
        txtCodIdTgrutar.Focus()
    End Sub
    Private Sub btLimparSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoAtivacao.Click
        ' Clears the three boxes LocalizarSituacaoAtivacao fills.
        txtIdTsitati.Clear()
        txtCodIdTsitati.Clear()
        txtDescrTsitati.Clear()
        txtCodIdTsitati.Focus()
    End Sub
    Private Sub btLimparAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLimparAreaLocalizacao.Click
        ' Clears the three boxes LocalizarAreaLocalizacao fills.
        txtIdTare.Clear()
        txtCodIdTare.Clear()
        txtDescrTare.Clear()
        ' Focus returns to the code box, where F3 or Enter restarts the lookup through its KeyDown
        ' handler.
        txtCodIdTare.Focus()
    End Sub

End Class
