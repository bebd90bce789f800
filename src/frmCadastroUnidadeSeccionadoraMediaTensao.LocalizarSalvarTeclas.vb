Imports ADODB
Imports Falcon_Sup.Mod_Const
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_XML
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_File_Hand

Partial Public Class frmCadastroUnidadeSeccionadoraMediaTensao
    Inherits Form

#Region "ATRIBUTOS INTERNOS"
#End Region

#Region "MÉTODOS PÚBLICOS"

    Public Sub Localizar(ByVal idcodigo As String)
        '******************************************************************
        '** PROCESSO...: Esta rotina tem a finalidade para carregar os
        '** PROCESSO...: dados do formulário segundo o identificador, 
        '** PROCESSO...: informado através do parâmetro idcodigo, ao qual  
        '** PROCESSO...: recebe o valor do campo "cod_id".
        '** 
        '** ENTRADAS..: idcodigo = Identificador do registro a ser 
        '**                        localizado.
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '** CRIAÇÃO...: 21/09/2010.
        '*******************************************************************

        Dim SQL As String
        ' Query_Consult fills this Recordset, and only the first row is read.
        Dim RSQuery As New Recordset

        'selecionando o registro
        SQL = "select * from " & Integracao.BD_Bdgd & ".`" & TABELA & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"


        'limpando os formulário 
        Form_Clear(Me)

        'abrindo o registro
        If Query_Consult(SQL, RSQuery, True, True) Then
            With RSQuery
                ' Form_Clear already ran before the query. If no row matches the code, every field
                ' stays empty, including txtId, and a following save inserts a new row.
                If .RecordCount > 0 Then
                    '' obtendo os valores atribuídos do registro obtido 
                    txtId.Text = Format(.Fields.Item("id").Value, "00000")
                    ' ValidarCampo is given "" as the value to show when the column has no usable
                    ' value.
                    txtCod_id.Text = ValidarCampo(.Fields.Item("cod_id"), "")
                    txtDist.Text = ValidarCampo(.Fields.Item("dist"), "")
                    txtPac_1.Text = ValidarCampo(.Fields.Item("pac_1"), "")
                    txtPac_2.Text = ValidarCampo(.Fields.Item("pac_2"), "")
                    txtIdTfascon.Text = ValidarCampo(.Fields.Item("id_tfascon"), "")
                    txtCodIdTfascon.Text = ValidarCampo(.Fields.Item("fas_con"), "")
                    txtQuantFiosTfascon.Text = ValidarCampo(.Fields.Item("quant_fios_tfascon"), "")
                    txtFasesTfascon.Text = ValidarCampo(.Fields.Item("fases_tfascon"), "")
                    txtIdTsitati.Text = ValidarCampo(.Fields.Item("id_tsitati"), "")
                    txtCodIdTsitati.Text = ValidarCampo(.Fields.Item("sit_ativ"), "")
                    txtDescrTsitati.Text = ValidarCampo(.Fields.Item("ds_tsitati"), "")
                    txtIdTuni.Text = ValidarCampo(.Fields.Item("id_tuni"), "")
                    txtCodIdTuni.Text = ValidarCampo(.Fields.Item("tip_unid"), "")
                    txtUnidadeTuni.Text = ValidarCampo(.Fields.Item("unidade_tuni"), "")
                    txtDescrTuni.Text = ValidarCampo(.Fields.Item("ds_tuni"), "")
                    txtIdTnorope.Text = ValidarCampo(.Fields.Item("id_tnorope"), "")
                    txtCodIdTnorope.Text = ValidarCampo(.Fields.Item("p_n_ope"), "")
                    txtDescrTnorope.Text = ValidarCampo(.Fields.Item("ds_tnorope"), "")
                    txtIdTcapelfu.Text = ValidarCampo(.Fields.Item("id_tcapelfu"), "")
                    txtCodIdTcapelfu.Text = ValidarCampo(.Fields.Item("cap_elo"), "")
                    txtDescrTcapelfu.Text = ValidarCampo(.Fields.Item("ds_tcapelfu"), "")
                    txtIdTcor.Text = ValidarCampo(.Fields.Item("id_tcor"), "")
                    txtCodIdTcor.Text = ValidarCampo(.Fields.Item("cor_nom"), "")
                    txtCorrTcor.Text = ValidarCampo(.Fields.Item("corr_tcor"), "")
                    txtDescrTcor.Text = ValidarCampo(.Fields.Item("ds_tcor"), "")

                    ' The column value is converted to Boolean. Any nonzero value checks the box.
                    chkTlcd.Checked = .Fields.Item("tlcd").Value

                    ' The picker shows the stored date. Salvar writes it back as a date only.
                    dtpDat_con.Value = .Fields.Item("dat_con").Value

                    txtIdTpos.Text = ValidarCampo(.Fields.Item("id_tpos"), "")
                    txtCodIdTpos.Text = ValidarCampo(.Fields.Item("pos"), "")
                    txtDescrTpos.Text = ValidarCampo(.Fields.Item("ds_tpos"), "")
                    txtIdCtmt.Text = ValidarCampo(.Fields.Item("id_ctmt"), "")
                    txtCodIdCtmt.Text = ValidarCampo(.Fields.Item("ctmt"), "")
                    txtNomCtmt.Text = ValidarCampo(.Fields.Item("ds_ctmt"), "")
                    txtIdUntrs.Text = ValidarCampo(.Fields.Item("id_untrs"), "")
                    txtCodIdUntrs.Text = ValidarCampo(.Fields.Item("uni_tr_s"), "")
                    txtIdSub.Text = ValidarCampo(.Fields.Item("id_sub"), "")
                    txtCodIdSub.Text = ValidarCampo(.Fields.Item("sub"), "")
                    txtNomSub.Text = ValidarCampo(.Fields.Item("ds_sub"), "")
                    txtIdConj.Text = ValidarCampo(.Fields.Item("id_conj"), "")
                    txtCodIdConj.Text = ValidarCampo(.Fields.Item("conj"), "")
                    txtNomConj.Text = ValidarCampo(.Fields.Item("ds_conj"), "")

                    ' These flags are loaded the same way as tlcd and saved back as TRUE or FALSE.
                    chkSistInteConj.Checked = .Fields.Item("sist_inte_conj").Value
                    chkSistSsubtConj.Checked = .Fields.Item("sist_subt_conj").Value

                    txtMun.Text = ValidarCampo(.Fields.Item("mun"), "")
                    txtIdTare.Text = ValidarCampo(.Fields.Item("id_tare"), "")
                    txtCodIdTare.Text = ValidarCampo(.Fields.Item("are_loc"), "")
                    txtDescrTare.Text = ValidarCampo(.Fields.Item("ds_tare"), "")
                    txtDescr.Text = ValidarCampo(.Fields.Item("descr"), "")
                End If
            End With

        End If

    End Sub

#End Region

#Region "MÉTODOS PRIVADOS"

    '-------------------------------------------------------------------------------------
    'EVENTOS DO FORMUALRIO
    Private Sub btNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNovo.Click
        '*******************************************************************
        '** PROCESSO...: Evento responsável por limpar os dados do form
        '** PROCESSO...: para receber novos dados 
        '** 
        '** ENTRADAS..: Padrão
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '** CRIAÇÃO...: 21/09/2010.
        '*******************************************************************
        ' ''limpando os formulário 
        Form_Clear(Me)
        ' The form is cleared, including txtId, so the next save inserts. Focus returns to the
        ' unit code, which is a required field.
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalvar.Click
        '*******************************************************************
        '** PROCESSO...: Evento responsável por salvar os dados do form
        '**
        '** ENTRADAS..: Padrão
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '** CRIAÇÃO...: 21/09/2010.
        '*******************************************************************

        Salvar()
    End Sub
    '
    'MÉTODOS DO FORMULÁRIO
    '-------------------------------------------------------------------------------------

    Private Sub Salvar()
        '*******************************************************************
        '** PROCESSO...: Esta rotina tem a finalidade de salvar os dados do 
        '** PROCESSO...: formulário gravando em campo de descrição, a string
        '** PROCESSO...: formada pelos dados dos conteróles do formulário.  
        '** PROCESSO...: Contendo as seguintes validações:
        '** PROCESSO...: 1) Testar se há campos obrigatórios não preenchidos
        '** PROCESSO...: 2) Teste os campos numéricos inteiros e reais dos
        '**                 valores digitados.
        '** 
        '** ENTRADAS..: NENHUMA
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '** CRIAÇÃO...: 21/09/2010.
        '*******************************************************************

        Dim SQL As String

        'impedindo valores de campos texto não conformes
        Dim ArrayCtrlNaoAceitos() As Control = {txtCod_id, txtDist, txtPac_1, txtPac_2,
                                                txtCodIdTfascon, txtCodIdTsitati, txtCodIdTuni,
                                                txtCodIdTnorope, txtCodIdTcapelfu, txtCodIdTcor,
                                                txtCodIdTpos, txtCodIdCtmt, txtCodIdUntrs,
                                                txtCodIdSub, txtCodIdConj, txtMun, txtCodIdTare}

        'tem campos que não foram preenchidos
        Dim EhCamposNaoPreenchidos As String = TestarCampos(ArrayCtrlNaoAceitos)

        'existe campos não preenchidos obrigatórios
        If EhCamposNaoPreenchidos.Length > 0 Then
            ' The message text is built by TestarCampos from the required fields left empty.
            ' Nothing is sent to the database in that case.
            MsgBox(EhCamposNaoPreenchidos, MsgBoxStyle.Exclamation, "Atenção")
            ' Leaving here keeps txtId untouched, so a later save still chooses insert or update
            ' as before.
            Exit Sub
        End If


        ' A blank txtId means the screen holds a new unit, so an INSERT is built. MySQL's "insert
        ' ... set col=val" form lets both branches share the same column list below.
        SQL = "insert into " & Integracao.BD_Bdgd & ".`" & TABELA & "` set "

        ' txtId is filled only by Localizar or by a successful insert. Any non-empty text turns
        ' the statement into an UPDATE of that row.
        If txtId.Text.Length > 0 Then
            SQL = "update " & Integracao.BD_Bdgd & ".`" & TABELA & "` set "
        End If

        ' Every text column goes through Set_String_MySql before being placed between single
        ' quotes.
        SQL = SQL & "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
        SQL = SQL & "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
        SQL = SQL & "`pac_1`='" & Set_String_MySql(txtPac_1.Text, True) & "',"
        SQL = SQL & "`pac_2`='" & Set_String_MySql(txtPac_2.Text, True) & "',"
        ' Reference-table ids are written unquoted through Set_Double_MySql. Their code and
        ' description companions are written as quoted strings.
        SQL = SQL & "`id_tfascon`=" & Set_Double_MySql(txtIdTfascon.Text) & ","
        SQL = SQL & "`fas_con`='" & Set_String_MySql(txtCodIdTfascon.Text, True) & "',"
        SQL = SQL & "`quant_fios_tfascon`=" & Set_Double_MySql(txtQuantFiosTfascon.Text) & ","
        SQL = SQL & "`fases_tfascon`=" & Set_Double_MySql(txtFasesTfascon.Text) & ","
        SQL = SQL & "`id_tsitati`=" & Set_Double_MySql(txtIdTsitati.Text) & ","
        SQL = SQL & "`sit_ativ`='" & Set_String_MySql(txtCodIdTsitati.Text, True) & "',"
        SQL = SQL & "`ds_tsitati`='" & Set_String_MySql(txtDescrTsitati.Text, True) & "',"
        SQL = SQL & "`id_tuni`=" & Set_Double_MySql(txtIdTuni.Text) & ","
        SQL = SQL & "`tip_unid`='" & Set_String_MySql(txtCodIdTuni.Text, True) & "',"
        SQL = SQL & "`unidade_tuni`='" & Set_String_MySql(txtUnidadeTuni.Text, True) & "',"
        SQL = SQL & "`ds_tuni`='" & Set_String_MySql(txtDescrTuni.Text, True) & "',"
        SQL = SQL & "`id_tnorope`=" & Set_Double_MySql(txtIdTnorope.Text) & ","
        SQL = SQL & "`p_n_ope`='" & Set_String_MySql(txtCodIdTnorope.Text, True) & "',"
        SQL = SQL & "`ds_tnorope`='" & Set_String_MySql(txtDescrTnorope.Text, True) & "',"
        SQL = SQL & "`id_tcapelfu`=" & Set_Double_MySql(txtIdTcapelfu.Text) & ","
        SQL = SQL & "`cap_elo`='" & Set_String_MySql(txtCodIdTcapelfu.Text, True) & "',"
        SQL = SQL & "`ds_tcapelfu`='" & Set_String_MySql(txtDescrTcapelfu.Text, True) & "',"
        SQL = SQL & "`id_tcor`=" & Set_Double_MySql(txtIdTcor.Text) & ","
        SQL = SQL & "`cor_nom`='" & Set_String_MySql(txtCodIdTcor.Text, True) & "',"
        SQL = SQL & "`corr_tcor`='" & Set_String_MySql(txtCorrTcor.Text, True) & "',"
        SQL = SQL & "`ds_tcor`='" & Set_String_MySql(txtDescrTcor.Text, True) & "',"

        ' The Boolean is concatenated as the text "True" or "False". MySQL reads these as the
        ' keywords TRUE and FALSE, storing 1 or 0.
        SQL = SQL & "`tlcd` = " & chkTlcd.Checked & ", "

        ' The date is written as an ISO yyyy-MM-dd literal, so it does not depend on the Windows
        ' regional date format. Any time part in the picker is dropped.
        SQL = SQL & "`dat_con`='" & Format(dtpDat_con.Value, "yyyy-MM-dd") & "',"

        SQL = SQL & "`id_tpos`=" & Set_Double_MySql(txtIdTpos.Text) & ","
        SQL = SQL & "`pos`='" & Set_String_MySql(txtCodIdTpos.Text, True) & "',"
        SQL = SQL & "`ds_tpos`='" & Set_String_MySql(txtDescrTpos.Text, True) & "',"
        SQL = SQL & "`id_ctmt`=" & Set_Double_MySql(txtIdCtmt.Text) & ","
        SQL = SQL & "`ctmt`='" & Set_String_MySql(txtCodIdCtmt.Text, True) & "',"
        SQL = SQL & "`ds_ctmt`='" & Set_String_MySql(txtNomCtmt.Text, True) & "',"
        SQL = SQL & "`id_untrs`=" & Set_Double_MySql(txtIdUntrs.Text) & ","
        SQL = SQL & "`uni_tr_s`='" & Set_String_MySql(txtCodIdUntrs.Text, True) & "',"
        SQL = SQL & "`id_sub`=" & Set_Double_MySql(txtIdSub.Text) & ","
        SQL = SQL & "`sub`='" & Set_String_MySql(txtCodIdSub.Text, True) & "',"
        SQL = SQL & "`ds_sub`='" & Set_String_MySql(txtNomSub.Text, True) & "',"
        SQL = SQL & "`id_conj`=" & Set_Double_MySql(txtIdConj.Text) & ","
        SQL = SQL & "`conj`='" & Set_String_MySql(txtCodIdConj.Text, True) & "',"
        SQL = SQL & "`ds_conj`='" & Set_String_MySql(txtNomConj.Text, True) & "',"

        ' The two system flags follow the same True/False to 1/0 rule as tlcd.
        SQL = SQL & "`sist_inte_conj` = " & chkSistInteConj.Checked & ", "
        SQL = SQL & "`sist_subt_conj` = " & chkSistSsubtConj.Checked & ", "

        ' mun goes in as a number, not a quoted string. This matches the integer-only key filter
        ' on txtMun.
        SQL = SQL & "`mun`=" & Set_Double_MySql(txtMun.Text) & ","
        SQL = SQL & "`id_tare`=" & Set_Double_MySql(txtIdTare.Text) & ","
        SQL = SQL & "`are_loc`='" & Set_String_MySql(txtCodIdTare.Text, True) & "',"
        SQL = SQL & "`ds_tare`='" & Set_String_MySql(txtDescrTare.Text, True) & "',"
        ' This is the last column, so it has no trailing comma. The WHERE clause, if any, follows
        ' directly. A column added after it must move the comma here.
        SQL = SQL & "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"

        ' The WHERE clause is appended only for an update. txtId is concatenated unquoted. After
        ' Localizar it holds the zero-padded id, for example 42 shown as "00042", which MySQL
        ' reads as the number 42.
        If txtId.Text.Length > 0 Then
            SQL = SQL & " where `id` =" & txtId.Text
        End If

        ' txtId is set only after the statement succeeds. A second click on Salvar then updates
        ' the row just created instead of inserting a duplicate. If Execute fails, txtId stays
        ' empty and the next attempt inserts again.
        If Execute(SQL, True, True, 0) Then
            If txtId.Text.Length = 0 Then
                txtId.Text = Get_Last_Insert_ID(TABELA, "")
            End If
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If
    End Sub

    '-------------------------------------------------------------------------------------
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMun.KeyPress
        '*******************************************************************
        '** PROCESSO...: Esta rotina tem a finalidade permitir somente a digitação de números
        '** PROCESSO...: inteiros positivos
        '** 
        '** CRIAÇÃO...: 21/09/2010.
        '*******************************************************************
        SomenteInteger(e.KeyChar, CType(sender, TextBox), False)

    End Sub

    '-----------------------------------------------------------
    '-- PESQUISA TABELAS DE VALORES

    Private Sub txtCodIdTfascon_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        '*******************************************************************
        '** PROCESSO...: Este evento tem a finalidade abrir a tela de pesquisa ao 
        '** PROCESSO...: quando F3 for teclado para este campo de código e 
        '** PROCESSO...: carregar os dados na tela principal. 
        '** 
        '** ENTRADAS..: NENHUMA
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '*******************************************************************
        If e.KeyCode = Keys.F3 Then
            ' F3 opens the search screen for this table. The routine name passed as text matches
            ' the routine that the Enter branch below calls directly.
            e.SuppressKeyPress = True 'tirando o som chato
            PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If

        ' Enter runs the same lookup without opening the search screen. Suppressing the key also
        ' stops the Enter from reaching the text box.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'tirando o som chato
            ' An empty code triggers no lookup, so the fields already shown for this table are
            ' left as they are.
            If txtCodIdTfascon.Text <> "" Then

                ' This routine fills the id and description fields of this reference table from
                ' the typed code.
                LocalizarFasesConexao(txtCodIdTfascon.Text)

            End If
        End If
    End Sub

    '-----------------------------------------------------------
    Private Sub txtCodIdTsitati_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTsitati.KeyDown
        '*******************************************************************
        '** PROCESSO...: Este evento tem a finalidade abrir a tela de pesquisa ao 
        '** PROCESSO...: quando F3 for teclado para este campo de código e 
        '** PROCESSO...: carregar os dados na tela principal. 
        '** 
        '** ENTRADAS..: NENHUMA
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '*******************************************************************
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True 'tirando o som chato
            ' Same F3 pattern as the connection-phase field, for the activation-situation table.
            PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'tirando o som chato
            If txtCodIdTsitati.Text <> "" Then

                ' An empty code skips the lookup, as in the other code fields.
                LocalizarSituacaoAtivacao(txtCodIdTsitati.Text)

            End If
        End If
    End Sub

    '-----------------------------------------------------------
    Private Sub txtCodIdTuni_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTuni.KeyDown
        '*******************************************************************
        '** PROCESSO...: Este evento tem a finalidade abrir a tela de pesquisa ao 
        '** PROCESSO...: quando F3 for teclado para este campo de código e 
        '** PROCESSO...: carregar os dados na tela principal. 
        '** 
        '** ENTRADAS..: NENHUMA
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '*******************************************************************
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True 'tirando o som chato
            ' F3 and Enter follow the same rules as the other reference-table fields.
            PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'tirando o som chato
            If txtCodIdTuni.Text <> "" Then

                LocalizarTipoUnidade(txtCodIdTuni.Text)

            End If
        End If
    End Sub

    '-----------------------------------------------------------
    Private Sub txtCodIdTnorope_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTnorope.KeyDown
        '*******************************************************************
        '** PROCESSO...: Este evento tem a finalidade abrir a tela de pesquisa ao 
        '** PROCESSO...: quando F3 for teclado para este campo de código e 
        '** PROCESSO...: carregar os dados na tela principal. 
        '** 
        '** ENTRADAS..: NENHUMA
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '*******************************************************************
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True 'tirando o som chato
            ' F3 and Enter follow the same rules as the other reference-table fields.
            PesquisarPosicaoNormalOperacao(Me, "LocalizarPosicaoNormalOperacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'tirando o som chato
            If txtCodIdTnorope.Text <> "" Then

                LocalizarPosicaoNormalOperacao(txtCodIdTnorope.Text)

            End If
        End If

    End Sub

    '-----------------------------------------------------------
    Private Sub txtCodIdTcapelfu_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTcapelfu.KeyDown
        '*******************************************************************
        '** PROCESSO...: Este evento tem a finalidade abrir a tela de pesquisa ao 
        '** PROCESSO...: quando F3 for teclado para este campo de código e 
        '** PROCESSO...: carregar os dados na tela principal. 
        '** 
        '** ENTRADAS..: NENHUMA
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '*******************************************************************
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True 'tirando o som chato
            ' F3 and Enter follow the same rules as the other reference-table fields.
            PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'tirando o som chato
            If txtCodIdTcapelfu.Text <> "" Then

                LocalizarEloFusivel(txtCodIdTcapelfu.Text)

            End If
        End If
    End Sub

    '-----------------------------------------------------------
    Private Sub txtCodIdTcor_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTcor.KeyDown
        '*******************************************************************
        '** PROCESSO...: Este evento tem a finalidade abrir a tela de pesquisa ao 
        '** PROCESSO...: quando F3 for teclado para este campo de código e 
        '** PROCESSO...: carregar os dados na tela principal. 
        '** 
        '** ENTRADAS..: NENHUMA
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '*******************************************************************
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True 'tirando o som chato
            ' F3 and Enter follow the same rules as the other reference-table fields.
            PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'tirando o som chato
            If txtCodIdTcor.Text <> "" Then

                LocalizarCorrenteNominal(txtCodIdTcor.Text)

            End If
        End If
    End Sub

    '-----------------------------------------------------------
    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTpos.KeyDown
        '*******************************************************************
        '** PROCESSO...: Este evento tem a finalidade abrir a tela de pesquisa ao 
        '** PROCESSO...: quando F3 for teclado para este campo de código e 
        '** PROCESSO...: carregar os dados na tela principal. 
        '** 
        '** ENTRADAS..: NENHUMA
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '*******************************************************************
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True 'tirando o som chato
            ' F3 and Enter follow the same rules as the other reference-table fields.
            PesquisarPosse(Me, "LocalizarPosse", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'tirando o som chato
            If txtCodIdTpos.Text <> "" Then

                LocalizarPosse(txtCodIdTpos.Text)

            End If
        End If
    End Sub

    '-----------------------------------------------------------
    Private Sub txtCodIdUntrs_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdUntrs.KeyDown
        '*******************************************************************
        '** PROCESSO...: Este evento tem a finalidade abrir a tela de pesquisa ao 
        '** PROCESSO...: quando F3 for teclado para este campo de código e 
        '** PROCESSO...: carregar os dados na tela principal. 
        '** 
        '** ENTRADAS..: NENHUMA
        '**
        '** SAIDAS.....: NENHUMA
        '**
        '*******************************************************************
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True 'tirando o som chato
            ' F3 and Enter follow the same rules as the other reference-table fields.
            PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True 'tirando o som chato
            If txtCodIdUntrs.Text <> "" Then

                ' Only the code typed here is sent. The related id and code fields are filled by
                ' the lookup, not by this handler.
                LocalizarTransformadoraSubestacao(txtCodIdUntrs.Text)

            End If
        End If
    End Sub

#End Region

End Class
