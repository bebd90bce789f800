' Loads one row of a database table into this form's controls, looked up by its `cod_id` value.
' Localizar builds a SELECT over the table named by `Me.tabela` in the schema
' `Integracao.BD_Bdgd`. It clears the form with Form_Clear, runs the query through Query_Consult,
' and copies the row's columns into text boxes, check boxes and a date picker only when that call
' returns True and the recordset has rows. Text values pass through ValidarCampo with "" as its
' second argument, while check boxes and the date picker take raw field values.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL

Partial Public Class frmCadastroUnidadeConsumidoraAltaTensao
    Inherits System.Windows.Forms.Form

#Region "FUNÇÕES & SUBROTINAS"

#Region "PREENCHIMENTO FORMULÁRIO"

    'LOCALIZAR UM DADO NA TABELA 
    Public Sub Localizar(ByVal idcodigo As String)

        ' The key is escaped before it goes between single quotes: each backslash is doubled and
        ' each single quote is doubled, so a key typed as a'b\c is sent as a''b\\c. Neither
        ' replacement adds characters the other one acts on, so the order of the two Replace calls
        ' does not change the result.
        Dim SQLLocalizar As String = "select * from " & Integracao.BD_Bdgd & ".`" & Me.tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        ' A fresh recordset is handed to Query_Consult together with the SQL, and its fields are
        ' read below only when that call reports success.
        Dim rec As New ADODB.Recordset

        'LIMPANDO COMPONENTES
        Form_Clear(Me)

        ' Form_Clear runs before this query, so a False result or an empty recordset leaves every
        ' control blank instead of still showing the previously loaded record.
        If Query_Consult(SQLLocalizar, rec, True, True) Then

            ' Only the current row of the opened recordset is copied. If several rows share the
            ' same `cod_id`, the others are not read.
            If rec.RecordCount > 0 Then

                ' The id is formatted rather than passed through ValidarCampo: the "00000" pattern
                ' pads to at least five digits, so 42 shows as 00042, while 123456 keeps all six
                ' digits.
                txtId.Text = Format(rec.Fields("id").Value, "00000")
                ' ValidarCampo receives the Field object itself, not its Value, and its result is
                ' assigned to the control's Text.
                txtCod_id.Text = ValidarCampo(rec.Fields("cod_id"), "")
                txtIdPonnot.Text = ValidarCampo(rec.Fields("id_ponnot"), "")
                ' Control names do not always match the column names. For example,
                ' `txtCodidPonnot` reads `pn_con`, and the code boxes of the lookups below read
                ' columns such as `ctat`, `sub` and `conj` rather than `cod_*` names. Renaming a
                ' column means changing the string here as well.
                txtCodidPonnot.Text = ValidarCampo(rec.Fields("pn_con"), "")
                txtDist.Text = ValidarCampo(rec.Fields("dist"), "")
                txtPac.Text = ValidarCampo(rec.Fields("pac"), "")
                txtCeg.Text = ValidarCampo(rec.Fields("ceg"), "")
                txtIdCtat.Text = ValidarCampo(rec.Fields("id_ctat"), "")
                txtCodIdCtat.Text = ValidarCampo(rec.Fields("ctat"), "")
                txtNomCtat.Text = ValidarCampo(rec.Fields("ds_ctat"), "")
                txtIdSub.Text = ValidarCampo(rec.Fields("id_sub"), "")
                txtCodIdSub.Text = ValidarCampo(rec.Fields("sub"), "")
                txtNomSub.Text = ValidarCampo(rec.Fields("ds_sub"), "")
                txtIdConj.Text = ValidarCampo(rec.Fields("id_conj"), "")
                txtCodIdConj.Text = ValidarCampo(rec.Fields("conj"), "")
                txtNomConj.Text = ValidarCampo(rec.Fields("ds_conj"), "")
                ' Check boxes are assigned the raw field value, which Visual Basic converts to
                ' Boolean: zero gives unchecked and any nonzero value gives checked.
                chkSistInteConj.Checked = rec.Fields("sist_inte_conj").Value
                chkSistSsubtConj.Checked = rec.Fields("sist_subt_conj").Value
                txtMun.Text = ValidarCampo(rec.Fields("mun"), "")
                txtLgrd.Text = ValidarCampo(rec.Fields("lgrd"), "")
                txtBrr.Text = ValidarCampo(rec.Fields("brr"), "")
                txtCep.Text = ValidarCampo(rec.Fields("cep"), "")
                ' Each lookup follows the same pattern of three columns, an `id_*` column, a code
                ' column and a `ds_*` description, which fill the matching Id, CodId and Descr
                ' boxes in that order.
                txtIdTclasubcla.Text = ValidarCampo(rec.Fields("id_tclasubcla"), "")
                txtCodIdTclasubcla.Text = ValidarCampo(rec.Fields("clas_sub"), "")
                txtDescrTclasubcla.Text = ValidarCampo(rec.Fields("ds_tclasubcla"), "")
                txtIdCnae.Text = ValidarCampo(rec.Fields("id_cnae"), "")
                txtCodigoCnae.Text = ValidarCampo(rec.Fields("cnae"), "")
                txtDescricaoCnae.Text = ValidarCampo(rec.Fields("ds_cnae"), "")
                txtTip_cc.Text = ValidarCampo(rec.Fields("tip_cc"), "")
                txtIdTfascon.Text = ValidarCampo(rec.Fields("id_tfascon"), "")
                txtCodIdTfascon.Text = ValidarCampo(rec.Fields("fas_con"), "")
                txtQuantFiosTfascon.Text = ValidarCampo(rec.Fields("quant_fios_tfascon"), "")
                txtFasesTfascon.Text = ValidarCampo(rec.Fields("fases_tfascon"), "")
                txtIdTgruten.Text = ValidarCampo(rec.Fields("id_tgruten"), "")
                txtCodIdTgruten.Text = ValidarCampo(rec.Fields("gru_ten"), "")
                txtDescrTgruten.Text = ValidarCampo(rec.Fields("ds_tgruten"), "")
                txtIdTten.Text = ValidarCampo(rec.Fields("id_tten"), "")
                txtCodIdTten.Text = ValidarCampo(rec.Fields("ten_forn"), "")
                txtTenTten.Text = ValidarCampo(rec.Fields("ten_tten"), "")
                txtDescrTten.Text = ValidarCampo(rec.Fields("ds_tten"), "")
                txtIdTgrutar.Text = ValidarCampo(rec.Fields("id_tgrutar"), "")
                txtCodIdTgrutar.Text = ValidarCampo(rec.Fields("gru_tar"), "")
                txtDescrTgrutar.Text = ValidarCampo(rec.Fields("ds_tgrutar"), "")
                txtIdTsitati.Text = ValidarCampo(rec.Fields("id_tsitati"), "")
                txtCodIdTsitati.Text = ValidarCampo(rec.Fields("sit_ativ"), "")
                txtDescrTsitati.Text = ValidarCampo(rec.Fields("ds_tsitati"), "")
                ' The date picker takes the raw `dat_con` value without ValidarCampo, so the field
                ' must hold a value the DateTimePicker accepts.
                dtpDat_con.Value = rec.Fields("dat_con").Value
                txtCar_inst.Text = ValidarCampo(rec.Fields("car_inst"), "")
                chkLiv.Checked = rec.Fields("liv").Value
                txtIdTare.Text = ValidarCampo(rec.Fields("id_tare"), "")
                txtCodIdTare.Text = ValidarCampo(rec.Fields("are_loc"), "")
                txtDescrTare.Text = ValidarCampo(rec.Fields("ds_tare"), "")
                ' The monthly series map one to one by suffix: column `dem_p_01` through
                ' `dem_p_12` fill `txtDem_p_01` through `txtDem_p_12`, and the same pattern holds
                ' for `dem_f`, `ene_p` and `ene_f` below.
                txtDem_p_01.Text = ValidarCampo(rec.Fields("dem_p_01"), "")
                txtDem_p_02.Text = ValidarCampo(rec.Fields("dem_p_02"), "")
                txtDem_p_03.Text = ValidarCampo(rec.Fields("dem_p_03"), "")
                txtDem_p_04.Text = ValidarCampo(rec.Fields("dem_p_04"), "")
                txtDem_p_05.Text = ValidarCampo(rec.Fields("dem_p_05"), "")
                txtDem_p_06.Text = ValidarCampo(rec.Fields("dem_p_06"), "")
                txtDem_p_07.Text = ValidarCampo(rec.Fields("dem_p_07"), "")
                txtDem_p_08.Text = ValidarCampo(rec.Fields("dem_p_08"), "")
                txtDem_p_09.Text = ValidarCampo(rec.Fields("dem_p_09"), "")
                txtDem_p_10.Text = ValidarCampo(rec.Fields("dem_p_10"), "")
                txtDem_p_11.Text = ValidarCampo(rec.Fields("dem_p_11"), "")
                txtDem_p_12.Text = ValidarCampo(rec.Fields("dem_p_12"), "")
                ' The `dem_f` series uses the same suffix mapping, from 01 to 12.
                txtDem_f_01.Text = ValidarCampo(rec.Fields("dem_f_01"), "")
                txtDem_f_02.Text = ValidarCampo(rec.Fields("dem_f_02"), "")
                txtDem_f_03.Text = ValidarCampo(rec.Fields("dem_f_03"), "")
                txtDem_f_04.Text = ValidarCampo(rec.Fields("dem_f_04"), "")
                txtDem_f_05.Text = ValidarCampo(rec.Fields("dem_f_05"), "")
                txtDem_f_06.Text = ValidarCampo(rec.Fields("dem_f_06"), "")
                txtDem_f_07.Text = ValidarCampo(rec.Fields("dem_f_07"), "")
                txtDem_f_08.Text = ValidarCampo(rec.Fields("dem_f_08"), "")
                txtDem_f_09.Text = ValidarCampo(rec.Fields("dem_f_09"), "")
                txtDem_f_10.Text = ValidarCampo(rec.Fields("dem_f_10"), "")
                txtDem_f_11.Text = ValidarCampo(rec.Fields("dem_f_11"), "")
                txtDem_f_12.Text = ValidarCampo(rec.Fields("dem_f_12"), "")
                ' The `ene_p` series uses the same suffix mapping, from 01 to 12.
                txtEne_p_01.Text = ValidarCampo(rec.Fields("ene_p_01"), "")
                txtEne_p_02.Text = ValidarCampo(rec.Fields("ene_p_02"), "")
                txtEne_p_03.Text = ValidarCampo(rec.Fields("ene_p_03"), "")
                txtEne_p_04.Text = ValidarCampo(rec.Fields("ene_p_04"), "")
                txtEne_p_05.Text = ValidarCampo(rec.Fields("ene_p_05"), "")
                txtEne_p_06.Text = ValidarCampo(rec.Fields("ene_p_06"), "")
                txtEne_p_07.Text = ValidarCampo(rec.Fields("ene_p_07"), "")
                txtEne_p_08.Text = ValidarCampo(rec.Fields("ene_p_08"), "")
                txtEne_p_09.Text = ValidarCampo(rec.Fields("ene_p_09"), "")
                txtEne_p_10.Text = ValidarCampo(rec.Fields("ene_p_10"), "")
                txtEne_p_11.Text = ValidarCampo(rec.Fields("ene_p_11"), "")
                txtEne_p_12.Text = ValidarCampo(rec.Fields("ene_p_12"), "")
                ' The `ene_f` series uses the same suffix mapping, from 01 to 12.
                txtEne_f_01.Text = ValidarCampo(rec.Fields("ene_f_01"), "")
                txtEne_f_02.Text = ValidarCampo(rec.Fields("ene_f_02"), "")
                txtEne_f_03.Text = ValidarCampo(rec.Fields("ene_f_03"), "")
                txtEne_f_04.Text = ValidarCampo(rec.Fields("ene_f_04"), "")
                txtEne_f_05.Text = ValidarCampo(rec.Fields("ene_f_05"), "")
                txtEne_f_06.Text = ValidarCampo(rec.Fields("ene_f_06"), "")
                txtEne_f_07.Text = ValidarCampo(rec.Fields("ene_f_07"), "")
                txtEne_f_08.Text = ValidarCampo(rec.Fields("ene_f_08"), "")
                txtEne_f_09.Text = ValidarCampo(rec.Fields("ene_f_09"), "")
                txtEne_f_10.Text = ValidarCampo(rec.Fields("ene_f_10"), "")
                txtEne_f_11.Text = ValidarCampo(rec.Fields("ene_f_11"), "")
                txtEne_f_12.Text = ValidarCampo(rec.Fields("ene_f_12"), "")
                txtDic.Text = ValidarCampo(rec.Fields("dic"), "")
                txtFic.Text = ValidarCampo(rec.Fields("fic"), "")
                ' Like the other check boxes, `semred` is converted from its raw value without
                ' going through ValidarCampo.
                chkSemred.Checked = rec.Fields("semred").Value
                ' `descr` is the last column copied. Any column not listed in this method stays as
                ' Form_Clear left it.
                txtDescr.Text = ValidarCampo(rec.Fields("descr"), "")

            End If

        End If

    End Sub

#End Region

#End Region

End Class
