' Loads reference records into the lookup sections of the public lighting point registration form.
' Each Localiza button passes the form and the name of a Localizar routine, as plain text, to a
' Pesquisar helper. Because the name is only text, the compiler does not check it against the
' routine's real name. Each Localizar routine builds a select on one table in Integracao.BD_Bdgd
' or Integracao.BD_Dda_Nss and runs it through Query_Consult. It then copies the first row's
' fields into that section's controls, or clears the section when no row matches. The routines
' share no state except the form's own controls.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports ADODB

Partial Public Class frmCadastroPontoIluminacaoPublica
    Inherits System.Windows.Forms.Form

    Private Sub btFechar_Click(sender As System.Object, e As System.EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The empty third argument is passed the same way by every search button in this form.
    ''' </summary>
    Private Sub btLocalizaConjunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaConjunto.Click
        PesquisarConjunto1(Me, "LocalizarConjunto", "")
    End Sub
    Sub LocalizarConjunto(ByVal idcodigo As String)
        Dim sSQL As String
        Dim rst As Recordset

        ' The code is escaped by doubling backslashes and then single quotes, so a code such as
        ' O'B\1 becomes O''B\\1 and stays inside the quoted literal. The database and table names
        ' are joined in as they are, with no escaping.
        sSQL = "select * from " & Integracao.BD_Bdgd & ".`conj` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        rst = New Recordset

        ' Controls are changed only when Query_Consult returns True; on False, every field in the
        ' section keeps its earlier value.
        If Query_Consult(sSQL, rst, True, True) Then
            ' When no row matches, the id, name and flags are cleared and the typed code stays.
            ' When several rows match, only the current (first) row is read.
            If rst.RecordCount > 0 Then
                ' The id and cod_id go through Set_String_MySql, while nom uses ToString directly.
                ' A DBNull name therefore shows as an empty string.
                txtIdConj.Text = Set_String_MySql(rst.Fields("id").Value, False)
                ' The stored cod_id replaces what the user typed, so the box shows the code
                ' exactly as the database holds it.
                txtCodIdConj.Text = Set_String_MySql(rst.Fields("cod_id").Value, False)
                txtNomConj.Text = rst.Fields("nom").Value.ToString
                ' The two flags are read with CBool from the sist_inte and sist_subt columns, so a
                ' nonzero or true value checks the box.
                chkSistInteConj.Checked = CBool(rst.Fields("sist_inte").Value)
                chkSistSsubtConj.Checked = CBool(rst.Fields("sist_subt").Value)
            Else
                ' txtCodIdConj is left out of the clearing on purpose, so the user can correct the
                ' typed code and search again.
                txtIdConj.Clear()
                txtNomConj.Clear()
                chkSistInteConj.Checked = False
                chkSistSsubtConj.Checked = False
            End If
        End If
    End Sub

    Private Sub btLocalizaSubestacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaSubestacao.Click
        PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub
    ''' <summary>
    ''' This works like LocalizarConjunto but reads the sub table, and it has no flags to reset.
    ''' </summary>
    Sub LocalizarSubestacao(ByVal idCodigo As String)
        Dim sSQL As String
        Dim rst As Recordset

        sSQL = "select * from " & Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        rst = New Recordset

        If Query_Consult(sSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdSub.Text = Set_String_MySql(rst.Fields("id").Value, False)
                ' ValidarCampo receives the Field object itself with "" as its second argument,
                ' while the id still goes through Set_String_MySql.
                txtCodIdSub.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtNomSub.Text = ValidarCampo(rst.Fields("nom"), "")
            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaMediaTensao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaMediaTensao.Click
        PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
    End Sub
    Sub LocalizarMediaTensao(ByVal idCodigo As String)
        Dim sSQL As String
        Dim rst As Recordset

        ' This is the same lookup on the ctmt table in BD_Bdgd. On no match it clears only the id
        ' and name, and keeps the typed code.
        sSQL = "select * from " & Integracao.BD_Bdgd & ".`ctmt` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        rst = New Recordset

        If Query_Consult(sSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdCtmt.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdCtmt.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtNomCtmt.Text = ValidarCampo(rst.Fields("nom"), "")
            Else
                txtIdCtmt.Clear()
                txtNomCtmt.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaPontoNotavel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaPontoNotavel.Click
        PesquisarPontoNotavel(Me, "LocalizarPontoNotavel", "")
    End Sub
    Sub LocalizarPontoNotavel(ByVal idcodigo As String)
        Dim sSQL As String
        Dim rst As Recordset

        ' Only the id and code are filled for this table, so the no-match branch has just the id
        ' to clear.
        sSQL = "select * from " & Integracao.BD_Bdgd & ".`ponnot` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        rst = New Recordset

        If Query_Consult(sSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdPonnot.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdPonnot.Text = ValidarCampo(rst.Fields("cod_id"), "")
            Else
                txtIdPonnot.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaFasesConexao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaFasesConexao.Click
        PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub
    Sub LocalizarFasesConexao(ByVal idcodigo As String)
        Dim sSQL As String
        Dim rst As Recordset

        ' This table is read from Integracao.BD_Dda_Nss, not BD_Bdgd, so the two database settings
        ' must both point at live schemas.
        sSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        rst = New Recordset

        If Query_Consult(sSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdTfascon.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTfascon.Text = ValidarCampo(rst.Fields("cod_id"), "")
                ' quant_fios and fases are shown as text through ValidarCampo. Nothing here
                ' converts or checks them as numbers.
                txtQuantFiosTfascon.Text = ValidarCampo(rst.Fields("quant_fios"), "")
                txtFasesTfascon.Text = ValidarCampo(rst.Fields("fases"), "")
            Else
                txtIdTfascon.Clear()
                txtQuantFiosTfascon.Clear()
                txtFasesTfascon.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTransformadoraSubestacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaTransformadoraSubestacao.Click
        PesquisarTransformadoraSubestacao(Me, "LocalizarTransformadoraSubestacao", "")
    End Sub
    Sub LocalizarTransformadoraSubestacao(ByVal idcodigo As String)
        Dim sSQL As String
        Dim rst As Recordset

        ' This follows the same id-and-code pattern as LocalizarPontoNotavel, on the untrs table.
        sSQL = "select * from " & Integracao.BD_Bdgd & ".`untrs` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        rst = New Recordset

        If Query_Consult(sSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdUntrs.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdUntrs.Text = ValidarCampo(rst.Fields("cod_id"), "")
            Else
                txtIdUntrs.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTransformadoraDistribuicao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaTransformadoraDistribuicao.Click
        PesquisarTransformadoraDistribuicao(Me, "LocalizarTransformadoraDistribuicao", "")
    End Sub
    Sub LocalizarTransformadoraDistribuicao(ByVal idcodigo As String)
        Dim sSQL As String
        Dim rst As Recordset

        ' This is the same pattern again, on the untrd table in BD_Bdgd.
        sSQL = "select * from " & Integracao.BD_Bdgd & ".`untrd` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        rst = New Recordset

        If Query_Consult(sSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdUntrd.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdUntrd.Text = ValidarCampo(rst.Fields("cod_id"), "")
            Else
                txtIdUntrd.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaClasse_Subclasse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaClasse_Subclasse.Click
        PesquisarClasse_Subclasse(Me, "LocalizarClasse_Subclasse", "")
    End Sub
    Sub LocalizarClasse_Subclasse(ByVal idcodigo As String)
        Dim sSQL As String
        Dim rst As Recordset

        ' This reads tclasubcla from BD_Dda_Nss and fills the descr column in place of a name.
        sSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tclasubcla` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        rst = New Recordset

        If Query_Consult(sSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdTclasubcla.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTclasubcla.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTclasubcla.Text = ValidarCampo(rst.Fields("descr"), "")
            Else
                txtIdTclasubcla.Clear()
                txtDescrTclasubcla.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaGrupoTensao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaGrupoTensao.Click
        PesquisarGrupoTensao(Me, "LocalizarGrupoTensao", "")
    End Sub
    Sub LocalizarGrupoTensao(ByVal idcodigo As String)
        Dim sSQL As String
        Dim rst As Recordset

        ' This is like LocalizarClasse_Subclasse but reads tgruten; a miss clears the id and
        ' description and keeps the typed code.
        sSQL = "select * from " & Integracao.BD_Dda_Nss & ".`tgruten` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        rst = New Recordset

        If Query_Consult(sSQL, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtIdTgruten.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTgruten.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTgruten.Text = ValidarCampo(rst.Fields("descr"), "")
            Else
                txtIdTgruten.Clear()
                txtDescrTgruten.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Tensao search follows the same convention, passing Me and the routine name
    ''' "LocalizarTensao" as text to PesquisarTensao.
    ''' </summary>
    Private Sub btLocalizaTensao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaTensao.Click
        PesquisarTensao(Me, "LocalizarTensao", "")
    End Sub
End Class
