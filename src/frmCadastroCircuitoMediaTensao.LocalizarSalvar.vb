' Looks up one row of a database table by its cod_id and copies that row's columns into the form's
' text boxes and check boxes. Localizar builds the query, clears the form, and fills the controls
' only when the query succeeds and returns a row. A new-entry button clears the form and puts the
' cursor in the code field. A save button passes control to Salvar.
Imports Falcon_Sup
Imports ADODB

Partial Public Class frmCadastroCircuitoMediaTensao
    Inherits System.Windows.Forms.Form

#Region "Declarações"

#End Region

#Region "Localizar"

    ''' <summary>
    ''' Before calling, the form's tabela field must name the table to read. The table name is
    ''' wrapped in backticks and qualified with the schema from Clas_Main.Integracao.BD_Bdgd.
    ''' </summary>
    Public Sub Localizar(ByVal idcodigo As String)

        Dim ssql As String
        ' Backslashes are doubled and single quotes are doubled so the key stays inside one quoted
        ' literal. For example, O'Neil\2 is sent as 'O''Neil\\2'.
        ssql = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` " & _
                "where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        ' The empty Recordset is handed to Clas_MySQL.Query_Consult, which fills it with the query
        ' result.
        Dim rs As New Recordset

        ' The form is cleared before the query runs. If the query fails or finds no row, the form
        ' stays empty rather than keeping values from an earlier record.
        Call Form_Clear(Me)

        ' Only the current row of the recordset is read. If cod_id matches more than one row, the
        ' other rows are ignored.
        If Clas_MySQL.Query_Consult(ssql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                ' The numeric id is padded to five digits, so 42 is shown as 00042.
                txtId.Text = Format(rs.Fields("id").Value, "00000")
                ' Each text column is read through Clas_Main.ValidarCampo, with an empty string as
                ' the second argument, before it is assigned to its text box.
                txtCod_id.Text = Clas_Main.ValidarCampo(rs.Fields("cod_id"), "")
                txtNom.Text = Clas_Main.ValidarCampo(rs.Fields("nom"), "")
                txtIdBar.Text = Clas_Main.ValidarCampo(rs.Fields("id_bar"), "")
                txtCodidBar.Text = Clas_Main.ValidarCampo(rs.Fields("barr"), "")
                txtIdSub.Text = Clas_Main.ValidarCampo(rs.Fields("id_sub"), "")
                txtCodIdSub.Text = Clas_Main.ValidarCampo(rs.Fields("sub"), "")
                txtNomSub.Text = Clas_Main.ValidarCampo(rs.Fields("ds_sub"), "")
                txtPac.Text = Clas_Main.ValidarCampo(rs.Fields("pac"), "")
                txtIdTten.Text = Clas_Main.ValidarCampo(rs.Fields("id_tten"), "")
                txtCodIdTten.Text = Clas_Main.ValidarCampo(rs.Fields("ten_nom"), "")
                txtTenTten.Text = Clas_Main.ValidarCampo(rs.Fields("ten_tten"), "")
                txtDescrTten.Text = Clas_Main.ValidarCampo(rs.Fields("ds_tten"), "")
                txtTen_ope.Text = Clas_Main.ValidarCampo(rs.Fields("ten_ope"), "")
                ' The two flag columns bypass ValidarCampo and are converted with CBool. A nonzero
                ' number gives a checked box and zero gives an unchecked one.
                chkAtip.Checked = CBool(rs.Fields("atip").Value)
                chkReconfig.Checked = CBool(rs.Fields("reconfig").Value)
                txtDist.Text = Clas_Main.ValidarCampo(rs.Fields("dist"), "")
                txtIdUntrs.Text = Clas_Main.ValidarCampo(rs.Fields("id_untrs"), "")
                txtCodIdUntrs.Text = Clas_Main.ValidarCampo(rs.Fields("uni_tr_s"), "")
                ' The twelve enes_NN columns go to the matching numbered boxes in order, from 01
                ' to 12.
                txtEnes_01.Text = Clas_Main.ValidarCampo(rs.Fields("enes_01"), "")
                txtEnes_02.Text = Clas_Main.ValidarCampo(rs.Fields("enes_02"), "")
                txtEnes_03.Text = Clas_Main.ValidarCampo(rs.Fields("enes_03"), "")
                txtEnes_04.Text = Clas_Main.ValidarCampo(rs.Fields("enes_04"), "")
                txtEnes_05.Text = Clas_Main.ValidarCampo(rs.Fields("enes_05"), "")
                txtEnes_06.Text = Clas_Main.ValidarCampo(rs.Fields("enes_06"), "")
                txtEnes_07.Text = Clas_Main.ValidarCampo(rs.Fields("enes_07"), "")
                txtEnes_08.Text = Clas_Main.ValidarCampo(rs.Fields("enes_08"), "")
                txtEnes_09.Text = Clas_Main.ValidarCampo(rs.Fields("enes_09"), "")
                txtEnes_10.Text = Clas_Main.ValidarCampo(rs.Fields("enes_10"), "")
                txtEnes_11.Text = Clas_Main.ValidarCampo(rs.Fields("enes_11"), "")
                txtEnes_12.Text = Clas_Main.ValidarCampo(rs.Fields("enes_12"), "")
                ' The loss columns come first as single-level values, then as pairs such as
                ' perd_a3a_a4. Each pair goes to the text box with the same suffix.
                txtPerd_a3a.Text = Clas_Main.ValidarCampo(rs.Fields("perd_a3a"), "")
                txtPerd_a4.Text = Clas_Main.ValidarCampo(rs.Fields("perd_a4"), "")
                txtPerd_b.Text = Clas_Main.ValidarCampo(rs.Fields("perd_b"), "")
                txtPerd_med.Text = Clas_Main.ValidarCampo(rs.Fields("perd_med"), "")
                txtPerd_a3a_a4.Text = Clas_Main.ValidarCampo(rs.Fields("perd_a3a_a4"), "")
                txtPerd_a3a_b.Text = Clas_Main.ValidarCampo(rs.Fields("perd_a3a_b"), "")
                txtPerd_a4_a3a.Text = Clas_Main.ValidarCampo(rs.Fields("perd_a4_a3a"), "")
                txtPerd_a4_b.Text = Clas_Main.ValidarCampo(rs.Fields("perd_a4_b"), "")
                txtPerd_b_a3a.Text = Clas_Main.ValidarCampo(rs.Fields("perd_b_a3a"), "")
                txtPerd_b_a4.Text = Clas_Main.ValidarCampo(rs.Fields("perd_b_a4"), "")
                ' The twelve pntmt_NN columns and the twelve pntbt_NN columns below them follow
                ' the same numbering as the enes boxes.
                txtPntmt_01.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_01"), "")
                txtPntmt_02.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_02"), "")
                txtPntmt_03.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_03"), "")
                txtPntmt_04.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_04"), "")
                txtPntmt_05.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_05"), "")
                txtPntmt_06.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_06"), "")
                txtPntmt_07.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_07"), "")
                txtPntmt_08.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_08"), "")
                txtPntmt_09.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_09"), "")
                txtPntmt_10.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_10"), "")
                txtPntmt_11.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_11"), "")
                txtPntmt_12.Text = Clas_Main.ValidarCampo(rs.Fields("pntmt_12"), "")
                txtPntbt_01.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_01"), "")
                txtPntbt_02.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_02"), "")
                txtPntbt_03.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_03"), "")
                txtPntbt_04.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_04"), "")
                txtPntbt_05.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_05"), "")
                txtPntbt_06.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_06"), "")
                txtPntbt_07.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_07"), "")
                txtPntbt_08.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_08"), "")
                txtPntbt_09.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_09"), "")
                txtPntbt_10.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_10"), "")
                txtPntbt_11.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_11"), "")
                txtPntbt_12.Text = Clas_Main.ValidarCampo(rs.Fields("pntbt_12"), "")
                txtDescr.Text = Clas_Main.ValidarCampo(rs.Fields("descr"), "")
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Clears every control so a new record can be typed. Focus then moves to the code field, which
    ''' is the key Localizar searches on.
    ''' </summary>
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    ''' <summary>
    ''' Saving is handed entirely to Salvar, and this handler does no checks of its own first.
    ''' </summary>
    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

End Class
