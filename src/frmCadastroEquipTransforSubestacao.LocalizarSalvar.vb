' Loads one record from the table named by tabela, in the database given by Integracao.BD_Bdgd,
' into the form's controls, and writes those controls back to the same columns. The user types a
' cod_id and presses Enter to call Localizar, or presses F3 to open the PesquisarEquipTransfSubest
' search. Salvar checks the required controls, then builds a single MySQL statement. txtId is the
' state the two routines share: a value filled in by Localizar or by a previous insert makes
' Salvar run an UPDATE on that id, and an empty box makes it run an INSERT.
Imports Falcon_Sup

Partial Public Class frmCadastroEquipTransforSubestação
    Inherits System.Windows.Forms.Form


#Region "Acesso aos dados"
    Public Sub Localizar(ByVal idcodigo As String)
        ' The key is wrapped in single quotes and compared with cod_id for an exact match. The
        ' schema and table names are joined in as text, with the table name in backticks.
        Dim Sql As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Set_String_MySql(idcodigo, True) & "'"
        Dim rs As New ADODB.Recordset

        ' Form_Clear runs before the query is sent, so it runs whether or not a row is found.
        Form_Clear(Me)

        If Query_Consult(Sql, rs, True, True) Then
            ' Only the row at the recordset's current position is read. If several rows share a
            ' cod_id, the first one returned is shown.
            If rs.RecordCount > 0 Then
                ' The id is padded to five digits, so id 42 shows as "00042". Salvar later appends
                ' this text unquoted in "where `id`=00042", and MySQL reads that as the number 42.
                txtId.Text = Format(rs.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(rs.Fields("cod_id"), "")
                txtDist.Text = ValidarCampo(rs.Fields("dist"), "")
                txtPac_1.Text = ValidarCampo(rs.Fields("pac_1"), "")
                txtPac_2.Text = ValidarCampo(rs.Fields("pac_2"), "")
                txtPac_3.Text = ValidarCampo(rs.Fields("pac_3"), "")
                txtIdTclaten.Text = ValidarCampo(rs.Fields("id_tclaten"), "")
                ' The txtCodId* boxes hold the code columns (clas_ten, pot_nom, lig, pos, fas_con,
                ' ten_pri, and so on), not the id_* columns. Salvar writes each box back to the
                ' same column, so a change in this mapping must be made in both routines.
                txtCodIdTclaten.Text = ValidarCampo(rs.Fields("clas_ten"), "")
                txtTenTclaten.Text = ValidarCampo(rs.Fields("ten_tclaten"), "")
                txtDescrTclaten.Text = ValidarCampo(rs.Fields("ds_tclaten"), "")
                txtIdTpotaprt.Text = ValidarCampo(rs.Fields("id_tpotaprt"), "")
                txtCodIdTpotaprt.Text = ValidarCampo(rs.Fields("pot_nom"), "")
                txtPotTpotaprt.Text = ValidarCampo(rs.Fields("pot_tpotaprt"), "")
                txtDescrTpotaprt.Text = ValidarCampo(rs.Fields("ds_tpotaprt"), "")
                txtIdTlig.Text = ValidarCampo(rs.Fields("id_tlig"), "")
                txtCodIdTlig.Text = ValidarCampo(rs.Fields("lig"), "")
                txtDescrTlig.Text = ValidarCampo(rs.Fields("ds_tlig"), "")
                txtIdTpos.Text = ValidarCampo(rs.Fields("id_tpos"), "")
                txtCodIdTpos.Text = ValidarCampo(rs.Fields("pos"), "")
                txtDescrTpos.Text = ValidarCampo(rs.Fields("ds_tpos"), "")
                ' The check box is assigned straight from the field value, without ValidarCampo,
                ' unlike the text boxes.
                chkflx_inv.Checked = rs.Fields("flx_inv").Value
                txtIdTfascon.Text = ValidarCampo(rs.Fields("id_tfascon"), "")
                txtCodIdTfascon.Text = ValidarCampo(rs.Fields("fas_con"), "")
                txtQuant_fiosTfascon.Text = ValidarCampo(rs.Fields("quant_fios_tfascon"), "")
                txtFasesTfascon.Text = ValidarCampo(rs.Fields("fases_tfascon"), "")
                txtIdTten_pri.Text = ValidarCampo(rs.Fields("id_tten_pri"), "")
                txtCodIdTten_pri.Text = ValidarCampo(rs.Fields("ten_pri"), "")
                txtTenTten_pri.Text = ValidarCampo(rs.Fields("ten_tten_pri"), "")
                txtDescrTten_pri.Text = ValidarCampo(rs.Fields("ds_tten_pri"), "")
                txtIdTten_sec.Text = ValidarCampo(rs.Fields("id_tten_sec"), "")
                txtCodIdTten_sec.Text = ValidarCampo(rs.Fields("ten_sec"), "")
                txtTenTten_sec.Text = ValidarCampo(rs.Fields("ten_tten_sec"), "")
                txtDescrTten_sec.Text = ValidarCampo(rs.Fields("ds_tten_sec"), "")
                txtIdTten_ter.Text = ValidarCampo(rs.Fields("id_tten_ter"), "")
                txtCodIdTten_ter.Text = ValidarCampo(rs.Fields("ten_ter"), "")
                txtTenTten_ter.Text = ValidarCampo(rs.Fields("ten_tten_ter"), "")
                txtDescrTten_ter.Text = ValidarCampo(rs.Fields("ds_tten_ter"), "")
                txtOdi.Text = ValidarCampo(rs.Fields("odi"), "")
                txtTi.Text = ValidarCampo(rs.Fields("ti"), "")
                txtCm.Text = ValidarCampo(rs.Fields("cm"), "")
                txtTuc.Text = ValidarCampo(rs.Fields("tuc"), "")
                txtA1.Text = ValidarCampo(rs.Fields("a1"), "")
                txtA2.Text = ValidarCampo(rs.Fields("a2"), "")
                txtA3.Text = ValidarCampo(rs.Fields("a3"), "")
                txtA4.Text = ValidarCampo(rs.Fields("a4"), "")
                txtA5.Text = ValidarCampo(rs.Fields("a5"), "")
                txtA6.Text = ValidarCampo(rs.Fields("a6"), "")
                txtIduc.Text = ValidarCampo(rs.Fields("iduc"), "")
                txtIdTsitcont.Text = ValidarCampo(rs.Fields("id_tsitcont"), "")
                txtCodIdTsitcont.Text = ValidarCampo(rs.Fields("sitcont"), "")
                txtDescTsitcont.Text = ValidarCampo(rs.Fields("ds_tsitcont"), "")
                ' The raw field value goes into the picker's Text property. Salvar reads the
                ' picker's Value back, not its Text.
                dtpDat_imo.Text = rs.Fields("dat_imo").Value
                txtPer_fer.Text = ValidarCampo(rs.Fields("per_fer"), "")
                txtPer_tot.Text = ValidarCampo(rs.Fields("per_tot"), "")
                txtPot_f01.Text = ValidarCampo(rs.Fields("pot_f01"), "")
                txtPot_f02.Text = ValidarCampo(rs.Fields("pot_f02"), "")
                txtDescr.Text = ValidarCampo(rs.Fields("descr"), "")

            End If
        End If
    End Sub
#End Region

#Region "Rotinas do formulário"

    ''' <summary>
    ''' F3 hands this form and the string "Localizar" to the search routine. SuppressKeyPress keeps
    ''' the key from reaching the text box.
    ''' </summary>
    Private Sub txtCod_id_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarEquipTransfSubest(Me, "Localizar", "")
        End If

        ' Enter loads the record only when a code has been typed, so an empty box does not query
        ' with an empty key.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCod_id.Text <> "" Then
                Localizar(txtCod_id.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Focus goes back to the code box so the user can start typing a new record straight away.
    ''' </summary>
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    Private Sub Salvar()
        ' Only these controls are passed to TestarCampos, so pac_3, a2 to a6, odi, descr and the
        ' id and description boxes are not checked. An empty return string means every listed
        ' control passed.
        Dim Controles() As Control = {txtCod_id, txtDist, txtPac_1, txtPac_2, txtCodIdTclaten, txtCodIdTpotaprt, txtCodIdTlig, txtCodIdTpos, txtCodIdTfascon, txtCodIdTten_pri, txtCodIdTten_sec, txtCodIdTten_ter, txtTi, txtCm, txtTuc, txtA1, txtIduc, txtCodIdTsitcont, txtPer_fer, txtPer_tot, txtPot_f01, txtPot_f02}
        Dim Critica As String = TestarCampos(Controles)

        If Critica.Length > 0 Then
            MsgBox(Critica, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If

        Dim Sql As String

        ' MySQL accepts the INSERT ... SET form. Because of this, the insert and the update can
        ' share the same column list that follows.
        Sql = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

        ' A non-empty txtId switches the statement to UPDATE. That text is also used later as the
        ' WHERE value.
        If txtId.Text.Length > 0 Then
            Sql = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If

        Sql = Sql & "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
        Sql = Sql & "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
        Sql = Sql & "`pac_1`='" & Set_String_MySql(txtPac_1.Text, True) & "',"
        Sql = Sql & "`pac_2`='" & Set_String_MySql(txtPac_2.Text, True) & "',"
        Sql = Sql & "`pac_3`='" & Set_String_MySql(txtPac_3.Text, True) & "',"
        ' Numeric columns go through Set_Double_MySql and are written without quotes. Text columns
        ' are quoted, with the values built by Set_String_MySql.
        Sql = Sql & "`id_tclaten`=" & Set_Double_MySql(txtIdTclaten.Text) & ","
        Sql = Sql & "`clas_ten`='" & Set_String_MySql(txtCodIdTclaten.Text, True) & "',"
        Sql = Sql & "`ten_tclaten`=" & Set_Double_MySql(txtTenTclaten.Text) & ","
        Sql = Sql & "`ds_tclaten`='" & Set_String_MySql(txtDescrTclaten.Text, True) & "',"
        Sql = Sql & "`id_tpotaprt`=" & Set_Double_MySql(txtIdTpotaprt.Text) & ","
        Sql = Sql & "`pot_nom`='" & Set_String_MySql(txtCodIdTpotaprt.Text, True) & "',"
        Sql = Sql & "`pot_tpotaprt`=" & Set_Double_MySql(txtPotTpotaprt.Text) & ","
        Sql = Sql & "`ds_tpotaprt`='" & Set_String_MySql(txtDescrTpotaprt.Text, True) & "',"
        Sql = Sql & "`id_tlig`=" & Set_Double_MySql(txtIdTlig.Text) & ","
        Sql = Sql & "`lig`='" & Set_String_MySql(txtCodIdTlig.Text, True) & "',"
        Sql = Sql & "`ds_tlig`='" & Set_String_MySql(txtDescrTlig.Text, True) & "',"
        Sql = Sql & "`id_tpos`=" & Set_Double_MySql(txtIdTpos.Text) & ","
        Sql = Sql & "`pos`='" & Set_String_MySql(txtCodIdTpos.Text, True) & "',"
        Sql = Sql & "`ds_tpos`='" & Set_String_MySql(txtDescrTpos.Text, True) & "',"
        ' Joining a Boolean to a string gives "True" or "False", and MySQL reads those words as 1
        ' and 0.
        Sql = Sql & "`flx_inv`= " & chkflx_inv.Checked & ","
        Sql = Sql & "`id_tfascon`=" & Set_Double_MySql(txtIdTfascon.Text) & ","
        Sql = Sql & "`fas_con`='" & Set_String_MySql(txtCodIdTfascon.Text, True) & "',"
        Sql = Sql & "`quant_fios_tfascon`=" & Set_Double_MySql(txtQuant_fiosTfascon.Text) & ","
        Sql = Sql & "`fases_tfascon`=" & Set_Double_MySql(txtFasesTfascon.Text) & ","
        Sql = Sql & "`id_tten_pri`=" & Set_Double_MySql(txtIdTten_pri.Text) & ","
        Sql = Sql & "`ten_pri`='" & Set_String_MySql(txtCodIdTten_pri.Text, True) & "',"
        Sql = Sql & "`ten_tten_pri`=" & Set_Double_MySql(txtTenTten_pri.Text) & ","
        Sql = Sql & "`ds_tten_pri`='" & Set_String_MySql(txtDescrTten_pri.Text, True) & "',"
        Sql = Sql & "`id_tten_sec`=" & Set_Double_MySql(txtIdTten_sec.Text) & ","
        Sql = Sql & "`ten_sec`='" & Set_String_MySql(txtCodIdTten_sec.Text, True) & "',"
        Sql = Sql & "`ten_tten_sec`=" & Set_Double_MySql(txtTenTten_sec.Text) & ","
        Sql = Sql & "`ds_tten_sec`='" & Set_String_MySql(txtDescrTten_sec.Text, True) & "',"
        Sql = Sql & "`id_tten_ter`=" & Set_Double_MySql(txtIdTten_ter.Text) & ","
        Sql = Sql & "`ten_ter`='" & Set_String_MySql(txtCodIdTten_ter.Text, True) & "',"
        Sql = Sql & "`ten_tten_ter`=" & Set_Double_MySql(txtTenTten_ter.Text) & ","
        Sql = Sql & "`ds_tten_ter`='" & Set_String_MySql(txtDescrTten_ter.Text, True) & "',"
        Sql = Sql & "`odi`='" & Set_String_MySql(txtOdi.Text, True) & "',"
        Sql = Sql & "`ti`='" & Set_String_MySql(txtTi.Text, True) & "',"
        Sql = Sql & "`cm`='" & Set_String_MySql(txtCm.Text, True) & "',"
        Sql = Sql & "`tuc`='" & Set_String_MySql(txtTuc.Text, True) & "',"
        Sql = Sql & "`a1`='" & Set_String_MySql(txtA1.Text, True) & "',"
        Sql = Sql & "`a2`='" & Set_String_MySql(txtA2.Text, True) & "',"
        Sql = Sql & "`a3`='" & Set_String_MySql(txtA3.Text, True) & "',"
        Sql = Sql & "`a4`='" & Set_String_MySql(txtA4.Text, True) & "',"
        Sql = Sql & "`a5`='" & Set_String_MySql(txtA5.Text, True) & "',"
        Sql = Sql & "`a6`='" & Set_String_MySql(txtA6.Text, True) & "',"
        Sql = Sql & "`iduc`='" & Set_String_MySql(txtIduc.Text, True) & "',"
        Sql = Sql & "`id_tsitcont`=" & Set_Double_MySql(txtIdTsitcont.Text) & ","
        Sql = Sql & "`sitcont`='" & Set_String_MySql(txtCodIdTsitcont.Text, True) & "',"
        Sql = Sql & "`ds_tsitcont`='" & Set_String_MySql(txtDescTsitcont.Text, True) & "',"
        ' The date is taken from the picker's Value and written as yyyy-MM-dd. This keeps the
        ' stored format independent of how the picker displays the date.
        Sql = Sql & "`dat_imo`='" & Format(dtpDat_imo.Value, "yyyy-MM-dd") & "',"
        ' These four fields are converted with CDbl first, unlike the other numeric fields. CDbl
        ' throws on empty or non-numeric text, so these boxes rely on being in the required list
        ' and on the SomenteDouble keystroke handler.
        Sql = Sql & "`per_fer`=" & Set_Double_MySql(CDbl(txtPer_fer.Text)) & ","
        Sql = Sql & "`per_tot`=" & Set_Double_MySql(CDbl(txtPer_tot.Text)) & ","
        Sql = Sql & "`pot_f01`=" & Set_Double_MySql(CDbl(txtPot_f01.Text)) & ","
        Sql = Sql & "`pot_f02`=" & Set_Double_MySql(CDbl(txtPot_f02.Text)) & ","
        ' The last assignment has no trailing comma. Any column added after it needs a comma
        ' placed before it.
        Sql = Sql & "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"

        If txtId.Text.Length > 0 Then
            ' For an update, the WHERE clause limits the statement to the row whose id was loaded
            ' or inserted earlier.
            Sql = Sql & " where `id`=" & txtId.Text
        End If

        Dim RowsAffected As Integer

        ' The success message and the id refresh run only when Execute returns True.
        If Execute(Sql, True, True, RowsAffected) Then
            If txtId.Text.Length = 0 Then
                ' After an insert, the new id is stored in txtId. A second click on Salvar then
                ' updates this row instead of inserting another one.
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If

            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")

        End If
    End Sub

    ''' <summary>
    ''' One handler serves all four numeric boxes that Salvar later converts with CDbl.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPer_tot.KeyPress, txtPer_fer.KeyPress, txtPot_f01.KeyPress, txtPot_f02.KeyPress
        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' All four voltage-class boxes are cleared together, so no mixed set from two different
    ''' classes can be saved. txtCodIdTclaten is in Salvar's required list, so Salvar reports it
    ''' until a class is filled in again, and focus goes there for that.
    ''' </summary>
    Private Sub btLimparClasseTensao_Click(sender As Object, e As EventArgs) Handles btLimparClasseTensao.Click
        txtIdTclaten.Clear()
        txtCodIdTclaten.Clear()
        txtTenTclaten.Clear()
        txtDescrTclaten.Clear()
        txtCodIdTclaten.Focus()
    End Sub

#End Region

End Class
