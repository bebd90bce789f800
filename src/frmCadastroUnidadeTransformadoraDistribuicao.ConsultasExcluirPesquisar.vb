' Handles the lookups, search buttons, record deletion and keyboard shortcuts of the distribution
' transformer unit form. Each lookup follows one pattern. A button opens a search through
' modPesquisa and passes the name of the matching public Localizar method. That method takes a
' code, selects rows by cod_id from one reference table, and either fills the related boxes from
' the first row or clears them when nothing matches. Most reference tables live in the BD_Dda_Nss
' database, while the substation, set and substation-transformer lookups and the delete use
' BD_Bdgd, and every value placed in SQL text passes through EscaparSql first.
Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeTransformadoraDistribuicao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares a value for a single-quoted SQL literal by doubling each backslash and each single
    ''' quote, so a'b\c becomes a''b\\c.
    ''' </summary>
    Private Shared Function EscaparSql(ByVal valor As String) As String
        ' A Nothing value becomes an empty string, so a missing code still yields a valid query
        ' that compares cod_id with ''.
        If valor Is Nothing Then Return ""
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function


#Region "Localizar Posse"


    ''' <summary>
    ''' Looks up a tpos row by code and shows its id, code and description; when a row is found the
    ''' code box is rewritten with the stored cod_id.
    ''' </summary>
    Public Sub LocalizarPosse(ByVal idCodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tpos` where `cod_id` = '" & EscaparSql(idCodigo) & "'"

        Dim rss As New ADODB.Recordset

        ' When Query_Consult returns False the form is left exactly as it was; when it succeeds
        ' only the first row of the result is read, even if several share the code.
        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            ' When no row matches, the id and description are cleared and only the typed code
            ' remains.
            If rss.RecordCount > 0 Then

                ' The id goes through Set_String_MySql while text columns go through ValidarCampo
                ' with an empty default, and the other lookups follow the same split.
                txtIdTpos.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)

                txtCodIdTpos.Text = Clas_Main.ValidarCampo(rss.Fields("cod_id"), "")
                txtDescrTpos.Text = Clas_Main.ValidarCampo(rss.Fields("descr"), "")

            Else
                txtIdTpos.Clear()
                txtDescrTpos.Clear()
            End If
        End If

    End Sub


#End Region

#Region "Localiza Elo Fusivel"

    Private Sub btLocalizaEloFusivel_Click(sender As Object, e As EventArgs) Handles btLocalizaEloFusivel.Click
        ' The second argument is the name of the public lookup method in this region, so the
        ' string and the method name must be kept in step if either is renamed.
        modPesquisa.PesquisarEloFusivel(Me, "LocalizarEloFusivel", "")
    End Sub

    ''' <summary>
    ''' Same pattern as LocalizarPosse, against tcapelfu, filling the fuse-link id, code and
    ''' description boxes.
    ''' </summary>
    Public Sub LocalizarEloFusivel(ByVal idCodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tcapelfu` where `cod_id` = '" & EscaparSql(idCodigo) & "'"

        Dim rss As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            If rss.RecordCount > 0 Then

                txtIdTcapelfu.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)

                txtCodIdTcapelfu.Text = Clas_Main.ValidarCampo(rss.Fields("cod_id"), "")
                txtDescrTcapelfu.Text = Clas_Main.ValidarCampo(rss.Fields("descr"), "")

            Else
                txtIdTcapelfu.Clear()
                txtDescrTcapelfu.Clear()
            End If
        End If

    End Sub

#End Region

#Region "Localizar Corrente Nominal"

    Private Sub btLocalizaCorrenteNominal_Click(sender As Object, e As EventArgs) Handles btLocalizaCorrenteNominal.Click
        modPesquisa.PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
    End Sub
    ''' <summary>
    ''' Works like the other lookups against tcor but also shows the corr column, so a miss clears
    ''' three boxes instead of two.
    ''' </summary>
    Public Sub LocalizarCorrenteNominal(ByVal idCodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tcor` where `cod_id` = '" & EscaparSql(idCodigo) & "'"

        Dim rss As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            If rss.RecordCount > 0 Then

                txtIdTcor.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)

                txtCodIdTcor.Text = Clas_Main.ValidarCampo(rss.Fields("cod_id"), "")
                txtCorrTcor.Text = Clas_Main.ValidarCampo(rss.Fields("corr"), "")
                txtDescrTcor.Text = Clas_Main.ValidarCampo(rss.Fields("descr"), "")

            Else
                txtIdTcor.Clear()
                txtCorrTcor.Clear()
                txtDescrTcor.Clear()
            End If
        End If

    End Sub

#End Region

#Region "Localiza Area de Localização"

    Private Sub btLocalizaAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLocalizaAreaLocalizacao.Click
        modPesquisa.PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
    End Sub

    ''' <summary>
    ''' Area lookup against tare, same fill-or-clear behaviour as the other reference tables.
    ''' </summary>
    Public Sub LocalizarAreaLocalizacao(ByVal idCodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tare` where `cod_id` = '" & EscaparSql(idCodigo) & "'"

        Dim rss As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            If rss.RecordCount > 0 Then

                txtIdTare.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)

                txtCodIdTare.Text = Clas_Main.ValidarCampo(rss.Fields("cod_id"), "")
                txtDescrTare.Text = Clas_Main.ValidarCampo(rss.Fields("descr"), "")

            Else
                txtIdTare.Clear()
                txtDescrTare.Clear()
            End If
        End If

    End Sub

#End Region

#Region "Localiza Configuração de Circuito"

    Private Sub btLocalizaConfiguracaoCircuito_Click(sender As Object, e As EventArgs) Handles btLocalizaConfiguracaoCircuito.Click
        modPesquisa.PesquisarConfiguracaoCircuito(Me, "LocalizarConfiguracaoCircuito", "")
    End Sub

    ''' <summary>
    ''' Circuit configuration lookup against tconfig, filling id, code and description.
    ''' </summary>
    Public Sub LocalizarConfiguracaoCircuito(ByVal idCodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tconfig` where `cod_id` = '" & EscaparSql(idCodigo) & "'"

        Dim rss As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            If rss.RecordCount > 0 Then

                txtIdTconfig.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)

                txtCodIdTconfig.Text = Clas_Main.ValidarCampo(rss.Fields("cod_id"), "")
                txtDescrTconfig.Text = Clas_Main.ValidarCampo(rss.Fields("descr"), "")

            Else
                txtIdTconfig.Clear()
                txtDescrTconfig.Clear()
            End If
        End If

    End Sub

#End Region

#Region "Localiza Posto de Transformação"

    Private Sub btLocalizaPostoTransformacao_Click(sender As Object, e As EventArgs) Handles btLocalizaPostoTransformacao.Click
        modPesquisa.PesquisarPostoTransformacao(Me, "LocalizarPostoTransformacao", "")

    End Sub

    ''' <summary>
    ''' Transformation station lookup against tpostotran, filling id, code and description.
    ''' </summary>
    Public Sub LocalizarPostoTransformacao(ByVal idCodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tpostotran` where `cod_id` = '" & EscaparSql(idCodigo) & "'"

        Dim rss As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            If rss.RecordCount > 0 Then

                txtIdTpostotran.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)

                txtCodIdTpostotran.Text = Clas_Main.ValidarCampo(rss.Fields("cod_id"), "")
                txtDescrTpostotran.Text = Clas_Main.ValidarCampo(rss.Fields("descr"), "")

            Else
                txtIdTpostotran.Clear()
                txtDescrTpostotran.Clear()
            End If
        End If

    End Sub

#End Region

#Region "Localiza Subestação"

    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        modPesquisa.PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub

    ''' <summary>
    ''' Reads the sub table from BD_Bdgd rather than BD_Dda_Nss, and shows the nom column where
    ''' other lookups show descr.
    ''' </summary>
    Public Sub LocalizarSubestacao(ByVal idCodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & EscaparSql(idCodigo) & "'"

        Dim rss As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            If rss.RecordCount > 0 Then

                txtIdSub.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)

                txtCodIdSub.Text = Clas_Main.ValidarCampo(rss.Fields("cod_id"), "")
                txtNomSub.Text = Clas_Main.ValidarCampo(rss.Fields("nom"), "")

            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If

    End Sub

#End Region

#Region "Localiza Conjunto"

    Private Sub btLocalizaConjunto_Click(sender As Object, e As EventArgs) Handles btLocalizaConjunto.Click
        modPesquisa.PesquisarConjunto1(Me, "LocalizarConjunto", "")
    End Sub

    ''' <summary>
    ''' Set lookup against conj in BD_Bdgd, which also drives two check boxes from the sist_inte and
    ''' sist_subt columns.
    ''' </summary>
    Public Sub LocalizarConjunto(ByVal idcodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`conj` where `cod_id` = '" & EscaparSql(idcodigo) & "'"

        Dim rss As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            If rss.RecordCount > 0 Then

                txtIdConj.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)
                ' Unlike the other lookups, the code and name here skip ValidarCampo: cod_id goes
                ' through Set_String_MySql and nom is taken with ToString directly.
                txtCodIdConj.Text = Clas_Main.Set_String_MySql(rss.Fields("cod_id").Value, False)
                txtNomConj.Text = rss.Fields("nom").Value.ToString
                ' The raw field values are assigned to Checked and rely on implicit conversion to
                ' Boolean.
                chkSistInteConj.Checked = rss.Fields("sist_inte").Value
                chkSistSsubtConj.Checked = rss.Fields("sist_subt").Value

            Else
                txtIdConj.Clear()
                txtNomConj.Clear()
                ' On a miss both flags are reset to False so they do not keep values from an
                ' earlier set.
                chkSistInteConj.Checked = False
                chkSistSsubtConj.Checked = False
            End If
        End If

    End Sub

#End Region

#Region "Localiza Transformadora da Subestação"

    Private Sub btLocalizaTransfSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaTransfSubestacao.Click
        modPesquisa.PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
    End Sub

    ''' <summary>
    ''' Substation transformer lookup against untrs in BD_Bdgd; only the id and code are shown, so a
    ''' miss clears just the id box.
    ''' </summary>
    Public Sub LocalizarTransformadoraSubestacao(ByVal idCodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`untrs` where `cod_id` = '" & EscaparSql(idCodigo) & "'"

        Dim rss As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            If rss.RecordCount > 0 Then

                txtIdUntrs.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)

                txtCodIdUntrs.Text = Clas_Main.ValidarCampo(rss.Fields("cod_id"), "")

            Else
                txtIdUntrs.Clear()
            End If
        End If

    End Sub

#End Region

#Region "Localiza TIpo de Transformador"

    Private Sub btLocalizaTipoTransformador_Click(sender As Object, e As EventArgs) Handles btLocalizaTipoTransformador.Click
        modPesquisa.PesquisarTipoTransformador(Me, "LocalizarTipoTransformador", "")
    End Sub

    ''' <summary>
    ''' Transformer type lookup against ttranf, filling id, code and description.
    ''' </summary>
    Public Sub LocalizarTipoTransformador(ByVal idCodigo As String)

        Dim strsql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`ttranf` where `cod_id` = '" & EscaparSql(idCodigo) & "'"

        Dim rss As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(strsql, rss, True, True) Then
            If rss.RecordCount > 0 Then

                txtIdTtranf.Text = Clas_Main.Set_String_MySql(rss.Fields("id").Value, False)

                txtCodIdTtranf.Text = Clas_Main.ValidarCampo(rss.Fields("cod_id"), "")
                txtDescrTtranf.Text = Clas_Main.ValidarCampo(rss.Fields("descr"), "")

            Else
                txtIdTtranf.Clear()
                txtDescrTtranf.Clear()
            End If
        End If

    End Sub

#End Region

#Region "Botões"
    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    ''' <summary>
    ''' Deletes the record currently loaded in the form, identified by the value in txtId.
    ''' </summary>
    Private Sub Excluir()

        ' An empty id means no record is loaded, so nothing is asked or deleted.
        If txtId.Text.Length > 0 Then
            ' 36 combines Yes/No buttons (4) with the question icon (32), and only a Yes answer
            ' proceeds.
            If MsgBox("Deseja excluir o registro selecionado?", 36, "Exclusão") = vbYes Then
                ' The row is removed by id from the table named by the tabela field in the BD_Bdgd
                ' database.
                Dim strExclui = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = '" & EscaparSql(txtId.Text) & "'"

                ' The result of Execute is not checked, so the form below is cleared whether or
                ' not the delete took effect.
                Clas_MySQL.Execute(strExclui, True, True, 0)

                ' Clearing the form and focusing the code box leaves it ready for the next code to
                ' be typed.
                Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If

    End Sub
    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' Opens the main search for distribution transformer units, which calls back Localizar
        ' with the chosen code.
        modPesquisa.PesquisarTransformadoraDistribuicao(Me, "Localizar", "")
    End Sub
#End Region

#Region "Teclas de Atalho"
    ''' <summary>
    ''' F3 opens the same search as the Pesquisar button, and Enter loads the record whose code is
    ''' typed in the box.
    ''' </summary>
    Private Sub txtCod_id_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key stops it from reaching the text box after the shortcut has
            ' handled it.
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTransformadoraDistribuicao(Me, "Localizar", "")
        End If


        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            ' An empty box is ignored, so pressing Enter with no code triggers no lookup.
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If
    End Sub
#End Region

End Class
