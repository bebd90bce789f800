' Serves the search, lookup, delete and close buttons of an equipment registration form. Each
' lookup button passes the form and a method name to a search routine. The public Localizar method
' of that name takes a code, reads one row by cod_id from a reference table in the BD_Dda_Nss
' schema, and fills a group of text boxes with that row's id, code and descriptive columns.
' Excluir works on a different schema, BD_Bdgd: it deletes the current record by the id in txtId
' and then resets the form.
Imports Falcon_Sup
Imports LanvoVex.modPesquisa
Imports ADODB
Partial Public Class frmCadastroEquipRegulador
    Inherits System.Windows.Forms.Form

    Private Sub btFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The second argument is a method name held as a string and must match the public
    ''' LocalizarPotenciaNominal below, so renaming that method would not be caught by the compiler.
    ''' </summary>
    Private Sub btLocalizaPotenciaNominal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaPotenciaNominal.Click
        PesquisarPotenciaNominal(Me, "LocalizarPotenciaNominal", "")
    End Sub

    Public Sub LocalizarPotenciaNominal(ByVal idcodigo As String)
        ' Backslashes are doubled and then single quotes are doubled, so the code stays literal
        ' inside MySQL's quoted string: for example, A\B'1 becomes 'A\\B''1'. Every lookup and the
        ' delete escape their value this same way.
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tpotaprt` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        ' If the query fails, nothing is written. If it finds no row, the id and descriptive
        ' boxes are cleared and the typed code stays.
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            ' Fields are read from the current row without moving, so if several rows share the
            ' code, only the first one returned fills the boxes.
            If rs.RecordCount > 0 Then
                txtIdTpotaprt.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTpotaprt.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtPotTpotaprt.Text = Clas_Main.ValidarCampo(rs.Fields("pot"), "")
                txtDescrTpotaprt.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            Else
                txtIdTpotaprt.Clear()
                txtPotTpotaprt.Clear()
                txtDescrTpotaprt.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTipoRegulador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaTipoRegulador.Click
        PesquisarTipoRegulador(Me, "LocalizarTipoRegulador", "")
    End Sub


    ''' <summary>
    ''' Same pattern for the tregu table, which has no numeric column, so only the id, code and
    ''' description boxes take part.
    ''' </summary>
    Public Sub LocalizarTipoRegulador(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tregu` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        ' When Query_Consult returns False, the boxes keep whatever they held before.
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtIdTregu.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTregu.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtDescrTregu.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            Else
                txtIdTregu.Clear()
                txtDescrTregu.Clear()
            End If
        End If
    End Sub


    Private Sub btLocalizaFasesPrim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaFasesPrim.Click
        PesquisarFasesConexao(Me, "LocalizarFasesPrim", "")
    End Sub


    ''' <summary>
    ''' Reads the same tfascon table as LocalizarFasesSec but writes only the _p boxes. This keeps
    ''' the primary and secondary phase choices independent, with each button passing its own method
    ''' name.
    ''' </summary>
    Public Sub LocalizarFasesPrim(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtIdTfascon_p.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTfascon_p.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                ' quant_fios and fases fill two separate boxes, and both are cleared together with
                ' the id when no row matches.
                txtQuant_fiosTfascon_p.Text = Clas_Main.ValidarCampo(rs.Fields("quant_fios"), "")
                txtFasesTfascon_p.Text = Clas_Main.ValidarCampo(rs.Fields("fases"), "")
            Else
                txtIdTfascon_p.Clear()
                txtQuant_fiosTfascon_p.Clear()
                txtFasesTfascon_p.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaFasesSec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaFasesSec.Click
        PesquisarFasesConexao(Me, "LocalizarFasesSec", "")
    End Sub


    ''' <summary>
    ''' Mirror of LocalizarFasesPrim for the secondary _s boxes, so any change to the query or
    ''' columns has to be made in both.
    ''' </summary>
    Public Sub LocalizarFasesSec(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtIdTfascon_s.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTfascon_s.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtQuant_fiosTfascon_s.Text = Clas_Main.ValidarCampo(rs.Fields("quant_fios"), "")
                txtFasesTfascon_s.Text = Clas_Main.ValidarCampo(rs.Fields("fases"), "")
            Else
                txtIdTfascon_s.Clear()
                txtQuant_fiosTfascon_s.Clear()
                txtFasesTfascon_s.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaCorrenteNominal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaCorrenteNominal.Click
        PesquisarCorrenteNominal(Me, "LocalizarCorrenteNominal", "")
    End Sub

    ''' <summary>
    ''' Reads the tcor table. Its corr column goes to txtCorrTcor alongside the description, and all
    ''' three non-code boxes are cleared on a miss.
    ''' </summary>
    Public Sub LocalizarCorrenteNominal(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tcor` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtIdTcor.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTcor.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtCorrTcor.Text = Clas_Main.ValidarCampo(rs.Fields("corr"), "")
                txtDescrTcor.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            Else
                txtIdTcor.Clear()
                txtCorrTcor.Clear()
                txtDescrTcor.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTransformadorPotencial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaTransformadorPotencial.Click
        PesquisarTransformadorPotencial(Me, "LocalizarTransformadorPotencial", "")
    End Sub

    ''' <summary>
    ''' Reads the treltp table into the Treltp boxes; only the id, code and description columns are
    ''' used.
    ''' </summary>
    Public Sub LocalizarTransformadorPotencial(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`treltp` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtIdTreltp.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTreltp.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtDescrTreltp.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            Else
                txtIdTreltp.Clear()
                txtDescrTreltp.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaTransformadorCorrente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaTransformadorCorrente.Click
        PesquisarTransformadorCorrente(Me, "LocalizarTransformadorCorrente", "")
    End Sub

    ''' <summary>
    ''' Same shape as LocalizarTransformadorPotencial but against treltc, filling the Treltc boxes.
    ''' </summary>
    Public Sub LocalizarTransformadorCorrente(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`treltc` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtIdTreltc.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTreltc.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtDescrTreltc.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            Else
                txtIdTreltc.Clear()
                txtDescrTreltc.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSituacaoContabil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLocalizaSituacaoContabil.Click
        PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
    End Sub

    ''' <summary>
    ''' The parameter is spelled idCodigo here. Visual Basic ignores case, so it behaves the same as
    ''' idcodigo in the other lookups.
    ''' </summary>
    Public Sub LocalizarSituacaoContabil(ByVal idCodigo As String)
        Dim sql As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset

        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtIdTsitcont.Text = Clas_Main.Set_String_MySql(rs.Fields("id").Value, False)
                txtCodIdTsitcont.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtDescrTsitcont.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    Private Sub Excluir()
        ' With txtId empty, nothing happens at all: no prompt and no query.
        If txtId.Text.Length > 0 Then
            ' MsgBox returns a MsgBoxResult, which is stored in a Short. The comparison below
            ' still works through the enum's integer value, since Yes is 6.
            Dim resposta As Short = MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Exclusão")
            If resposta = MsgBoxResult.Yes Then
                ' The table name comes from the tabela member and is inserted between backticks
                ' without escaping; only the id value is escaped. The schema is BD_Bdgd, unlike
                ' the BD_Dda_Nss reference tables used by the lookups.
                Dim sql As String = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = '" & Replace(Replace(txtId.Text, "\", "\\"), "'", "''") & "'"
                ' The delete's outcome is not inspected here. Form_Clear runs once Execute
                ' returns, and selecting txtCod_id puts the cursor back in the code box for the
                ' next entry.
                Clas_MySQL.Execute(sql, True, True, 0)
                Mod_Head.Form_Clear(Me)
                txtCod_id.Select()
            Else
                ' Answering No leaves the form and the record as they are.
                Exit Sub
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPesquisar.Click
        ' Follows the same pattern as the lookup buttons, but for the equipment record itself,
        ' passing the method name Localizar.
        PesquisarEquipRegulador(Me, "Localizar", "")
    End Sub

End Class
