' Loads, looks up and deletes records of one table in the BD_Bdgd database, whose name comes from
' the class field tabela, and shows them in this form's controls. Localizar reads a row by its
' code into every control, and Excluir deletes the row whose numeric id is in txtId. The smaller
' Localizar methods fill one group of fields each from a lookup table in BD_Dda_Nss. Their search
' buttons pass this form and the name of the matching public method to a Pesquisar helper. The
' text boxes are the only state these methods share, so the last call to write a box decides what
' it shows.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head

Partial Public Class frmCadastroPontoIluminacaoPublica
    Inherits System.Windows.Forms.Form

    Public Sub LocalizarTensao(ByVal idCodigo As String)
        ' Fills the voltage fields from the lookup table in BD_Dda_Nss by code; the point table
        ' itself lives in BD_Bdgd. On a miss the id, value and description are cleared and the typed
        ' code stays; on a failed query nothing is written.
        Dim sSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim rsDados As New ADODB.Recordset

        If Query_Consult(sSQL, rsDados, True, True) Then
            If rsDados.RecordCount > 0 Then
                txtIdTten.Text = Set_String_MySql(rsDados.Fields("id").Value, False)
                txtCodIdTten.Text = ValidarCampo(rsDados.Fields("cod_id"), "")
                txtTenTten.Text = ValidarCampo(rsDados.Fields("ten"), "")
                txtDescrTten.Text = ValidarCampo(rsDados.Fields("descr"), "")
            Else
                txtIdTten.Clear()
                txtTenTten.Clear()
                txtDescrTten.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaGrupoTarifario_Click(sender As Object, e As EventArgs) Handles btLocalizaGrupoTarifario.Click
        PesquisarGrupoTarifario(Me, "LocalizarGrupoTarifario", "")
    End Sub

    ''' <summary>
    ''' Looks up a tariff group by code in tgrutar and fills its id and description boxes.
    ''' </summary>
    Public Sub LocalizarGrupoTarifario(ByVal idCodigo As String)
        Dim sSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tgrutar` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim rsDados As New ADODB.Recordset

        ' Nothing is written when Query_Consult returns False, so the boxes keep their earlier
        ' contents.
        If Query_Consult(sSQL, rsDados, True, True) Then
            If rsDados.RecordCount > 0 Then
                txtIdTgrutar.Text = Set_String_MySql(rsDados.Fields("id").Value, False)
                txtCodIdTgrutar.Text = ValidarCampo(rsDados.Fields("cod_id"), "")
                txtDescrTgrutar.Text = ValidarCampo(rsDados.Fields("descr"), "")
            Else
                txtIdTgrutar.Clear()
                txtDescrTgrutar.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoAtivacao.Click
        PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")
    End Sub
    ''' <summary>
    ''' Follows the same pattern as the tariff group lookup, for activation status in tsitati. A
    ''' miss clears the id and description and leaves the typed code.
    ''' </summary>
    Public Sub LocalizarSituacaoAtivacao(ByVal idCodigo As String)
        Dim sSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tsitati` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        Dim rsDados As New ADODB.Recordset

        If Query_Consult(sSQL, rsDados, True, True) Then
            If rsDados.RecordCount > 0 Then
                txtIdTsitati.Text = Set_String_MySql(rsDados.Fields("id").Value, False)
                txtCodIdTsitati.Text = ValidarCampo(rsDados.Fields("cod_id"), "")
                txtDescrTsitati.Text = ValidarCampo(rsDados.Fields("descr"), "")
            Else
                txtIdTsitati.Clear()
                txtDescrTsitati.Clear()
            End If
        End If
    End Sub
    Private Sub btLocalizaAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLocalizaAreaLocalizacao.Click
        PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
    End Sub
    ''' <summary>
    ''' Follows the same pattern for location area in tare. A failed query leaves the three boxes
    ''' untouched.
    ''' </summary>
    Public Sub LocalizarAreaLocalizacao(ByVal idcodigo As String)
        Dim sSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tare` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rsDados As New ADODB.Recordset

        If Query_Consult(sSQL, rsDados, True, True) Then
            If rsDados.RecordCount > 0 Then
                txtIdTare.Text = Set_String_MySql(rsDados.Fields("id").Value, False)
                txtCodIdTare.Text = ValidarCampo(rsDados.Fields("cod_id"), "")
                txtDescrTare.Text = ValidarCampo(rsDados.Fields("descr"), "")
            Else
                txtIdTare.Clear()
                txtDescrTare.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub
    ''' <summary>
    ''' Deletion needs an id already in txtId, which Localizar sets. An empty box skips the
    ''' confirmation prompt entirely.
    ''' </summary>
    Private Sub Excluir()
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Exclusão") = MsgBoxResult.Yes Then
                ' Val turns the zero-padded id shown on screen back into a number, for example
                ' "00042" becomes 42. That is why the id is left unquoted in the SQL. A box
                ' holding no leading digits yields 0.
                Dim sSQL As String = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & Val(txtId.Text)
                Execute(sSQL, True, True, 0)
                ' After the delete the form is cleared so the removed row's values are not left on
                ' screen, and focus returns to the code box for the next entry.
                Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub
    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        PesquisarPontoIlumincaoPublica(Me, "Localizar", "")
    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key press keeps F3 and Enter from reaching the text box as ordinary
            ' input.
            e.SuppressKeyPress = True
            PesquisarPontoIlumincaoPublica(Me, "Localizar", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' An empty code is ignored, so Enter on a blank box leaves the form as it is.
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Form_Clear runs before the query. A failed query or a code with no row therefore leaves the
    ''' form as Form_Clear left it, with nothing from the previous record written back.
    ''' </summary>
    Public Sub Localizar(ByVal idcodigo As String)
        Dim sSQL As String = "select * from " & Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rsDados As New ADODB.Recordset
        Form_Clear(Me)

        If Query_Consult(sSQL, rsDados, True, True) Then
            If rsDados.RecordCount > 0 Then
                ' The id is padded to five digits for display, for example 42 becomes "00042".
                ' Values with more digits are shown in full. Excluir relies on Val to read this
                ' padded text back.
                txtId.Text = Format(rsDados.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(rsDados.Fields("cod_id"), "")
                txtDist.Text = ValidarCampo(rsDados.Fields("dist"), "")
                txtMun.Text = ValidarCampo(rsDados.Fields("mun"), "")
                txtIdConj.Text = ValidarCampo(rsDados.Fields("id_conj"), "")
                ' Each linked entity is stored in the row as an id, a code column and a ds_
                ' description column. These three go into the same Id, CodId and Nom or Descr
                ' boxes that the lookup methods fill.
                txtCodIdConj.Text = ValidarCampo(rsDados.Fields("conj"), "")
                txtNomConj.Text = ValidarCampo(rsDados.Fields("ds_conj"), "")
                ' The check boxes and the date picker take the raw field Value directly, unlike
                ' the text boxes, which go through ValidarCampo with an empty default.
                chkSistInteConj.Checked = rsDados.Fields("sist_inte_conj").Value
                chkSistSsubtConj.Checked = rsDados.Fields("sist_subt_conj").Value
                txtIdSub.Text = ValidarCampo(rsDados.Fields("id_sub"), "")
                txtCodIdSub.Text = ValidarCampo(rsDados.Fields("sub"), "")
                txtNomSub.Text = ValidarCampo(rsDados.Fields("ds_sub"), "")
                txtIdUntrs.Text = ValidarCampo(rsDados.Fields("id_untrs"), "")
                txtCodIdUntrs.Text = ValidarCampo(rsDados.Fields("uni_tr_s"), "")
                txtIdCtmt.Text = ValidarCampo(rsDados.Fields("id_ctmt"), "")
                txtCodIdCtmt.Text = ValidarCampo(rsDados.Fields("ctmt"), "")
                txtNomCtmt.Text = ValidarCampo(rsDados.Fields("ds_ctmt"), "")
                txtIdUntrd.Text = ValidarCampo(rsDados.Fields("id_untrd"), "")
                txtCodIdUntrd.Text = ValidarCampo(rsDados.Fields("uni_tr_d"), "")
                txtIdPonnot.Text = ValidarCampo(rsDados.Fields("id_ponnot"), "")
                txtCodIdPonnot.Text = ValidarCampo(rsDados.Fields("pn_con"), "")
                txtIdTclasubcla.Text = ValidarCampo(rsDados.Fields("id_tclasubcla"), "")
                txtCodIdTclasubcla.Text = ValidarCampo(rsDados.Fields("clas_sub"), "")
                txtDescrTclasubcla.Text = ValidarCampo(rsDados.Fields("ds_tclasubcla"), "")
                txtIdTfascon.Text = ValidarCampo(rsDados.Fields("id_tfascon"), "")
                txtCodIdTfascon.Text = ValidarCampo(rsDados.Fields("fas_con"), "")
                txtQuantFiosTfascon.Text = ValidarCampo(rsDados.Fields("quant_fios_tfascon"), "")
                txtFasesTfascon.Text = ValidarCampo(rsDados.Fields("fases_tfascon"), "")
                txtIdTgruten.Text = ValidarCampo(rsDados.Fields("id_tgruten"), "")
                txtCodIdTgruten.Text = ValidarCampo(rsDados.Fields("gru_ten"), "")
                txtDescrTgruten.Text = ValidarCampo(rsDados.Fields("ds_tgruten"), "")
                ' The voltage boxes are filled here from the row's own columns. LocalizarTensao
                ' overwrites the same four boxes from the tten lookup table when it is called
                ' later.
                txtIdTten.Text = ValidarCampo(rsDados.Fields("id_tten"), "")
                txtCodIdTten.Text = ValidarCampo(rsDados.Fields("ten_forn"), "")
                txtTenTten.Text = ValidarCampo(rsDados.Fields("ten_tten"), "")
                txtDescrTten.Text = ValidarCampo(rsDados.Fields("ds_tten"), "")
                txtIdTgrutar.Text = ValidarCampo(rsDados.Fields("id_tgrutar"), "")
                txtCodIdTgrutar.Text = ValidarCampo(rsDados.Fields("gru_tar"), "")
                txtDescrTgrutar.Text = ValidarCampo(rsDados.Fields("ds_tgrutar"), "")
                txtIdTsitati.Text = ValidarCampo(rsDados.Fields("id_tsitati"), "")
                txtCodIdTsitati.Text = ValidarCampo(rsDados.Fields("sit_ativ"), "")
                txtDescrTsitati.Text = ValidarCampo(rsDados.Fields("ds_tsitati"), "")
                txtIdTare.Text = ValidarCampo(rsDados.Fields("id_tare"), "")
                txtCodIdTare.Text = ValidarCampo(rsDados.Fields("are_loc"), "")
                txtDescrTare.Text = ValidarCampo(rsDados.Fields("ds_tare"), "")
                txtPac.Text = ValidarCampo(rsDados.Fields("pac"), "")
                txtTip_cc.Text = ValidarCampo(rsDados.Fields("tip_cc"), "")
                txtCar_inst.Text = ValidarCampo(rsDados.Fields("car_inst"), "")
                ' Twelve energy columns, ene_01 through ene_12, map one to one onto twelve text
                ' boxes.
                txtEne_01.Text = ValidarCampo(rsDados.Fields("ene_01"), "")
                txtEne_02.Text = ValidarCampo(rsDados.Fields("ene_02"), "")
                txtEne_03.Text = ValidarCampo(rsDados.Fields("ene_03"), "")
                txtEne_04.Text = ValidarCampo(rsDados.Fields("ene_04"), "")
                txtEne_05.Text = ValidarCampo(rsDados.Fields("ene_05"), "")
                txtEne_06.Text = ValidarCampo(rsDados.Fields("ene_06"), "")
                txtEne_07.Text = ValidarCampo(rsDados.Fields("ene_07"), "")
                txtEne_08.Text = ValidarCampo(rsDados.Fields("ene_08"), "")
                txtEne_09.Text = ValidarCampo(rsDados.Fields("ene_09"), "")
                txtEne_10.Text = ValidarCampo(rsDados.Fields("ene_10"), "")
                txtEne_11.Text = ValidarCampo(rsDados.Fields("ene_11"), "")
                txtEne_12.Text = ValidarCampo(rsDados.Fields("ene_12"), "")
                txtDic.Text = ValidarCampo(rsDados.Fields("dic"), "")
                txtFic.Text = ValidarCampo(rsDados.Fields("fic"), "")
                chkLiv.Checked = rsDados.Fields("liv").Value
                chkSemred.Checked = rsDados.Fields("semred").Value
                dtpDat_con.Value = rsDados.Fields("dat_con").Value
                txtDescr.Text = ValidarCampo(rsDados.Fields("descr"), "")
            End If
        End If
    End Sub
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' Starting a new record clears every field, including txtId. A later Excluir then does
        ' nothing until a record is loaded again.
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub
    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

End Class
