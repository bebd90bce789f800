' Loads, looks up and deletes rows of the table named by tabela in the BD_Bdgd database, and fills
' lookup groups from tfascon and tsitcont in BD_Dda_Nss. Each lookup builds a select on cod_id
' with the typed code escaped, runs it through Clas_MySQL.Query_Consult into an ADODB Recordset
' and copies the first row's columns into text boxes through Clas_Main.ValidarCampo. Search
' buttons and F3 hand the form and a method name to modPesquisa, while Enter in txtCod_id calls
' Localizar directly. Excluir depends on txtId, which Localizar fills with the loaded row's id,
' and clears the form after the delete.
Imports ADODB
Imports Falcon_Sup


Partial Public Class frmCadastroEquipTransforDistribuicao
    Inherits System.Windows.Forms.Form


#Region "Localizar"

    ''' <summary>
    ''' Fills the tertiary phase-connection fields from tfascon by code. The form is not cleared
    ''' first, so other fields stay as they are, and when nothing matches these fields are cleared
    ''' except the typed code.
    ''' </summary>
    Public Sub LocalizarFasesTer(ByVal idcodigo As String)
        Dim Sql As String
        Dim Rsc As New Recordset

        ' Backslashes are doubled and single quotes are doubled so the code stays inside the
        ' quoted MySQL literal; for example O'B\1 is sent as 'O''B\\1'.
        Sql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        ' When the query reports failure, neither branch runs and every field keeps its current
        ' text.
        If Clas_MySQL.Query_Consult(Sql, Rsc, True, True) Then
            ' Only the current (first) row is read, so if several rows share cod_id the others are
            ' ignored.
            If Rsc.RecordCount > 0 Then
                ' The id goes through CStr and Set_String_MySql here, while Localizar fills the
                ' same box from the id_tfascon_t column through ValidarCampo.
                txtIdTfascon_t.Text = Clas_Main.Set_String_MySql(CStr(Rsc.Fields("id").Value), False)
                txtCodIdTfascon_t.Text = Clas_Main.ValidarCampo(Rsc.Fields("cod_id"), "")
                txtQuant_fiosTfascon_t.Text = Clas_Main.ValidarCampo(Rsc.Fields("quant_fios"), "")
                txtFasesTfascon_t.Text = Clas_Main.ValidarCampo(Rsc.Fields("fases"), "")
            Else
                txtIdTfascon_t.Clear()
                txtQuant_fiosTfascon_t.Clear()
                txtFasesTfascon_t.Clear()
            End If
        End If
    End Sub
    Private Sub btLocalizaSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoContabil.Click
        ' The string names the public Sub below, whose single code parameter matches what this
        ' call passes on.
        modPesquisa.PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
    End Sub

    ''' <summary>
    ''' Fills the accounting status id, code and description from tsitcont. With no match the id
    ''' and description are cleared and the typed code stays.
    ''' </summary>
    Public Sub LocalizarSituacaoContabil(ByVal idCodigo As String)
        Dim Sql As String

        Dim Rsc As New Recordset

        ' Same escaping as in LocalizarFasesTer: doubled backslashes and doubled single quotes.
        Sql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Clas_MySQL.Query_Consult(Sql, Rsc, True, True) Then
            If Rsc.RecordCount > 0 Then
                txtIdTsitcont.Text = Clas_Main.Set_String_MySql(CStr(Rsc.Fields("id").Value), False)
                txtCodIdTsitcont.Text = Clas_Main.ValidarCampo(Rsc.Fields("cod_id"), "")
                txtDescrTsitcont.Text = Clas_Main.ValidarCampo(Rsc.Fields("descr"), "")
            Else
                txtIdTsitcont.Clear()
                txtDescrTsitcont.Clear()
            End If
        End If
    End Sub

#End Region

#Region "Excluir"

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    Private Sub Excluir()
        ' An empty txtId means no record is loaded, so the click does nothing and no prompt is
        ' shown.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", vbYesNo + vbQuestion, "Exclusão") = vbYes Then
                ' Val reads the leading number from the zero-padded text, so "00042" becomes 42
                ' and the id is written into the SQL without quotes.
                Dim strSql As String = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & Val(txtId.Text)
                ' The result of Execute is not checked, so the form is cleared and focus moves on
                ' even when the delete does not happen.
                Clas_MySQL.Execute(strSql, True, True, 0)
                Mod_Head.Form_Clear(Me)
                ' Focus goes back to the code box so the next code can be typed or searched with
                ' F3.
                txtCod_id.Select()
            End If
        End If
    End Sub
#End Region

#Region "Pesquisar"
    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' Passes the name of the public Localizar method, which takes the cod_id to load.
        modPesquisa.PesquisarEquipTransfDistr(Me, "Localizar", "")
    End Sub

    Public Sub Localizar(ByVal idcodigo As String)

        Dim Sql As String

        Dim Rsc As New Recordset
        ' The form is cleared before the query, so with no match, or a failed query, no values
        ' from the previously shown record remain.
        Mod_Head.Form_Clear(Me)
        ' The main record comes from BD_Bdgd and the table named by tabela, unlike the lookup
        ' tables, which are read from BD_Dda_Nss.
        Sql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Clas_MySQL.Query_Consult(Sql, Rsc, True, True) Then
            If Rsc.RecordCount > 0 Then
                ' The id is zero-padded to five digits, so 42 shows as "00042" and 123456 keeps
                ' all six digits; Excluir later turns this text back into a number with Val.
                txtId.Text = Format(Rsc.Fields("id").Value, "00000")
                txtCod_id.Text = Clas_Main.ValidarCampo(Rsc.Fields("cod_id"), "")
                txtDist.Text = Clas_Main.ValidarCampo(Rsc.Fields("dist"), "")
                txtPac_1.Text = Clas_Main.ValidarCampo(Rsc.Fields("pac_1"), "")
                txtPac_2.Text = Clas_Main.ValidarCampo(Rsc.Fields("pac_2"), "")
                txtPac_3.Text = Clas_Main.ValidarCampo(Rsc.Fields("pac_3"), "")
                ' The row itself carries each lookup's id, code and extra columns, such as
                ' id_tclaten, clas_ten, ten_tclaten and ds_tclaten, so every lookup group is
                ' filled from this one row without a further query.
                txtIdTclaten.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tclaten"), "")
                txtCodIdTclaten.Text = Clas_Main.ValidarCampo(Rsc.Fields("clas_ten"), "")
                txtTenTclaten.Text = Clas_Main.ValidarCampo(Rsc.Fields("ten_tclaten"), "")
                txtDescrTclaten.Text = Clas_Main.ValidarCampo(Rsc.Fields("ds_tclaten"), "")
                txtIdTpotaprt.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tpotaprt"), "")
                txtCodIdTpotaprt.Text = Clas_Main.ValidarCampo(Rsc.Fields("pot_nom"), "")
                txtPotTpotaprt.Text = Clas_Main.ValidarCampo(Rsc.Fields("pot_tpotaprt"), "")
                txtDescrTpotaprt.Text = Clas_Main.ValidarCampo(Rsc.Fields("ds_tpotaprt"), "")
                txtIdTlig.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tlig"), "")
                txtCodIdTlig.Text = Clas_Main.ValidarCampo(Rsc.Fields("lig"), "")
                txtDescrTlig.Text = Clas_Main.ValidarCampo(Rsc.Fields("ds_tlig"), "")
                txtIdTfascon.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tfascon"), "")
                txtCodIdTfascon.Text = Clas_Main.ValidarCampo(Rsc.Fields("fas_con"), "")
                txtQuant_fiosTfascon.Text = Clas_Main.ValidarCampo(Rsc.Fields("quant_fios_tfascon"), "")
                txtFasesTfascon.Text = Clas_Main.ValidarCampo(Rsc.Fields("fases_tfascon"), "")
                txtIdTten_pri.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tten_pri"), "")
                txtCodIdTten_pri.Text = Clas_Main.ValidarCampo(Rsc.Fields("ten_pri"), "")
                txtTenTten_pri.Text = Clas_Main.ValidarCampo(Rsc.Fields("ten_tten_pri"), "")
                txtDescrTten_pri.Text = Clas_Main.ValidarCampo(Rsc.Fields("ds_tten_pri"), "")
                txtIdTten_sec.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tten_sec"), "")
                txtCodIdTten_sec.Text = Clas_Main.ValidarCampo(Rsc.Fields("ten_sec"), "")
                txtTenTten_sec.Text = Clas_Main.ValidarCampo(Rsc.Fields("ten_tten_sec"), "")
                txtDescrTten_sec.Text = Clas_Main.ValidarCampo(Rsc.Fields("ds_tten_sec"), "")
                txtIdTten_ter.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tten_ter"), "")
                txtCodIdTten_ter.Text = Clas_Main.ValidarCampo(Rsc.Fields("ten_ter"), "")
                txtTenTten_ter.Text = Clas_Main.ValidarCampo(Rsc.Fields("ten_tten_ter"), "")
                txtDescrTten_ter.Text = Clas_Main.ValidarCampo(Rsc.Fields("ds_tten_ter"), "")
                ' The three phase-connection groups use the suffixes _p, _s and _t, and their
                ' codes come from lig_fas_p, lig_fas_s and lig_fas_t.
                txtIdTfascon_p.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tfascon_p"), "")
                txtCodIdTfascon_p.Text = Clas_Main.ValidarCampo(Rsc.Fields("lig_fas_p"), "")
                txtQuant_fiosTfascon_p.Text = Clas_Main.ValidarCampo(Rsc.Fields("quant_fios_tfascon_p"), "")
                txtFasesTfascon_p.Text = Clas_Main.ValidarCampo(Rsc.Fields("fases_tfascon_p"), "")
                txtIdTfascon_s.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tfascon_s"), "")
                txtCodIdTfascon_s.Text = Clas_Main.ValidarCampo(Rsc.Fields("lig_fas_s"), "")
                txtQuant_fiosTfascon_s.Text = Clas_Main.ValidarCampo(Rsc.Fields("quant_fios_tfascon_s"), "")
                txtFasesTfascon_s.Text = Clas_Main.ValidarCampo(Rsc.Fields("fases_tfascon_s"), "")
                ' These are the same four boxes that LocalizarFasesTer fills when a tertiary code
                ' is looked up by itself.
                txtIdTfascon_t.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tfascon_t"), "")
                txtCodIdTfascon_t.Text = Clas_Main.ValidarCampo(Rsc.Fields("lig_fas_t"), "")
                txtQuant_fiosTfascon_t.Text = Clas_Main.ValidarCampo(Rsc.Fields("quant_fios_tfascon_t"), "")
                txtFasesTfascon_t.Text = Clas_Main.ValidarCampo(Rsc.Fields("fases_tfascon_t"), "")
                txtOdi.Text = Clas_Main.ValidarCampo(Rsc.Fields("odi"), "")
                txtTi.Text = Clas_Main.ValidarCampo(Rsc.Fields("ti"), "")
                txtCm.Text = Clas_Main.ValidarCampo(Rsc.Fields("cm"), "")
                txtTuc.Text = Clas_Main.ValidarCampo(Rsc.Fields("tuc"), "")
                txtA1.Text = Clas_Main.ValidarCampo(Rsc.Fields("a1"), "")
                txtA2.Text = Clas_Main.ValidarCampo(Rsc.Fields("a2"), "")
                txtA3.Text = Clas_Main.ValidarCampo(Rsc.Fields("a3"), "")
                txtA4.Text = Clas_Main.ValidarCampo(Rsc.Fields("a4"), "")
                txtA5.Text = Clas_Main.ValidarCampo(Rsc.Fields("a5"), "")
                txtA6.Text = Clas_Main.ValidarCampo(Rsc.Fields("a6"), "")
                txtIduc.Text = Clas_Main.ValidarCampo(Rsc.Fields("iduc"), "")
                txtIdTsitcont.Text = Clas_Main.ValidarCampo(Rsc.Fields("id_tsitcont"), "")
                txtCodIdTsitcont.Text = Clas_Main.ValidarCampo(Rsc.Fields("sitcont"), "")
                txtDescrTsitcont.Text = Clas_Main.ValidarCampo(Rsc.Fields("ds_tsitcont"), "")
                ' The date is set from the raw field value, not through ValidarCampo, so the
                ' DateTimePicker parses whatever text the value converts to.
                dtpDat_imo.Text = Rsc.Fields("dat_imo").Value
                txtPer_fer.Text = Clas_Main.ValidarCampo(Rsc.Fields("per_fer"), "")
                txtPer_tot.Text = Clas_Main.ValidarCampo(Rsc.Fields("per_tot"), "")
                txtR.Text = Clas_Main.ValidarCampo(Rsc.Fields("r"), "")
                txtXhl.Text = Clas_Main.ValidarCampo(Rsc.Fields("xhl"), "")
                txtXht.Text = Clas_Main.ValidarCampo(Rsc.Fields("xht"), "")
                txtXlt.Text = Clas_Main.ValidarCampo(Rsc.Fields("xlt"), "")
                txtDescr.Text = Clas_Main.ValidarCampo(Rsc.Fields("descr"), "")
            End If
        End If
    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key keeps F3 from reaching the text box after the search window is
            ' opened.
            e.SuppressKeyPress = True
            modPesquisa.PesquisarEquipTransfDistr(Me, "Localizar", "")
        End If

        If e.KeyCode = Keys.Enter Then
            ' Suppressing Enter stops the text box from handling the key itself, and the lookup is
            ' skipped when the code box is empty.
            e.SuppressKeyPress = True
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If
    End Sub

#End Region

#Region "Botoes Acao"

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' A new entry starts from a cleared form, which also empties txtId, so Excluir does
        ' nothing until a record is loaded again.
        Mod_Head.Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

#End Region

End Class
