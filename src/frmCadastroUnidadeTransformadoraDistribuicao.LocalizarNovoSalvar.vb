Imports Falcon_Sup
Partial Public Class frmCadastroUnidadeTransformadoraDistribuicao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a single SELECT from the given code, runs it through Clas_MySQL.Query_Consult into an
    ''' ADODB recordset, and fills the controls from the row's fields by column name. Nothing is
    ''' returned: the form's controls are the result.
    ''' </summary>
    Sub Localizar(idcodigo As String)
        ' Backslashes are doubled before single quotes are doubled, so a backslash in the code
        ' cannot escape the closing quote. For example, O'Brien\ becomes O''Brien\\ inside the
        ' quotes. The table name is wrapped in backticks, and the database name is concatenated
        ' unquoted.
        Dim sqlausa = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rsVerificar As New ADODB.Recordset

        ' Clearing first means that a failed query or an unknown code leaves an empty form instead
        ' of the previously shown record.
        Mod_Head.Form_Clear(Me)
        If Clas_MySQL.Query_Consult(sqlausa, rsVerificar, True, True) = True Then
            ' Only the current (first) row is read. If several rows share the same cod_id, the
            ' rest are ignored.
            If rsVerificar.RecordCount > 0 Then
                'Carregar Informações 
                txtId.Text = Format(rsVerificar.Fields("id").Value, "00000")
                ' Every text box goes through Clas_Main.ValidarCampo, with the Field object and ""
                ' as its second argument. The date picker and check boxes instead take the raw
                ' Value.
                Me.txtCod_id.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("cod_id"), "")
                Me.txtDist.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("dist"), "")
                Me.txtPac_1.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("pac_1"), "")
                Me.txtPac_2.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("pac_2"), "")
                Me.txtPac_3.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("pac_3"), "")
                ' Related columns come in groups: a numeric id_* column, a code column (here
                ' fas_con_p) and sometimes a ds_* description, each with its own box.
                Me.txtIdTfascon_p.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tfascon_p"), "")
                Me.txtCodIdTfascon_p.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("fas_con_p"), "")
                Me.txtQuantFiosTfascon_p.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("quant_fios_tfascon_p"), "")
                Me.txtFasesTfascon_p.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("fases_tfascon_p"), "")
                Me.txtIdTfascon_s.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tfascon_s"), "")
                Me.txtCodIdTfascon_s.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("fas_con_s"), "")
                Me.txtQuantFiosTfascon_s.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("quant_fios_tfascon_s"), "")
                Me.txtFasesTfascon_s.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("fases_tfascon_s"), "")
                Me.txtIdTfascon_t.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tfascon_t"), "")
                Me.txtCodIdTfascon_t.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("fas_con_t"), "")
                Me.txtQuantFiosTfascon_t.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("quant_fios_tfascon_t"), "")
                Me.txtFasesTfascon_t.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("fases_tfascon_t"), "")
                Me.txtIdTsitati.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tsitati"), "")
                Me.txtCodIdTsitati.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("sit_ativ"), "")
                Me.txtDescrTsitati.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_tsitati"), "")
                Me.txtIdTuni.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tuni"), "")
                Me.txtCodIdTuni.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("tip_unid"), "")
                Me.txtUnidadeTuni.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("unidade_tuni"), "")
                Me.txtDescrTuni.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_tuni"), "")
                Me.txtIdTpos.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tpos"), "")
                Me.txtCodIdTpos.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("pos"), "")
                Me.txtDescrTpos.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_tpos"), "")
                Me.txtAtrb_per.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("atrb_per"), "")
                Me.txtTen_lin_sec.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ten_lin_sec"), "")
                Me.txtIdTcapelfu.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tcapelfu"), "")
                Me.txtCodIdTcapelfu.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("cap_elo"), "")
                Me.txtDescrTcapelfu.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_tcapelfu"), "")
                Me.txtIdTcor.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tcor"), "")
                Me.txtCodIdTcor.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("cap_cha"), "")
                Me.txtCorrTcor.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("corr_tcor"), "")
                Me.txtDescrTcor.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_tcor"), "")
                Me.txtTap.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("tap"), "")
                Me.txtIdTare.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tare"), "")
                Me.txtCodIdTare.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("are_loc"), "")
                Me.txtDescrTare.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_tare"), "")
                Me.txtIdTconfig.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tconfig"), "")
                Me.txtCodIdTconfig.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("conf"), "")
                Me.txtDescrTconfig.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_tconfig"), "")
                Me.txtIdTpostotran.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_tpostotran"), "")
                Me.txtCodIdTpostotran.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("posto"), "")
                Me.txtDescrTpostotran.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_tpostotran"), "")
                Me.txtPot_nom.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("pot_nom"), "")
                Me.txtPer_fer.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("per_fer"), "")
                Me.txtPer_tot.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("per_tot"), "")
                ' The date is assigned without ValidarCampo, so dat_con must hold a value that
                ' converts to Date for the picker to accept it.
                Me.dtpDat_con.Value = rsVerificar.Fields("dat_con").Value
                Me.txtIdUntrs.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_untrs"), "")
                Me.txtCodIdUntrs.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("uni_tr_s"), "")
                Me.txtIdSub.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_sub"), "")
                Me.txtCodIdSub.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("sub"), "")
                Me.txtNomSub.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_sub"), "")
                Me.txtIdConj.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_conj"), "")
                Me.txtCodIdConj.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("conj"), "")
                Me.txtNomConj.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_conj"), "")
                ' The three check boxes, like banc and mrt below, rely on implicit conversion of
                ' the field value to Boolean, where a numeric 0 gives False and any other number
                ' gives True.
                Me.chkSistInteConj.Checked = rsVerificar.Fields("sist_inte_conj").Value
                Me.chkSistSsubtConj.Checked = rsVerificar.Fields("sist_subt_conj").Value
                Me.txtMun.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("mun"), "")
                Me.chkBanc.Checked = rsVerificar.Fields("banc").Value
                Me.txtIdTtranf.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("id_ttranf"), "")
                Me.txtCodIdTtranf.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("tip_trafo"), "")
                Me.txtDescrTtranf.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("ds_ttranf"), "")
                Me.chkMrt.Checked = rsVerificar.Fields("mrt").Value
                Me.txtDescr.Text = Clas_Main.ValidarCampo(rsVerificar.Fields("descr"), "")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Starts a blank entry, with focus on the code box because cod_id is the key the lookup uses.
    ''' </summary>
    Private Sub btNovo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        Me.txtCod_id.Focus()

    End Sub
    ''' <summary>
    ''' The click handler only delegates, so Salvar is also the place where validation, if any,
    ''' happens.
    ''' </summary>
    Private Sub btSalvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub
End Class
