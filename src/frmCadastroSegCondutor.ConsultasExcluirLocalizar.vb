' Looks up cable-type records by code and fills the matching groups of text boxes on the conductor
' segment form, and loads or deletes the main segment record. Each search button calls a shared
' search routine, passing the form and, as a string, the name of one of the public Localizar
' methods here, each of which takes a single code. The material and insulation lookups read the
' tcabomat and tcaboiso tables from the BD_Dda_Nss database. Each fills only the id, code and
' description boxes of one phase or the neutral. Localizar and Excluir work on the table named by
' the tabela field in the BD_Bdgd database, and both key off txtId.
Imports System.Windows.Forms
Imports Falcon_Sup

Partial Public Class frmCadastroSegCondutor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the material type for phase 3 by its code in tcabomat and writes its id, code and
    ''' description into the phase 3 material boxes.
    ''' </summary>
    Public Sub LocalizarTipoMaterialFase3(ByVal idcodigo As String)

        Dim strConsulta As String
        Dim rst As New ADODB.Recordset

        ' Backslashes are doubled and single quotes doubled before the code is placed in the
        ' quoted literal, so an input such as O'X\1 becomes O''X\\1 and MySQL compares it as
        ' literal text.
        strConsulta = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tcabomat` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        ' If Query_Consult returns False, the boxes are left exactly as they were.
        If Query_Consult(strConsulta, rst, True, True) Then
            ' When no row matches, the id and description are cleared and the typed code
            ' stays.
            If rst.RecordCount > 0 Then

                ' The id is read through the field's Value and Set_String_MySql, while code and
                ' description go through ValidarCampo with the Field object and an empty default.
                txtIdTcabomat_3.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTcabomat_3.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTcabomat_3.Text = ValidarCampo(rst.Fields("descr"), "")

            Else
                txtIdTcabomat_3.Clear()
                txtDescrTcabomat_3.Clear()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The string matches the name of the public method below, so keep the two in step when
    ''' renaming either one.
    ''' </summary>
    Private Sub btLocalizarTipoMaterialNeutro_Click(sender As Object, e As EventArgs) Handles btLocalizarTipoMaterialNeutro.Click
        PesquisarTipoMaterialFase(Me, "LocalizarTipoMaterialNeutro", "")

    End Sub

    ''' <summary>
    ''' Same lookup as for phase 3, but the result goes to the neutral material boxes.
    ''' </summary>
    Public Sub LocalizarTipoMaterialNeutro(ByVal idcodigo As String)

        Dim strConsulta As String
        Dim rst As New ADODB.Recordset

        strConsulta = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tcabomat` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strConsulta, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdTcabomat_neu.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTcabomat_neu.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTcabomat_neu.Text = ValidarCampo(rst.Fields("descr"), "")

            Else
                ' As with phase 3, a code with no match clears only the id and description, and
                ' the typed code stays in txtCodIdTcabomat_neu.
                txtIdTcabomat_neu.Clear()
                txtDescrTcabomat_neu.Clear()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the insulation search with the name of the phase 1 insulation lookup method.
    ''' </summary>
    Private Sub btLocalizarTipoIsolacaoFase1_Click(sender As Object, e As EventArgs) Handles btLocalizarTipoIsolacaoFase1.Click
        PesquisarTipoIsolacaoFase(Me, "LocalizarTipoIsolacaoFase1", "")

    End Sub
    ''' <summary>
    ''' Finds an insulation type in tcaboiso by code and fills the phase 1 insulation boxes; a code
    ''' with no match clears the id and description and keeps the code.
    ''' </summary>
    Public Sub LocalizarTipoIsolacaoFase1(ByVal idcodigo As String)

        Dim strConsulta As String
        Dim rst As New ADODB.Recordset

        ' Same escaping as the material lookups, applied to the insulation table in the same
        ' external database.
        strConsulta = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tcaboiso` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strConsulta, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdTcaboiso_1.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTcaboiso_1.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTcaboiso_1.Text = ValidarCampo(rst.Fields("descr"), "")

            Else
                txtIdTcaboiso_1.Clear()
                txtDescrTcaboiso_1.Clear()
            End If
        End If

    End Sub

    Private Sub btLocalizarTipoIsolacaoFase2_Click(sender As Object, e As EventArgs) Handles btLocalizarTipoIsolacaoFase2.Click
        PesquisarTipoIsolacaoFase(Me, "LocalizarTipoIsolacaoFase2", "")

    End Sub

    ''' <summary>
    ''' Phase 2 variant of the insulation lookup, writing to the _2 boxes.
    ''' </summary>
    Public Sub LocalizarTipoIsolacaoFase2(ByVal idcodigo As String)

        Dim strConsulta As String
        Dim rst As New ADODB.Recordset

        strConsulta = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tcaboiso` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strConsulta, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdTcaboiso_2.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTcaboiso_2.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTcaboiso_2.Text = ValidarCampo(rst.Fields("descr"), "")

            Else
                txtIdTcaboiso_2.Clear()
                txtDescrTcaboiso_2.Clear()
            End If
        End If

    End Sub

    Private Sub btLocalizarTipoIsolacaoFase3_Click(sender As Object, e As EventArgs) Handles btLocalizarTipoIsolacaoFase3.Click
        PesquisarTipoIsolacaoFase(Me, "LocalizarTipoIsolacaoFase3", "")

    End Sub

    ''' <summary>
    ''' Phase 3 variant of the insulation lookup, writing to the _3 boxes.
    ''' </summary>
    Public Sub LocalizarTipoIsolacaoFase3(ByVal idcodigo As String)

        Dim strConsulta As String
        Dim rst As New ADODB.Recordset

        strConsulta = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tcaboiso` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strConsulta, rst, True, True) Then
            If rst.RecordCount > 0 Then

                txtIdTcaboiso_3.Text = Set_String_MySql(rst.Fields("id").Value, False)
                txtCodIdTcaboiso_3.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtDescrTcaboiso_3.Text = ValidarCampo(rst.Fields("descr"), "")

            Else
                txtIdTcaboiso_3.Clear()
                txtDescrTcaboiso_3.Clear()
            End If
        End If

    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click

        Excluir()

    End Sub

    ''' <summary>
    ''' Deletes the record currently loaded on the form. It needs txtId to be filled, which
    ''' Localizar does when a record is found.
    ''' </summary>
    Private Sub Excluir()

        'Verifica se existe dados
        If Not (txtId.Text.Length > 0) Then Exit Sub

        ' 36 is vbYesNo (4) plus vbQuestion (32), so the box shows Yes and No buttons with a
        ' question icon; only Yes goes on to delete.
        If MsgBox("Deseja excluir o registro selecionado?", 36, "Exclusão") = vbYes Then

            ' The id is placed unquoted. Localizar fills txtId with five digits, so id 42 appears
            ' as 00042, which MySQL reads as the number 42. The database and table are the same
            ' ones Localizar reads from.
            Dim strExec As String = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text

            'Exclui
            Execute(strExec, True, True, 0)

            'Limpa os campos
            Call Form_Clear(Me)

            'Foco
            txtCod_id.Select()

        End If

    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click

        ' Passes the name of the Localizar method below, which takes the chosen code.
        Call PesquisarSegmentoCondutor(Me, "Localizar", "")

    End Sub

    ''' <summary>
    ''' Localizar
    ''' </summary>
    Public Sub Localizar(ByVal idcodigo As String)


        Dim strConsulta As String
        Dim rst As New ADODB.Recordset

        ' Unlike the type lookups, this reads the main table named by tabela in BD_Bdgd, matching
        ' on cod_id with the same escaping.
        strConsulta = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        ' The whole form is cleared before the query runs. A code with no match, or a failed
        ' query, therefore leaves every box empty, including the code that was typed, unlike the
        ' type lookups.
        Call Form_Clear(Me)

        If Query_Consult(strConsulta, rst, True, True) Then
            If rst.RecordCount > 0 Then

                ' The "00000" format pads the id to five digits, for example 7 becomes 00007; ids
                ' longer than five digits are shown in full.
                txtId.Text = Format(rst.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(rst.Fields("cod_id"), "")
                txtDist.Text = ValidarCampo(rst.Fields("dist"), "")
                ' For each related type, the row holds an id, a code column and a ds_ description.
                ' These fill the Id, CodId and Descr box triples. The code columns have their own
                ' names, such as geom_cab or bit_fas_1, rather than cod_id.
                txtIdTcabogeom.Text = ValidarCampo(rst.Fields("id_tcabogeom"), "")
                txtCodIdTcabogeom.Text = ValidarCampo(rst.Fields("geom_cab"), "")
                txtDescrTcabogeom.Text = ValidarCampo(rst.Fields("ds_tcabogeom"), "")
                txtIdTcabofor.Text = ValidarCampo(rst.Fields("id_tcabofor"), "")
                txtCodIdTcabofor.Text = ValidarCampo(rst.Fields("form_cab"), "")
                txtDescrTcabofor.Text = ValidarCampo(rst.Fields("ds_tcabofor"), "")
                ' The bitola, material and insulation groups each repeat for phases 1 to 3 and the
                ' neutral, using the suffixes _1, _2, _3 and _neu in both column and box names.
                txtIdTcabobit_1.Text = ValidarCampo(rst.Fields("id_tcabobit_1"), "")
                txtCodIdTcabobit_1.Text = ValidarCampo(rst.Fields("bit_fas_1"), "")
                txtDescrTcabobit_1.Text = ValidarCampo(rst.Fields("ds_tcabobit_1"), "")
                txtIdTcabobit_2.Text = ValidarCampo(rst.Fields("id_tcabobit_2"), "")
                txtCodIdTcabobit_2.Text = ValidarCampo(rst.Fields("bit_fas_2"), "")
                txtDescrTcabobit_2.Text = ValidarCampo(rst.Fields("ds_tcabobit_2"), "")
                txtIdTcabobit_3.Text = ValidarCampo(rst.Fields("id_tcabobit_3"), "")
                txtCodIdTcabobit_3.Text = ValidarCampo(rst.Fields("bit_fas_3"), "")
                txtDescrTcabobit_3.Text = ValidarCampo(rst.Fields("ds_tcabobit_3"), "")
                txtIdTcabobit_neu.Text = ValidarCampo(rst.Fields("id_tcabobit_neu"), "")
                txtCodIdTcabobit_neu.Text = ValidarCampo(rst.Fields("bit_neu"), "")
                txtDescrTcabobit_neu.Text = ValidarCampo(rst.Fields("ds_tcabobit_neu"), "")
                txtIdTcabomat_1.Text = ValidarCampo(rst.Fields("id_tcabomat_1"), "")
                txtCodIdTcabomat_1.Text = ValidarCampo(rst.Fields("mat_fas_1"), "")
                txtDescrTcabomat_1.Text = ValidarCampo(rst.Fields("ds_tcabomat_1"), "")
                txtIdTcabomat_2.Text = ValidarCampo(rst.Fields("id_tcabomat_2"), "")
                txtCodIdTcabomat_2.Text = ValidarCampo(rst.Fields("mat_fas_2"), "")
                txtDescrTcabomat_2.Text = ValidarCampo(rst.Fields("ds_tcabomat_2"), "")
                txtIdTcabomat_3.Text = ValidarCampo(rst.Fields("id_tcabomat_3"), "")
                txtCodIdTcabomat_3.Text = ValidarCampo(rst.Fields("mat_fas_3"), "")
                txtDescrTcabomat_3.Text = ValidarCampo(rst.Fields("ds_tcabomat_3"), "")
                txtIdTcabomat_neu.Text = ValidarCampo(rst.Fields("id_tcabomat_neu"), "")
                txtCodIdTcabomat_neu.Text = ValidarCampo(rst.Fields("mat_neu"), "")
                txtDescrTcabomat_neu.Text = ValidarCampo(rst.Fields("ds_tcabomat_neu"), "")
                txtIdTcaboiso_1.Text = ValidarCampo(rst.Fields("id_tcaboiso_1"), "")
                txtCodIdTcaboiso_1.Text = ValidarCampo(rst.Fields("iso_fas_1"), "")
                txtDescrTcaboiso_1.Text = ValidarCampo(rst.Fields("ds_tcaboiso_1"), "")
                txtIdTcaboiso_2.Text = ValidarCampo(rst.Fields("id_tcaboiso_2"), "")
                txtCodIdTcaboiso_2.Text = ValidarCampo(rst.Fields("iso_fas_2"), "")
                txtDescrTcaboiso_2.Text = ValidarCampo(rst.Fields("ds_tcaboiso_2"), "")
                txtIdTcaboiso_3.Text = ValidarCampo(rst.Fields("id_tcaboiso_3"), "")
                txtCodIdTcaboiso_3.Text = ValidarCampo(rst.Fields("iso_fas_3"), "")
                txtDescrTcaboiso_3.Text = ValidarCampo(rst.Fields("ds_tcaboiso_3"), "")
                txtIdTcaboiso_neu.Text = ValidarCampo(rst.Fields("id_tcaboiso_neu"), "")
                txtCodIdTcaboiso_neu.Text = ValidarCampo(rst.Fields("iso_neu"), "")
                txtDescrTcaboiso_neu.Text = ValidarCampo(rst.Fields("ds_tcaboiso_neu"), "")
                ' The remaining columns are single values copied one to one into boxes whose names
                ' follow the column names, with the phase (_fas) and neutral (_neu) sets kept
                ' apart.
                txtCnd_fas.Text = ValidarCampo(rst.Fields("cnd_fas"), "")
                txtR1.Text = ValidarCampo(rst.Fields("r1"), "")
                txtX1.Text = ValidarCampo(rst.Fields("x1"), "")
                txtFtrcnv.Text = ValidarCampo(rst.Fields("ftrcnv"), "")
                txtCnom.Text = ValidarCampo(rst.Fields("cnom"), "")
                txtCmax.Text = ValidarCampo(rst.Fields("cmax"), "")
                txtCm_fas.Text = ValidarCampo(rst.Fields("cm_fas"), "")
                txtTuc_fas.Text = ValidarCampo(rst.Fields("tuc_fas"), "")
                txtA1_fas.Text = ValidarCampo(rst.Fields("a1_fas"), "")
                txtA2_fas.Text = ValidarCampo(rst.Fields("a2_fas"), "")
                txtA3_fas.Text = ValidarCampo(rst.Fields("a3_fas"), "")
                txtA4_fas.Text = ValidarCampo(rst.Fields("a4_fas"), "")
                txtA5_fas.Text = ValidarCampo(rst.Fields("a5_fas"), "")
                txtA6_fas.Text = ValidarCampo(rst.Fields("a6_fas"), "")
                txtCm_neu.Text = ValidarCampo(rst.Fields("cm_neu"), "")
                txtTuc_neu.Text = ValidarCampo(rst.Fields("tuc_neu"), "")
                txtA1_neu.Text = ValidarCampo(rst.Fields("a1_neu"), "")
                txtA2_neu.Text = ValidarCampo(rst.Fields("a2_neu"), "")
                txtA3_neu.Text = ValidarCampo(rst.Fields("a3_neu"), "")
                txtA4_neu.Text = ValidarCampo(rst.Fields("a4_neu"), "")
                txtA5_neu.Text = ValidarCampo(rst.Fields("a5_neu"), "")
                txtA6_neu.Text = ValidarCampo(rst.Fields("a6_neu"), "")
                ' The description is filled last, after all the related type and numeric fields.
                txtDescr.Text = ValidarCampo(rst.Fields("descr"), "")

            End If
        End If

    End Sub

End Class
