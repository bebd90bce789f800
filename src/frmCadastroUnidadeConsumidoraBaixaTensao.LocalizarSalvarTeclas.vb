' Loads one row of the table named by tabela, in the schema Integracao.BD_Bdgd, into the form, and
' writes the form back as an insert or an update. Localizar finds the row by cod_id and copies
' each column into a control. Salvar checks a set of controls, builds a column-to-value dictionary
' using the same column names, and sends it to Clas_MySQL.Execute. txtId is the state the two
' share: Localizar or a successful insert fills it, and whether it is empty decides between insert
' and update. KeyPress handlers pass the numeric boxes' keystrokes to SomenteDouble or
' SomenteInteger.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Clas_MySQL

Partial Public Class frmCadastroUnidadeConsumidoraBaixaTensao
    Inherits System.Windows.Forms.Form

    Public Sub Localizar(ByVal idcodigo As String) 'Localizar o codigo na tabela

        Dim sql As String
        ' idcodigo is placed inside a quoted literal rather than bound as a parameter. Backslashes
        ' are doubled and single quotes doubled so they stay inside the literal, e.g. AB'1 becomes
        ' AB''1.
        sql = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "`" & _
                                    " where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        Dim Rst As New ADODB.Recordset
        ' Form_Clear runs before the query, so whatever it resets is reset even when the query
        ' fails or finds no row; the controls below are written only when a row comes back.
        Form_Clear(Me)

        ' Both conditions must hold: Query_Consult must report success, and the recordset must
        ' hold at least one row. Otherwise nothing is copied.
        If Query_Consult(sql, Rst, True, True) Then

            ' Only the current row is read, so if several rows share the same cod_id the rest are
            ' ignored. The id is shown zero-padded to five digits, e.g. 42 becomes "00042". Salvar
            ' later sends that text back as @id.
            If Rst.RecordCount > 0 Then

                'cadastro
                txtId.Text = Format(Rst.Fields("id").Value, "00000")
                ' Each text box here pairs with the dictionary key of the same column name in
                ' Salvar. Adding or renaming a column means editing both lists.
                txtCod_id.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDist.Text = ValidarCampo(Rst.Fields("dist"), "")
                txtPac.Text = ValidarCampo(Rst.Fields("pac"), "")
                txtCeg.Text = ValidarCampo(Rst.Fields("ceg"), "")
                txtIdPonnot.Text = ValidarCampo(Rst.Fields("id_ponnot"), "")
                txtCodidPonnot.Text = ValidarCampo(Rst.Fields("pn_con"), "")
                txtIdUntrd.Text = ValidarCampo(Rst.Fields("id_untrd"), "")
                txtCodIdUntrd.Text = ValidarCampo(Rst.Fields("uni_tr_d"), "")
                txtIdCtmt.Text = ValidarCampo(Rst.Fields("id_ctmt"), "")
                txtCodIdCtmt.Text = ValidarCampo(Rst.Fields("ctmt"), "")
                txtNomCtmt.Text = ValidarCampo(Rst.Fields("ds_ctmt"), "")

                txtIdUntrs.Text = ValidarCampo(Rst.Fields("id_untrs"), "")
                txtCodIdUntrs.Text = ValidarCampo(Rst.Fields("uni_tr_s"), "")
                txtIdSub.Text = ValidarCampo(Rst.Fields("id_sub"), "")
                txtCodIdSub.Text = ValidarCampo(Rst.Fields("sub"), "")
                txtNomSub.Text = ValidarCampo(Rst.Fields("ds_sub"), "")
                txtIdConj.Text = ValidarCampo(Rst.Fields("id_conj"), "")
                txtCodIdConj.Text = ValidarCampo(Rst.Fields("conj"), "")
                txtNomConj.Text = ValidarCampo(Rst.Fields("ds_conj"), "")

                ' Check boxes take the raw field value directly, not through ValidarCampo, so the
                ' value is converted to Boolean by Visual Basic.
                chkSistInteConj.Checked = Rst.Fields("sist_inte_conj").Value
                chkSistSsubtConj.Checked = Rst.Fields("sist_subt_conj").Value

                txtMun.Text = ValidarCampo(Rst.Fields("mun"), "")
                txtLgrd.Text = ValidarCampo(Rst.Fields("lgrd"), "")
                txtBrr.Text = ValidarCampo(Rst.Fields("brr"), "")
                txtCep.Text = ValidarCampo(Rst.Fields("cep"), "")
                txtIdTclasubcla.Text = ValidarCampo(Rst.Fields("id_tclasubcla"), "")
                txtCodIdTclasubcla.Text = ValidarCampo(Rst.Fields("clas_sub"), "")
                txtDescrTclasubcla.Text = ValidarCampo(Rst.Fields("ds_tclasubcla"), "")
                txtIdCnae.Text = ValidarCampo(Rst.Fields("id_cnae"), "")
                txtCodigoCnae.Text = ValidarCampo(Rst.Fields("cnae"), "")
                txtDescricaoCnae.Text = ValidarCampo(Rst.Fields("ds_cnae"), "")
                txtTip_cc.Text = ValidarCampo(Rst.Fields("tip_cc"), "")

                'fases
                txtIdTfascon.Text = ValidarCampo(Rst.Fields("id_tfascon"), "")
                txtCodIdTfascon.Text = ValidarCampo(Rst.Fields("fas_con"), "")
                txtQuantFiosTfascon.Text = ValidarCampo(Rst.Fields("quant_fios_tfascon"), "")
                txtFasesTfascon.Text = ValidarCampo(Rst.Fields("fases_tfascon"), "")

                txtIdTgruten.Text = ValidarCampo(Rst.Fields("id_tgruten"), "")
                txtCodIdTgruten.Text = ValidarCampo(Rst.Fields("gru_ten"), "")
                txtDescrTgruten.Text = ValidarCampo(Rst.Fields("ds_tgruten"), "")
                txtIdTten.Text = ValidarCampo(Rst.Fields("id_tten"), "")
                txtCodIdTten.Text = ValidarCampo(Rst.Fields("ten_forn"), "")
                txtTenTten.Text = ValidarCampo(Rst.Fields("ten_tten"), "")
                txtDescrTten.Text = ValidarCampo(Rst.Fields("ds_tten"), "")
                txtIdTgrutar.Text = ValidarCampo(Rst.Fields("id_tgrutar"), "")
                txtCodIdTgrutar.Text = ValidarCampo(Rst.Fields("gru_tar"), "")
                txtDescrTgrutar.Text = ValidarCampo(Rst.Fields("ds_tgrutar"), "")
                txtIdTsitati.Text = ValidarCampo(Rst.Fields("id_tsitati"), "")
                txtCodIdTsitati.Text = ValidarCampo(Rst.Fields("sit_ativ"), "")
                txtDescrTsitati.Text = ValidarCampo(Rst.Fields("ds_tsitati"), "")
                ' The date picker is also assigned straight from the field value. Salvar writes it
                ' back formatted as yyyy-MM-dd.
                dtpDat_con.Value = Rst.Fields("dat_con").Value
                txtCar_inst.Text = ValidarCampo(Rst.Fields("car_inst"), "")

                chkLiv.Checked = Rst.Fields("liv").Value

                txtIdTare.Text = ValidarCampo(Rst.Fields("id_tare"), "")
                txtCodIdTare.Text = ValidarCampo(Rst.Fields("are_loc"), "")
                txtDescrTare.Text = ValidarCampo(Rst.Fields("ds_tare"), "")
                ' ene_01 to ene_12 are twelve separate columns mapped one-to-one to twelve boxes.
                ' They are not handled as a loop or an array.
                txtEne_01.Text = ValidarCampo(Rst.Fields("ene_01"), "")
                txtEne_02.Text = ValidarCampo(Rst.Fields("ene_02"), "")
                txtEne_03.Text = ValidarCampo(Rst.Fields("ene_03"), "")
                txtEne_04.Text = ValidarCampo(Rst.Fields("ene_04"), "")
                txtEne_05.Text = ValidarCampo(Rst.Fields("ene_05"), "")
                txtEne_06.Text = ValidarCampo(Rst.Fields("ene_06"), "")
                txtEne_07.Text = ValidarCampo(Rst.Fields("ene_07"), "")
                txtEne_08.Text = ValidarCampo(Rst.Fields("ene_08"), "")
                txtEne_09.Text = ValidarCampo(Rst.Fields("ene_09"), "")
                txtEne_10.Text = ValidarCampo(Rst.Fields("ene_10"), "")
                txtEne_11.Text = ValidarCampo(Rst.Fields("ene_11"), "")
                txtEne_12.Text = ValidarCampo(Rst.Fields("ene_12"), "")
                txtDic.Text = ValidarCampo(Rst.Fields("dic"), "")
                txtFic.Text = ValidarCampo(Rst.Fields("fic"), "")


                chkSemred.Checked = Rst.Fields("semred").Value
                txtDescr.Text = ValidarCampo(Rst.Fields("descr"), "")


            End If
        End If
    End Sub

    ''' <summary>
    ''' After clearing, focus goes to the code box. Whether the next save inserts depends on txtId
    ''' being empty at that point.
    ''' </summary>
    Private Sub btNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    ''' <summary>
    ''' Grava a unidade: insert quando txtId esta vazio, senao update desse id.
    ''' </summary>
    Private Sub Salvar()

        ' Only these controls are passed to TestarCampos. txtCeg, the txtId* boxes, the name and
        ' description boxes, and the check boxes are not in the list.
        Dim c() As Control = {txtCod_id,
          txtCodidPonnot, txtDist, txtPac, txtCodIdUntrd, txtCodIdCtmt, txtCodIdUntrs, txtCodIdSub, txtCodIdConj, txtMun, txtLgrd, txtBrr, txtCep, txtCodIdTclasubcla, txtCodigoCnae, txtTip_cc, txtCodIdTfascon, txtCodIdTgruten, txtCodIdTten, txtCodIdTgrutar, txtCodIdTsitati, txtCar_inst, txtCodIdTare,
          txtEne_01, txtEne_02, txtEne_03, txtEne_04, txtEne_05, txtEne_06, txtEne_07, txtEne_08, txtEne_09, txtEne_10, txtEne_11, txtEne_12, txtDic, txtFic}
        Dim strCnt As String = TestarCampos(c)

        ' A non-empty result from TestarCampos is shown as a warning and ends the save before any
        ' SQL is built.
        If strCnt.Length > 0 Then
            MsgBox(strCnt, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If

        ' Both branches end in "set ", so the one ListaSet call below serves both insert and
        ' update. The insert uses MySQL's INSERT ... SET form.
        Dim ins = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

        If txtId.Text.Length > 0 Then
            ins = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If

        ' Keys are column names. Columns passed through Numero are the numeric ones, and the
        ' matching text boxes are the ones filtered by the KeyPress handlers below. Check boxes go
        ' in as Booleans. The date goes in as a formatted string.
        Dim valores As New Dictionary(Of String, Object) From {
            {"cod_id", txtCod_id.Text},
            {"dist", txtDist.Text},
            {"pac", txtPac.Text},
            {"ceg", txtCeg.Text},
            {"id_ponnot", Numero(txtIdPonnot.Text)},
            {"pn_con", txtCodidPonnot.Text},
            {"id_untrd", Numero(txtIdUntrd.Text)},
            {"uni_tr_d", txtCodIdUntrd.Text},
            {"id_ctmt", Numero(txtIdCtmt.Text)},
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
        ' ListaSet runs before "id" is added to the dictionary, so the id does not become part of
        ' the SET column list.
        ins += ListaSet(valores)

        ' The id is added only for updates, and only after the SET list exists. It is present
        ' solely to supply @id in the where clause.
        If txtId.Text.Length > 0 Then
            ins += " where `id` = @id"
            valores.Add("id", txtId.Text)
        End If

        ' On an update, valores carries the extra "id" entry; on an insert it holds only the
        ' column values.
        If Clas_MySQL.Execute(ins, True, True, 0, valores) Then
            ' After a successful insert, txtId receives the id from Get_Last_Insert_ID. Later
            ' presses of Salvar on the same form then update this row instead of inserting a
            ' duplicate.
            If txtId.Text.Length = 0 Then
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If

            ' The confirmation appears only when Execute returns True. A failed Execute shows
            ' nothing from this method.
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If

    End Sub

    ''' <summary>
    ''' These fifteen boxes map to columns that Salvar passes through Numero. Each keystroke is
    ''' handed to SomenteDouble together with the box that raised it.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCar_inst.KeyPress, txtDic.KeyPress, txtFic.KeyPress, txtEne_01.KeyPress, txtEne_02.KeyPress, txtEne_03.KeyPress, txtEne_04.KeyPress, txtEne_05.KeyPress, txtEne_06.KeyPress, txtEne_07.KeyPress, txtEne_08.KeyPress, txtEne_09.KeyPress, txtEne_10.KeyPress, txtEne_11.KeyPress, txtEne_12.KeyPress
        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' txtMun gets the integer filter instead, matching its own Numero conversion under the mun
    ''' column in Salvar.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMun.KeyPress
        SomenteInteger(e.KeyChar, sender, False)
    End Sub

End Class
