Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL

Partial Public Class frmCadastroUnidadeConsumidoraMediaTensao
    Inherits System.Windows.Forms.Form

    Public Sub Localizar(ByVal idcodigo As String)
        ' The key is placed inside a quoted SQL literal. Backslashes are doubled first, then
        ' single quotes, so ab'c becomes ab''c and a\b becomes a\\b before it is wrapped in
        ' quotes.
        Dim sql As String = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim GeoDB_Recordset As New ADODB.Recordset
        ' The form is cleared before the query, so whatever Form_Clear resets stays reset when the
        ' query fails or no row matches, leaving nothing from a previous record.
        Form_Clear(Me)
        ' Controls are filled only when Query_Consult returns True and at least one row came back;
        ' otherwise the method ends silently with the cleared form.
        If Query_Consult(sql, GeoDB_Recordset, True, True) Then
            ' Only the row at the recordset's current position is read. If several rows share the
            ' same cod_id, the rest are ignored.
            If GeoDB_Recordset.RecordCount > 0 Then
                ' The id is padded to five digits, so 42 shows as "00042". Salvar later sends this
                ' padded text as the @id value of its update.
                txtId.Text = Format(GeoDB_Recordset.Fields("id").Value, "00000")
                ' Text columns go through ValidarCampo with an empty-string fallback. The
                ' checkboxes and the date picker further down take the raw Value instead.
                txtCod_id.Text = ValidarCampo(GeoDB_Recordset.Fields("cod_id"), "")
                txtIdPonnot.Text = ValidarCampo(GeoDB_Recordset.Fields("id_ponnot"), "")
                txtCodidPonnot.Text = ValidarCampo(GeoDB_Recordset.Fields("pn_con"), "")
                txtDist.Text = ValidarCampo(GeoDB_Recordset.Fields("dist"), "")
                txtPac.Text = ValidarCampo(GeoDB_Recordset.Fields("pac"), "")
                txtCeg.Text = ValidarCampo(GeoDB_Recordset.Fields("ceg"), "")
                txtidCtmt.Text = ValidarCampo(GeoDB_Recordset.Fields("id_ctmt"), "")
                txtCodIdCtmt.Text = ValidarCampo(GeoDB_Recordset.Fields("ctmt"), "")
                txtNomCtmt.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_ctmt"), "")
                txtIdUntrs.Text = ValidarCampo(GeoDB_Recordset.Fields("id_untrs"), "")
                txtCodIdUntrs.Text = ValidarCampo(GeoDB_Recordset.Fields("uni_tr_s"), "")
                txtIdSub.Text = ValidarCampo(GeoDB_Recordset.Fields("id_sub"), "")
                txtCodIdSub.Text = ValidarCampo(GeoDB_Recordset.Fields("sub"), "")
                txtNomSub.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_sub"), "")
                txtIdConj.Text = ValidarCampo(GeoDB_Recordset.Fields("id_conj"), "")
                txtCodIdConj.Text = ValidarCampo(GeoDB_Recordset.Fields("conj"), "")
                txtNomConj.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_conj"), "")
                ' Boolean columns are assigned directly to Checked. Salvar writes the Checked
                ' values back under the same column names.
                chkSistInteConj.Checked = GeoDB_Recordset.Fields("sist_inte_conj").Value
                chkSistSsubtConj.Checked = GeoDB_Recordset.Fields("sist_subt_conj").Value
                txtMun.Text = ValidarCampo(GeoDB_Recordset.Fields("mun"), "")
                txtLgrd.Text = ValidarCampo(GeoDB_Recordset.Fields("lgrd"), "")
                txtBrr.Text = ValidarCampo(GeoDB_Recordset.Fields("brr"), "")
                txtCep.Text = ValidarCampo(GeoDB_Recordset.Fields("cep"), "")
                txtIdTclasubcla.Text = ValidarCampo(GeoDB_Recordset.Fields("id_tclasubcla"), "")
                txtCodIdTclasubcla.Text = ValidarCampo(GeoDB_Recordset.Fields("clas_sub"), "")
                txtDescrTclasubcla.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_tclasubcla"), "")
                txtIdCnae.Text = ValidarCampo(GeoDB_Recordset.Fields("id_cnae"), "")
                txtCodigoCnae.Text = ValidarCampo(GeoDB_Recordset.Fields("cnae"), "")
                txtDescricaoCnae.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_cnae"), "")
                txtTip_cc.Text = ValidarCampo(GeoDB_Recordset.Fields("tip_cc"), "")
                txtIdTfascon.Text = ValidarCampo(GeoDB_Recordset.Fields("id_tfascon"), "")
                txtCodIdTfascon.Text = ValidarCampo(GeoDB_Recordset.Fields("fas_con"), "")
                txtQuantFiosTfascon.Text = ValidarCampo(GeoDB_Recordset.Fields("quant_fios_tfascon"), "")
                txtFasesTfascon.Text = ValidarCampo(GeoDB_Recordset.Fields("fases_tfascon"), "")
                txtIdTgruten.Text = ValidarCampo(GeoDB_Recordset.Fields("id_tgruten"), "")
                txtCodIdTgruten.Text = ValidarCampo(GeoDB_Recordset.Fields("gru_ten"), "")
                txtDescrTgruten.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_tgruten"), "")
                txtIdTten.Text = ValidarCampo(GeoDB_Recordset.Fields("id_tten"), "")
                txtCodIdTten.Text = ValidarCampo(GeoDB_Recordset.Fields("ten_forn"), "")
                txtTenTten.Text = ValidarCampo(GeoDB_Recordset.Fields("ten_tten"), "")
                txtDescrTten.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_tten"), "")
                txtIdTgrutar.Text = ValidarCampo(GeoDB_Recordset.Fields("id_tgrutar"), "")
                txtCodIdTgrutar.Text = ValidarCampo(GeoDB_Recordset.Fields("gru_tar"), "")
                txtDescrTgrutar.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_tgrutar"), "")
                txtIdTsitati.Text = ValidarCampo(GeoDB_Recordset.Fields("id_tsitati"), "")
                txtCodIdTsitati.Text = ValidarCampo(GeoDB_Recordset.Fields("sit_ativ"), "")
                txtDescrTsitati.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_tsitati"), "")
                ' Salvar writes the date picker back as a yyyy-MM-dd string under the same column.
                dtpDat_con.Value = GeoDB_Recordset.Fields("dat_con").Value
                txtCar_inst.Text = ValidarCampo(GeoDB_Recordset.Fields("car_inst"), "")
                chkLiv.Checked = GeoDB_Recordset.Fields("liv").Value
                txtIdTare.Text = ValidarCampo(GeoDB_Recordset.Fields("id_tare"), "")
                txtCodIdTare.Text = ValidarCampo(GeoDB_Recordset.Fields("are_loc"), "")
                txtDescrTare.Text = ValidarCampo(GeoDB_Recordset.Fields("ds_tare"), "")
                ' Twelve monthly dem columns, followed by twelve ene columns, map one-to-one to
                ' text boxes. The same names appear in Salvar's dictionary, in the TestarCampos
                ' list and in the SomenteDouble handler. Adding or renaming a column means
                ' changing all four places.
                txtDem_01.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_01"), "")
                txtDem_02.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_02"), "")
                txtDem_03.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_03"), "")
                txtDem_04.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_04"), "")
                txtDem_05.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_05"), "")
                txtDem_06.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_06"), "")
                txtDem_07.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_07"), "")
                txtDem_08.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_08"), "")
                txtDem_09.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_09"), "")
                txtDem_10.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_10"), "")
                txtDem_11.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_11"), "")
                txtDem_12.Text = ValidarCampo(GeoDB_Recordset.Fields("dem_12"), "")
                txtEne_01.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_01"), "")
                txtEne_02.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_02"), "")
                txtEne_03.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_03"), "")
                txtEne_04.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_04"), "")
                txtEne_05.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_05"), "")
                txtEne_06.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_06"), "")
                txtEne_07.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_07"), "")
                txtEne_08.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_08"), "")
                txtEne_09.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_09"), "")
                txtEne_10.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_10"), "")
                txtEne_11.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_11"), "")
                txtEne_12.Text = ValidarCampo(GeoDB_Recordset.Fields("ene_12"), "")
                txtDic.Text = ValidarCampo(GeoDB_Recordset.Fields("dic"), "")
                txtFic.Text = ValidarCampo(GeoDB_Recordset.Fields("fic"), "")
                chkSemred.Checked = GeoDB_Recordset.Fields("semred").Value
                txtDescr.Text = ValidarCampo(GeoDB_Recordset.Fields("descr"), "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing the form also empties txtId, so the next save takes the insert path. Focus moves to
    ''' the code box, the first control in Salvar's check list.
    ''' </summary>
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    ''' <summary>
    ''' Saving has no other entry point in this file.
    ''' </summary>
    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    ''' <summary>
    ''' Grava a unidade: insert quando txtId esta vazio, senao update desse id.
    ''' </summary>
    Private Sub Salvar()

        ' These controls are handed to TestarCampos. The id boxes, the description boxes, the
        ' checkboxes and the date picker are not in the list, so they are never checked here.
        Dim c() As Control = {txtCod_id,
          txtCodidPonnot, txtDist, txtPac, txtCodIdCtmt, txtCodIdUntrs, txtCodIdSub, txtCodIdConj, txtMun, txtLgrd, txtBrr, txtCep, txtCodIdTclasubcla, txtCodigoCnae, txtTip_cc, txtCodIdTfascon, txtCodIdTgruten, txtCodIdTten, txtCodIdTgrutar, txtCodIdTsitati, txtCar_inst, txtCodIdTare,
          txtDem_01, txtDem_02, txtDem_03, txtDem_04, txtDem_05, txtDem_06, txtDem_07, txtDem_08, txtDem_09, txtDem_10, txtDem_11, txtDem_12,
          txtEne_01, txtEne_02, txtEne_03, txtEne_04, txtEne_05, txtEne_06, txtEne_07, txtEne_08, txtEne_09, txtEne_10, txtEne_11, txtEne_12, txtDic, txtFic}
        ' A non-empty return is shown to the user as a warning and stops the save before any SQL
        ' is built or sent.
        Dim strCnt As String = TestarCampos(c)

        If strCnt.Length > 0 Then
            MsgBox(strCnt, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If

        ' Both statements use MySQL's "... set col = value" form. This lets the one SET list from
        ' ListaSet serve the insert and the update alike.
        Dim ins = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

        ' An empty txtId means a new record; any text, such as "00042" from Localizar, makes this
        ' an update of that id.
        If txtId.Text.Length > 0 Then
            ins = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If

        ' Keys are column names. Plain-text columns take the box text as is. Numeric columns pass
        ' through Numero, checkboxes give Booleans, and the date is formatted as yyyy-MM-dd. The
        ' same dictionary goes to ListaSet and to Execute, which receives it as the statement's
        ' values.
        Dim valores As New Dictionary(Of String, Object) From {
            {"cod_id", txtCod_id.Text},
            {"id_ponnot", Numero(txtIdPonnot.Text)},
            {"pn_con", txtCodidPonnot.Text},
            {"dist", txtDist.Text},
            {"pac", txtPac.Text},
            {"ceg", txtCeg.Text},
            {"id_ctmt", Numero(txtidCtmt.Text)},
            {"ctmt", txtCodIdCtmt.Text},
            {"ds_ctmt", txtNomCtmt.Text},
            {"id_untrs", Numero(txtIdUntrs.Text)},
            {"uni_tr_s", txtCodIdUntrs.Text},
            {"id_sub", Numero(txtIdSub.Text)},
            {"sub", txtCodIdSub.Text},
            {"ds_sub", txtNomSub.Text},
            {"id_conj", Numero(txtIdConj.Text)},
            {"conj", txtCodIdConj.Text},
            {"ds_conj", txtNomConj.Text},
            {"sist_inte_conj", chkSistInteConj.Checked},
            {"sist_subt_conj", chkSistSsubtConj.Checked},
            {"mun", Numero(txtMun.Text)},
            {"lgrd", txtLgrd.Text},
            {"brr", txtBrr.Text},
            {"cep", txtCep.Text},
            {"id_tclasubcla", Numero(txtIdTclasubcla.Text)},
            {"clas_sub", txtCodIdTclasubcla.Text},
            {"ds_tclasubcla", txtDescrTclasubcla.Text},
            {"id_cnae", Numero(txtIdCnae.Text)},
            {"cnae", txtCodigoCnae.Text},
            {"ds_cnae", txtDescricaoCnae.Text},
            {"tip_cc", txtTip_cc.Text},
            {"id_tfascon", Numero(txtIdTfascon.Text)},
            {"fas_con", txtCodIdTfascon.Text},
            {"quant_fios_tfascon", Numero(txtQuantFiosTfascon.Text)},
            {"fases_tfascon", Numero(txtFasesTfascon.Text)},
            {"id_tgruten", Numero(txtIdTgruten.Text)},
            {"gru_ten", txtCodIdTgruten.Text},
            {"ds_tgruten", txtDescrTgruten.Text},
            {"id_tten", Numero(txtIdTten.Text)},
            {"ten_forn", txtCodIdTten.Text},
            {"ten_tten", Numero(txtTenTten.Text)},
            {"ds_tten", txtDescrTten.Text},
            {"id_tgrutar", Numero(txtIdTgrutar.Text)},
            {"gru_tar", txtCodIdTgrutar.Text},
            {"ds_tgrutar", txtDescrTgrutar.Text},
            {"id_tsitati", Numero(txtIdTsitati.Text)},
            {"sit_ativ", txtCodIdTsitati.Text},
            {"ds_tsitati", txtDescrTsitati.Text},
            {"dat_con", Format(dtpDat_con.Value, "yyyy-MM-dd")},
            {"car_inst", Numero(txtCar_inst.Text)},
            {"liv", chkLiv.Checked},
            {"id_tare", Numero(txtIdTare.Text)},
            {"are_loc", txtCodIdTare.Text},
            {"ds_tare", txtDescrTare.Text},
            {"dem_01", Numero(txtDem_01.Text)},
            {"dem_02", Numero(txtDem_02.Text)},
            {"dem_03", Numero(txtDem_03.Text)},
            {"dem_04", Numero(txtDem_04.Text)},
            {"dem_05", Numero(txtDem_05.Text)},
            {"dem_06", Numero(txtDem_06.Text)},
            {"dem_07", Numero(txtDem_07.Text)},
            {"dem_08", Numero(txtDem_08.Text)},
            {"dem_09", Numero(txtDem_09.Text)},
            {"dem_10", Numero(txtDem_10.Text)},
            {"dem_11", Numero(txtDem_11.Text)},
            {"dem_12", Numero(txtDem_12.Text)},
            {"ene_01", Numero(txtEne_01.Text)},
            {"ene_02", Numero(txtEne_02.Text)},
            {"ene_03", Numero(txtEne_03.Text)},
            {"ene_04", Numero(txtEne_04.Text)},
            {"ene_05", Numero(txtEne_05.Text)},
            {"ene_06", Numero(txtEne_06.Text)},
            {"ene_07", Numero(txtEne_07.Text)},
            {"ene_08", Numero(txtEne_08.Text)},
            {"ene_09", Numero(txtEne_09.Text)},
            {"ene_10", Numero(txtEne_10.Text)},
            {"ene_11", Numero(txtEne_11.Text)},
            {"ene_12", Numero(txtEne_12.Text)},
            {"dic", Numero(txtDic.Text)},
            {"fic", Numero(txtFic.Text)},
            {"semred", chkSemred.Checked},
            {"descr", txtDescr.Text}}
        ' ListaSet runs before the "id" entry is added below. The id therefore never appears in
        ' the SET list and the key column is not rewritten; that entry only supplies @id for the
        ' where clause.
        ins += ListaSet(valores)

        If txtId.Text.Length > 0 Then
            ' @id is bound from the "id" entry that the next line adds to the same dictionary.
            ins += " where `id` = @id"
            ' The id goes in as the box text, e.g. "00042" after a Localizar. It is not passed
            ' through Numero like the other numeric values.
            valores.Add("id", txtId.Text)
        End If

        ' The success message and the id capture run only when Execute returns True.
        If Clas_MySQL.Execute(ins, True, True, 0, valores) Then
            If txtId.Text.Length = 0 Then
                ' After an insert, the new id is read back and stored in txtId. A second click on
                ' Salvar then updates this row instead of inserting a duplicate. The value is
                ' stored as returned, without the five-digit padding Localizar applies.
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If

            ' An update keeps the txtId it already had and only shows this message.
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If

    End Sub

    ''' <summary>
    ''' One handler covers every box whose value Salvar reads as a decimal measure: car_inst, the
    ''' twelve dem and twelve ene boxes, dic and fic. Each key press is passed to SomenteDouble with
    ''' the sender box and False. Other boxes that Salvar also runs through Numero, such as the id
    ''' boxes, get no key filter here.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCar_inst.KeyPress, txtDem_01.KeyPress, txtDem_02.KeyPress, txtDem_03.KeyPress, txtDem_04.KeyPress, txtDem_05.KeyPress, txtDem_06.KeyPress, txtDem_07.KeyPress, txtDem_08.KeyPress, txtDem_09.KeyPress, txtDem_10.KeyPress, txtDem_11.KeyPress, txtDem_12.KeyPress, txtDic.KeyPress, txtEne_01.KeyPress, txtEne_02.KeyPress, txtEne_03.KeyPress, txtEne_04.KeyPress, txtEne_05.KeyPress, txtEne_06.KeyPress, txtEne_07.KeyPress, txtEne_08.KeyPress, txtEne_09.KeyPress, txtEne_10.KeyPress, txtEne_11.KeyPress, txtEne_12.KeyPress, txtFic.KeyPress
        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' txtMun alone gets the integer filter. Salvar still passes its text through Numero before
    ''' writing mun.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMun.KeyPress
        SomenteInteger(e.KeyChar, sender, False)
    End Sub

End Class
