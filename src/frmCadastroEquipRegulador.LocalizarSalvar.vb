' Loads one regulator equipment record into this form by its cod_id and wires the keys and buttons
' that find, reset and save it. Localizar builds a SELECT against the table named by `tabela` in
' the Integracao.BD_Bdgd schema and clears the form. It then runs the query through Query_Consult
' and copies the columns into matching controls, mostly through ValidarCampo with an empty-string
' default. In the cod_id box, F3 opens a search and Enter does a direct lookup. New clears the
' form and Save hands off to Salvar.
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head

Partial Public Class frmCadastroEquipRegulador
    Inherits System.Windows.Forms.Form

    Public Sub Localizar(idcodigo As String)

        ' The code is quoted as a string literal after doubling backslashes and then single
        ' quotes, so an input like O'B\1 becomes 'O''B\\1' in the SQL; the table name is wrapped
        ' in backticks as a MySQL-style identifier.
        Dim Sql As String = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        Dim Rs As Recordset = New Recordset

        ' The form is cleared before querying, so if the query fails or finds no row the form is
        ' left empty rather than still showing the previous record.
        Form_Clear(Me)

        If Query_Consult(Sql, Rs, True, True) Then

            ' Only the current (first) row of the result is read; any further rows matching the
            ' same cod_id are ignored.
            If Rs.RecordCount > 0 Then

                ' The numeric id is shown zero-padded to five digits, for example 42 becomes
                ' "00042".
                txtId.Text = Format(Rs.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(Rs.Fields("cod_id"), "")
                txtDist.Text = ValidarCampo(Rs.Fields("dist"), "")
                txtPac_1.Text = ValidarCampo(Rs.Fields("pac_1"), "")
                txtPac_2.Text = ValidarCampo(Rs.Fields("pac_2"), "")
                ' Each related lookup fills a group of boxes: its id, its code (read from a
                ' differently named column, here pot_nom), and then its attributes and
                ' description.
                txtIdTpotaprt.Text = ValidarCampo(Rs.Fields("id_tpotaprt"), "")
                txtCodIdTpotaprt.Text = ValidarCampo(Rs.Fields("pot_nom"), "")
                txtPotTpotaprt.Text = ValidarCampo(Rs.Fields("pot_tpotaprt"), "")
                txtDescrTpotaprt.Text = ValidarCampo(Rs.Fields("ds_tpotaprt"), "")
                txtIdTregu.Text = ValidarCampo(Rs.Fields("id_tregu"), "")
                txtCodIdTregu.Text = ValidarCampo(Rs.Fields("tip_regu"), "")
                txtDescrTregu.Text = ValidarCampo(Rs.Fields("ds_tregu"), "")
                txtTen_reg.Text = ValidarCampo(Rs.Fields("Ten_reg"), "")
                txtIdTfascon_p.Text = ValidarCampo(Rs.Fields("id_tfascon_p"), "")
                txtCodIdTfascon_p.Text = ValidarCampo(Rs.Fields("lig_fas_p"), "")
                txtQuant_fiosTfascon_p.Text = ValidarCampo(Rs.Fields("quant_fios_tfascon_p"), "")
                txtFasesTfascon_p.Text = ValidarCampo(Rs.Fields("fases_tfascon_p"), "")
                txtIdTfascon_s.Text = ValidarCampo(Rs.Fields("id_tfascon_s"), "")
                txtCodIdTfascon_s.Text = ValidarCampo(Rs.Fields("lig_fas_s"), "")
                txtQuant_fiosTfascon_s.Text = ValidarCampo(Rs.Fields("quant_fios_tfascon_s"), "")
                txtFasesTfascon_s.Text = ValidarCampo(Rs.Fields("fases_tfascon_s"), "")
                txtIdTcor.Text = ValidarCampo(Rs.Fields("id_tcor"), "")
                txtCodIdTcor.Text = ValidarCampo(Rs.Fields("cor_nom"), "")
                txtCorrTcor.Text = ValidarCampo(Rs.Fields("corr_tcor"), "")
                txtDescrTcor.Text = ValidarCampo(Rs.Fields("ds_tcor"), "")
                txtIdTreltp.Text = ValidarCampo(Rs.Fields("id_treltp"), "")
                txtCodIdTreltp.Text = ValidarCampo(Rs.Fields("rel_tp"), "")
                txtDescrTreltp.Text = ValidarCampo(Rs.Fields("ds_treltp"), "")
                txtIdTreltc.Text = ValidarCampo(Rs.Fields("id_treltc"), "")
                txtCodIdTreltc.Text = ValidarCampo(Rs.Fields("rel_tc"), "")
                txtDescrTreltc.Text = ValidarCampo(Rs.Fields("ds_treltc"), "")
                txtOdi.Text = ValidarCampo(Rs.Fields("odi"), "")
                txtTi.Text = ValidarCampo(Rs.Fields("ti"), "")
                txtCm.Text = ValidarCampo(Rs.Fields("cm"), "")
                txtTuc.Text = ValidarCampo(Rs.Fields("tuc"), "")
                txtA1.Text = ValidarCampo(Rs.Fields("a1"), "")
                txtA2.Text = ValidarCampo(Rs.Fields("a2"), "")
                txtA3.Text = ValidarCampo(Rs.Fields("a3"), "")
                txtA4.Text = ValidarCampo(Rs.Fields("a4"), "")
                txtA5.Text = ValidarCampo(Rs.Fields("a5"), "")
                txtA6.Text = ValidarCampo(Rs.Fields("a6"), "")
                txtIduc.Text = ValidarCampo(Rs.Fields("iduc"), "")
                txtIdTsitcont.Text = ValidarCampo(Rs.Fields("id_tsitcont"), "")
                txtCodIdTsitcont.Text = ValidarCampo(Rs.Fields("sitcont"), "")
                txtDescrTsitcont.Text = ValidarCampo(Rs.Fields("ds_tsitcont"), "")
                dtpDat_imo.Text = Rs.Fields("dat_imo").Value
                txtPer_fer.Text = ValidarCampo(Rs.Fields("per_fer"), "")
                txtPer_tot.Text = ValidarCampo(Rs.Fields("per_tot"), "")
                txtR.Text = ValidarCampo(Rs.Fields("r"), "")
                txtXhl.Text = ValidarCampo(Rs.Fields("xhl"), "")
                txtEne_01.Text = ValidarCampo(Rs.Fields("ene_01"), "")
                txtEne_02.Text = ValidarCampo(Rs.Fields("ene_02"), "")
                txtEne_03.Text = ValidarCampo(Rs.Fields("ene_03"), "")
                txtEne_04.Text = ValidarCampo(Rs.Fields("ene_04"), "")
                txtEne_05.Text = ValidarCampo(Rs.Fields("ene_05"), "")
                txtEne_06.Text = ValidarCampo(Rs.Fields("ene_06"), "")
                txtEne_07.Text = ValidarCampo(Rs.Fields("ene_07"), "")
                txtEne_08.Text = ValidarCampo(Rs.Fields("ene_08"), "")
                txtEne_09.Text = ValidarCampo(Rs.Fields("ene_09"), "")
                txtEne_10.Text = ValidarCampo(Rs.Fields("ene_10"), "")
                txtEne_11.Text = ValidarCampo(Rs.Fields("ene_11"), "")
                txtEne_12.Text = ValidarCampo(Rs.Fields("ene_12"), "")
                txtDescr.Text = ValidarCampo(Rs.Fields("descr"), "")

            End If

        End If

    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        ' F3 opens the regulator search in "Localizar" mode; suppressing the key press keeps the
        ' key from also reaching the text box.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarEquipRegulador(Me, "Localizar", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Enter looks up only when a code was typed; with a blank box Localizar is not called,
            ' so the form is not cleared and keeps its current contents.
            If txtCod_id.Text <> "" Then Localizar(txtCod_id.Text)
        End If
    End Sub

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' Resets every control through Form_Clear and puts the cursor in the code box, ready for a
        ' new code to be typed.
        Call Mod_Head.Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        ' Saving is delegated entirely to Salvar; the button adds no checks of its own before the
        ' call.
        Call Salvar()
    End Sub

End Class
