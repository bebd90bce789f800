Imports Falcon_Sup
Imports ADODB

Partial Public Class frmCadastroUnidadeSeccionadoraMediaTensao
    Inherits System.Windows.Forms.Form

    ' ***Nome da tabela a ser utilizada

    ''' <summary>
    ''' Prepara um valor de texto para ser usado entre aspas numa instrução SQL
    ''' </summary>
    ''' <param name="valor">Valor a ser preparado</param>
    Private Function EscaparSql(ByVal valor As String) As String
        ' Backslashes are doubled along with single quotes because MySQL treats a backslash inside
        ' a quoted literal as an escape by default. For example, O'Neil\A becomes O''Neil\\A. The
        ' result is only valid inside single quotes, never as an identifier or an unquoted number.
        Return Replace(Replace(valor, "\", "\\"), "'", "''")
    End Function

#Region "Pesquisar Situação Ativação"

    ''' <summary>
    ''' Pesquisa De Serviço 
    ''' </summary>
    ''' <param name="idCodigo">cod_id da situação que será localizada</param>
    Public Sub LocalizarSituacaoAtivacao(ByVal idCodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        ' The same column name drives both the WHERE clause and the read-back of the code below,
        ' so changing it changes both.
        strCampoCod = "cod_id"

        ' A new Recordset is created on every call, so one lookup never reuses rows from an
        ' earlier one.
        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tsitati`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idCodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdTsitati.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                ' The id above goes through CStr, which throws on a NULL value, so this lookup
                ' relies on id always being set. If no row matches, the id and description are
                ' cleared below; if the query fails, the fields keep their previous values.
                txtCodIdTsitati.Text = ValidarCampo(Rst(strCampoCod), "")
                txtDescrTsitati.Text = ValidarCampo(Rst("descr"), "")

            Else
                txtIdTsitati.Clear()
                txtDescrTsitati.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Tipo Unidade"

    ''' <summary>
    ''' Evento no botão localizar Tipo Unidade
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaTipoUnidade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaTipoUnidade.Click

        ' The string matches the name of the public Sub below, which receives the chosen code.
        ' Keep the two in step if that Sub is renamed.
        PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")

    End Sub

    ''' <summary>
    ''' Fills the unit-type fields from the tuni row whose cod_id equals idcodigo. With no match, the
    ''' id and descriptions are cleared; with a failed query, the fields are left as they were.
    ''' </summary>
    Public Sub LocalizarTipoUnidade(ByVal idcodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tuni`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idcodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdTuni.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTuni.Text = ValidarCampo(Rst(strCampoCod), "")
                ' tuni has an extra unidade column, shown alongside the description.
                txtUnidadeTuni.Text = ValidarCampo(Rst("unidade"), "")
                txtDescrTuni.Text = ValidarCampo(Rst("descr"), "")

            Else
                txtIdTuni.Clear()
                txtUnidadeTuni.Clear()
                txtDescrTuni.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Posição Normal Operação"

    ''' <summary>
    ''' Evento no botão localizar Posição Normal Operação
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaPosicaoNormalOperacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaPosicaoNormalOperacao.Click

        ' The string matches LocalizarPosicaoNormalOperacao below. Renaming one without the other
        ' breaks the link.
        PesquisarPosicaoNormalOperacao(Me, "LocalizarPosicaoNormalOperacao", "")

    End Sub

    ''' <summary>
    ''' Fills the normal-position fields from the tnorope row with this cod_id. With no match, the
    ''' id and descriptions are cleared; with a failed query, nothing changes.
    ''' </summary>
    Public Sub LocalizarPosicaoNormalOperacao(ByVal idcodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tnorope`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idcodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdTnorope.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTnorope.Text = ValidarCampo(Rst(strCampoCod), "")
                txtDescrTnorope.Text = ValidarCampo(Rst("descr"), "")

            Else
                txtIdTnorope.Clear()
                txtDescrTnorope.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Elo Fusível"

    ''' <summary>
    ''' Evento no botão localizar Elo Fusível
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaEloFusivel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaEloFusivel.Click

        PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")

    End Sub

    ''' <summary>
    ''' Fills the fuse-link fields from the tcapelfu row with this cod_id. With no match, the id
    ''' and descriptions are cleared; with a failed query, nothing changes.
    ''' </summary>
    Public Sub LocalizarEloFusivel(ByVal idcodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tcapelfu`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idcodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdTcapelfu.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTcapelfu.Text = ValidarCampo(Rst(strCampoCod), "")
                txtDescrTcapelfu.Text = ValidarCampo(Rst("descr"), "")

            Else
                txtIdTcapelfu.Clear()
                txtDescrTcapelfu.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Corrente Nominal"

    ''' <summary>
    ''' Evento no botão localizar Corrente Nominal
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaCorrenteNominal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaCorrenteNominal.Click

        PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")

    End Sub

    ''' <summary>
    ''' Fills the rated-current fields from the tcor row with this cod_id. With no match, the id
    ''' and descriptions are cleared; with a failed query, nothing changes.
    ''' </summary>
    Public Sub LocalizarCorrenteNominal(ByVal idcodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tcor`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idcodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdTcor.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTcor.Text = ValidarCampo(Rst(strCampoCod), "")
                ' tcor has a corr column in addition to descr, so this lookup fills one more box
                ' than the other type lookups.
                txtCorrTcor.Text = ValidarCampo(Rst("corr"), "")
                txtDescrTcor.Text = ValidarCampo(Rst("descr"), "")

            Else
                txtIdTcor.Clear()
                txtCorrTcor.Clear()
                txtDescrTcor.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Posse"

    ''' <summary>
    ''' Evento no botão localizar Posse
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaPosse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaPosse.Click

        PesquisarPosse(Me, "LocalizarPosse", "")

    End Sub

    ''' <summary>
    ''' Pesquisa De Serviço 
    ''' </summary>
    ''' <param name="idCodigo">cod_id da situação que será localizada</param>
    Public Sub LocalizarPosse(ByVal idCodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tpos`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idCodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdTpos.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdTpos.Text = ValidarCampo(Rst(strCampoCod), "")
                txtDescrTpos.Text = ValidarCampo(Rst("descr"), "")

            Else
                txtIdTpos.Clear()
                txtDescrTpos.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Transformadora Subestação"

    ''' <summary>
    ''' Evento no botão localizar Transformadora Subestação
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaTransformadoraSubestacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaTransformadoraSubestacao.Click

        PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")

    End Sub

    ''' <summary>
    ''' Pesquisa De Serviço 
    ''' </summary>
    ''' <param name="idCodigo">cod_id da situação que será localizada</param>
    Public Sub LocalizarTransformadoraSubestacao(ByVal idCodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        ' The tables from here on (untrs, ctmt, sub, conj) are read from BD_Bdgd, the same schema
        ' the delete targets. The status and type tables above come from BD_Dda_Nss.
        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Bdgd & ".`untrs`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idCodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdUntrs.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                ' Only id and cod_id are filled, since no descriptive column of untrs is shown on
                ' this form.
                txtCodIdUntrs.Text = ValidarCampo(Rst(strCampoCod), "")

            Else
                txtIdUntrs.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Média Tensão"

    ''' <summary>
    ''' Evento no botão localizar Média Tensão
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaMediaTensao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaMediaTensao.Click

        PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")

    End Sub

    ''' <summary>
    ''' Pesquisa De Serviço 
    ''' </summary>
    ''' <param name="idCodigo">cod_id da situação que será localizada</param>
    Public Sub LocalizarMediaTensao(ByVal idCodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Bdgd & ".`ctmt`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idCodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdCtmt.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdCtmt.Text = ValidarCampo(Rst(strCampoCod), "")
                ' ctmt and sub expose their name in nom rather than descr.
                txtNomCtmt.Text = ValidarCampo(Rst("nom"), "")

            Else
                txtIdCtmt.Clear()
                txtNomCtmt.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Subestação"

    ''' <summary>
    ''' Evento no botão localizar Subestação
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaSubestacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaSubestacao.Click

        PesquisarSubestacao(Me, "LocalizarSubestacao", "")

    End Sub

    ''' <summary>
    ''' Pesquisa De Serviço 
    ''' </summary>
    ''' <param name="idCodigo">cod_id da situação que será localizada</param>
    Public Sub LocalizarSubestacao(ByVal idCodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Bdgd & ".`sub`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idCodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdSub.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                txtCodIdSub.Text = ValidarCampo(Rst(strCampoCod), "")
                txtNomSub.Text = ValidarCampo(Rst("nom"), "")

            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Conjunto"

    ''' <summary>
    ''' Evento no botão localizar Conjunto
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaConjunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaConjunto.Click

        ' This lookup uses PesquisarConjunto1 but still passes LocalizarConjunto as the receiving
        ' Sub, so that name must stay in step.
        PesquisarConjunto1(Me, "LocalizarConjunto", "")

    End Sub

    ''' <summary>
    ''' Fills the set fields from the conj row with this cod_id. With no match, the id,
    ''' name and flags are cleared; with a failed query, nothing changes.
    ''' </summary>
    Public Sub LocalizarConjunto(ByVal idcodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Bdgd & ".`conj`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idcodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdConj.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                ' Unlike the other lookups, these columns bypass ValidarCampo. CStr throws on a
                ' NULL cod_id, while ToString on a NULL nom yields an empty string.
                txtCodIdConj.Text = Set_String_MySql(CStr(Rst(strCampoCod).Value), False)
                txtNomConj.Text = Rst("nom").Value.ToString
                ' CBool throws on NULL, so sist_inte and sist_subt must be non-NULL for a row to
                ' load. A zero value clears the box and any nonzero value checks it.
                chkSistInteConj.Checked = CBool(Rst("sist_inte").Value)
                chkSistSsubtConj.Checked = CBool(Rst("sist_subt").Value)

            Else
                txtIdConj.Clear()
                txtNomConj.Clear()
                chkSistInteConj.Checked = False
                chkSistSsubtConj.Checked = False
            End If

        End If

    End Sub
#End Region

#Region "Pesquisar Area Localizacao"

    ''' <summary>
    ''' Evento no botão localizar Area Localizacao
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btLocalizaAreaLocalizacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaAreaLocalizacao.Click

        PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")

    End Sub

    ''' <summary>
    ''' Pesquisa De Serviço 
    ''' </summary>
    ''' <param name="idCodigo">cod_id da situação que será localizada</param>
    Public Sub LocalizarAreaLocalizacao(ByVal idCodigo As String)

        ' ***Definindo objetos
        Dim strCampoCod As String

        strCampoCod = "cod_id"

        Dim Rst As New Recordset

        Dim strSQL As String

        ' ***Montando SQL
        strSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tare`" & _
                  " where `" & strCampoCod & "` = '" & EscaparSql(idCodigo) & "'"

        ' ***Executa a instrução query e retorna FALSO caso haja erro
        If Not Clas_MySQL.Query_Consult(strSQL, Rst, True, True) Then

        Else

            ' ***Verifica se localizou o registro caso true executa os comando:
            If Rst.RecordCount > 0 Then

                ' ***Abastece os campos com resultado da instrução SQL
                txtIdTare.Text = Set_String_MySql(CStr(Rst("id").Value), False)
                ' The tare table lives in BD_Dda_Nss, like the other type tables, even though it
                ' is grouped after the BD_Bdgd lookups.
                txtCodIdTare.Text = ValidarCampo(Rst(strCampoCod), "")
                txtDescrTare.Text = ValidarCampo(Rst("descr"), "")

            Else
                txtIdTare.Clear()
                txtDescrTare.Clear()
            End If

        End If

    End Sub
#End Region

#Region "Excluir dados"
    ''' <summary>
    ''' Evento no botão para excluir os dados exibidos
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExcluir.Click

        ' The button only delegates, so every delete goes through the same empty-id check and
        ' confirmation in Excluir.
        Excluir()

    End Sub

    ''' <summary>
    ''' Excluir o registro selecionado
    ''' </summary>
    Private Sub Excluir()

        ' An empty txtId means no record is loaded, so no prompt is shown and nothing is deleted.
        If txtId.Text.Length > 0 Then
            ' ***Se o usuário confirmar ele executará os comando:
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + _
               MsgBoxStyle.YesNo, "Exclusão") = vbYes Then

                ' The WHERE clause matches on id alone, so only rows with exactly that id are
                ' removed. The id is quoted like text and passed through EscaparSql, so it is
                ' never placed in the statement raw.
                Dim SQL As String

                ' ***Montando SQL
                SQL = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = '" & EscaparSql(txtId.Text) & "'"

                ' ***Executar instrução SQL
                Clas_MySQL.Execute(SQL, True, True, 0)

                ' ***Limpa os campos do formulário.
                Form_Clear(Me)

                ' ***Direciona o cursor para o campo Chave
                txtCod_id.Select()

            End If
        End If

    End Sub

#End Region

#Region "Pesquisar Chave Primaria campos Principais"
    ''' <summary>
    ''' Evento para pesquisar dados da tabela baseando-se no texto 
    ''' colocado no objeto incremento no caso o TextBox chave
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub btPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPesquisar.Click

        ' The search is opened with an empty starting value, whatever is already typed in
        ' txtCod_id.
        PesquisarSeccioMediaTensao(Me, "Localizar", "")

    End Sub

#End Region

#Region "Teclar Enter ou F3 para pesquisar no campo Chave"

    ''' <summary>
    ''' Teclar Enter ou F3 para pesquisar no campo Chave 
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="KeyEventArgs"/> instance containing the event data.</param>
    Private Sub txtCod_id_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCod_id.KeyDown
        'Se a tecla pressionada for a F3 ele executará:
        If e.KeyCode = Keys.F3 Then

            ' *** Ao pressionar F3 ele irá remover qualquer propagação do evento
            e.SuppressKeyPress = True

            ' F3 always opens the search, even when txtCod_id already holds a code. The key is
            ' suppressed above so the text box does not receive it.
            PesquisarSeccioMediaTensao(Me, "Localizar", "")

        End If

        ' ***Ao pressionar Enter ele executará:
        If e.KeyCode = Keys.Enter Then

            ' ***Removendo qualquer propagação do evento Enter - pois ele 
            ' ***está pulando de campo
            e.SuppressKeyPress = True

            ' Se o campo CHAVE não estiver em branco ele chamará a sub Localizar()
            If txtCod_id.Text <> "" Then

                ' Enter looks up the typed code directly, without the search. The check above
                ' keeps an empty key from starting a lookup, and suppressing the key stops focus
                ' from moving to the next field.
                Localizar(txtCod_id.Text)

            End If

        End If

    End Sub

#End Region

End Class
