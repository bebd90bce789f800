' Shows one row of the table named by tabela in the form's text boxes, resolves each reference id
' typed into the form against its lookup table, and writes the boxes back by delete, insert or
' update. Localizar loads a whole row, while each LocalizarXXX refreshes only the id, code and
' description boxes of one reference. The boxes are the state these methods share: txtId decides
' whether Salvar inserts or updates and whether Excluir acts, and each id box holds a zero-padded
' number that Salvar turns back into a plain value with Val. All SQL goes through Clas_MySQL, with
' schema names taken from Clas_Main.Integracao: BD_Dda_Nss for the tfascon, tgruten, tten and
' tsitati lookups, and BD_Bdgd for everything else.
Imports ADODB
Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeGeradoraBaixaTensao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the row whose id is pId into every field of the form, or warns when no row matches.
    ''' </summary>
    Public Sub Localizar(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        ' The whole form is cleared first, so a missing row or a failed query leaves all boxes
        ' empty rather than showing values from an earlier record.
        Call Form_Clear(Me)

        sql = "SELECT * "
        sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & "." & tabela & " "
        ' pId is an Integer, so it always reaches the WHERE clause as a bare numeric literal.
        sql += "WHERE `id` = " & pId & " "

        ' When Query_Consult returns False, nothing is filled and no message is shown here, so the
        ' form simply stays cleared.
        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                ' txtId is set from pId, not read from the row. For example, 42 becomes "00042".
                ' Once txtId is non-empty, Salvar issues an UPDATE and Excluir is allowed to act.
                txtId.Text = Format(pId, "00000")
                txtCod_id.Text = dtr.Fields("cod_id").Value.ToString()
                ' Each reference id is shown zero-padded to five digits, and Salvar's Val calls
                ' turn the text back into a number, so "00007" is saved as 7.
                txtId_ponnot.Text = Format(dtr.Fields("id_ponnot_1").Value, "00000")
                txtPn_con.Text = dtr.Fields("pn_con_1").Value.ToString()
                txtDist.Text = dtr.Fields("dist").Value.ToString()
                txtPac.Text = dtr.Fields("pac").Value.ToString()
                txtCeg.Text = dtr.Fields("ceg").Value.ToString()
                txtId_untrd.Text = Format(dtr.Fields("id_untrd").Value, "00000")
                txtUni_tr_d.Text = dtr.Fields("uni_tr_d").Value.ToString()
                txtId_ctmt.Text = Format(dtr.Fields("id_ctmt").Value, "00000")
                txtCtmt.Text = dtr.Fields("ctmt").Value.ToString()
                txtDs_ctmt.Text = dtr.Fields("ds_ctmt").Value.ToString()
                txtId_untrs.Text = Format(dtr.Fields("id_untrs").Value, "00000")
                txtUni_tr_s.Text = dtr.Fields("uni_tr_s").Value.ToString()
                txtId_sub.Text = Format(dtr.Fields("id_sub").Value, "00000")
                txtSub.Text = dtr.Fields("sub").Value.ToString()
                txtDs_sub.Text = dtr.Fields("ds_sub").Value.ToString()
                txtId_conj.Text = Format(dtr.Fields("id_conj").Value, "00000")
                txtConj.Text = dtr.Fields("conj").Value.ToString()
                txtDs_conj.Text = dtr.Fields("ds_conj").Value.ToString()
                txtMun.Text = dtr.Fields("mun").Value
                txtLgrd.Text = dtr.Fields("lgrd").Value.ToString()
                txtBrr.Text = dtr.Fields("brr").Value.ToString()
                txtCep.Text = dtr.Fields("cep").Value.ToString()
                txtId_cnae.Text = Format(dtr.Fields("id_cnae").Value, "00000")
                txtCnae.Text = dtr.Fields("cnae").Value.ToString()
                txtDs_cnae.Text = dtr.Fields("ds_cnae").Value.ToString()
                txtId_tfascon.Text = Format(dtr.Fields("id_tfascon").Value, "00000")
                txtFas_con.Text = dtr.Fields("fas_con").Value.ToString()
                txtQuant_fios_tfascon.Text = dtr.Fields("quant_fios_tfascon").Value
                txtFases_tfascon.Text = dtr.Fields("fases_tfascon").Value
                txtId_tgruten.Text = Format(dtr.Fields("id_tgruten").Value, "00000")
                txtGru_ten.Text = dtr.Fields("gru_ten").Value.ToString()
                txtDs_tgruten.Text = dtr.Fields("ds_tgruten").Value.ToString()
                txtId_tten.Text = Format(dtr.Fields("id_tten").Value, "00000")
                ' These two boxes are crossed relative to their names: txtTen_tten shows column
                ' ten_forn and txtTen_forn shows ten_tten. Salvar and LocalizarTTEN use the same
                ' crossing, so loading and then saving keeps each column's value in place.
                txtTen_tten.Text = dtr.Fields("ten_forn").Value.ToString()
                txtTen_forn.Text = dtr.Fields("ten_tten").Value
                txtDs_tten.Text = dtr.Fields("ds_tten").Value.ToString()
                txtId_tsitati.Text = Format(dtr.Fields("id_tsitati").Value, "00000")
                txtSit_ativ.Text = dtr.Fields("sit_ativ").Value.ToString()
                txtDs_tsitati.Text = dtr.Fields("ds_tsitati").Value.ToString()
                txtDat_con.Text = dtr.Fields("dat_con").Value
                txtPot_inst.Text = dtr.Fields("pot_inst").Value
                txtPot_cont.Text = dtr.Fields("pot_cont").Value
                txtEne_01.Text = dtr.Fields("ene_01").Value
                txtEne_02.Text = dtr.Fields("ene_02").Value
                txtEne_03.Text = dtr.Fields("ene_03").Value
                txtEne_04.Text = dtr.Fields("ene_04").Value
                txtEne_05.Text = dtr.Fields("ene_05").Value
                txtEne_06.Text = dtr.Fields("ene_06").Value
                txtEne_07.Text = dtr.Fields("ene_07").Value
                txtEne_08.Text = dtr.Fields("ene_08").Value
                txtEne_09.Text = dtr.Fields("ene_09").Value
                txtEne_10.Text = dtr.Fields("ene_10").Value
                txtEne_11.Text = dtr.Fields("ene_11").Value
                txtEne_12.Text = dtr.Fields("ene_12").Value
                txtDic.Text = dtr.Fields("dic").Value
                txtFic.Text = dtr.Fields("fic").Value
                txtDescr.Text = dtr.Fields("descr").Value.ToString()

            Else

                ' The message appears only when the query succeeded but returned no rows.
                MsgBox("Registro não encontrado!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        ' Focus returns to the code box in every outcome, with its text selected so the user can
        ' overtype it.
        txtCod_id.Select()
        txtCod_id.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a notable-point id into its code. It touches only txtId_ponnot and txtPn_con, so
    ''' the rest of the loaded unit is kept.
    ''' </summary>
    Public Sub LocalizarPONNOT(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        ' Both boxes are cleared before querying. If the id is not found, they stay empty, and
        ' Val("") in Salvar then stores 0 as id_ponnot_1.
        txtId_ponnot.Clear()
        txtPn_con.Clear()

        sql = "SELECT `cod_id` "
        sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`ponnot` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                ' The id box is refilled from pId itself in padded form, which normalises input
                ' such as "7" to "00007".
                txtId_ponnot.Text = Format(pId, "00000")
                txtPn_con.Text = dtr.Fields("cod_id").Value.ToString()

            Else

                MsgBox("Ponto Notável não encontrado!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        ' Focus goes back to the id box so a wrong id can be retyped straight away.
        txtId_ponnot.Select()
        txtId_ponnot.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a distribution-transformer id into its code in txtUni_tr_d, following the same
    ''' clear, query, fill or warn steps as LocalizarPONNOT.
    ''' </summary>
    Public Sub LocalizarUNTRD(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_untrd.Clear()
        txtUni_tr_d.Clear()

        sql = "SELECT `cod_id` "
        sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`untrd` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_untrd.Text = Format(pId, "00000")
                txtUni_tr_d.Text = dtr.Fields("cod_id").Value.ToString()

            Else

                MsgBox("Transformador de Distribuição não encontrado!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_untrd.Select()
        txtId_untrd.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a circuit id into its code and name. The nom column goes to the description box,
    ''' which Salvar saves as ds_ctmt.
    ''' </summary>
    Public Sub LocalizarCTMT(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_ctmt.Clear()
        txtCtmt.Clear()
        txtDs_ctmt.Clear()

        sql = "SELECT `cod_id`, `nom` "
        sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`ctmt` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_ctmt.Text = Format(pId, "00000")
                txtCtmt.Text = dtr.Fields("cod_id").Value.ToString()
                txtDs_ctmt.Text = dtr.Fields("nom").Value.ToString()

            Else

                MsgBox("Circuito de Média Tensão não encontrado!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_ctmt.Select()
        txtId_ctmt.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a substation-transformer id into its code in txtUni_tr_s, with the same clear,
    ''' query, fill or warn steps.
    ''' </summary>
    Public Sub LocalizarUNTRS(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_untrs.Clear()
        txtUni_tr_s.Clear()

        sql = "SELECT `cod_id` "
        sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`untrs` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_untrs.Text = Format(pId, "00000")
                txtUni_tr_s.Text = dtr.Fields("cod_id").Value.ToString()

            Else

                MsgBox("Transformador de Subestação não encontrado!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_untrs.Select()
        txtId_untrs.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a substation id into its code and nom, which Salvar writes back as sub and ds_sub.
    ''' </summary>
    Public Sub LocalizarSUB(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_sub.Clear()
        txtSub.Clear()
        txtDs_sub.Clear()

        sql = "SELECT `cod_id`, `nom` "
        sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`sub` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_sub.Text = Format(pId, "00000")
                txtSub.Text = dtr.Fields("cod_id").Value.ToString()
                txtDs_sub.Text = dtr.Fields("nom").Value.ToString()

            Else

                MsgBox("Subestação não encontrada!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_sub.Select()
        txtId_sub.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a set id into its code and nom, which Salvar writes back as conj and ds_conj.
    ''' </summary>
    Public Sub LocalizarCONJ(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_conj.Clear()
        txtConj.Clear()
        txtDs_conj.Clear()

        sql = "SELECT `cod_id`, `nom` "
        sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`conj` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_conj.Text = Format(pId, "00000")
                txtConj.Text = dtr.Fields("cod_id").Value.ToString()
                txtDs_conj.Text = dtr.Fields("nom").Value.ToString()

            Else

                MsgBox("Conjunto não encontrado!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_conj.Select()
        txtId_conj.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a CNAE id. This lookup table uses the columns codigo and descricao instead of
    ''' cod_id and nom.
    ''' </summary>
    Public Sub LocalizarCNAE(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_cnae.Clear()
        txtCnae.Clear()
        txtDs_cnae.Clear()

        sql = "SELECT `codigo`, `descricao` "
        sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`cnae` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_cnae.Text = Format(pId, "00000")
                txtCnae.Text = dtr.Fields("codigo").Value.ToString()
                txtDs_cnae.Text = dtr.Fields("descricao").Value.ToString()

            Else

                MsgBox("CNAE não encontrado!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_cnae.Select()
        txtId_cnae.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a connection-phase id into four boxes: its code, wire count and phases. Salvar
    ''' later passes the last two through Numero.
    ''' </summary>
    Public Sub LocalizarTFASCON(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_tfascon.Clear()
        txtFas_con.Clear()
        txtQuant_fios_tfascon.Clear()
        txtFases_tfascon.Clear()

        sql = "SELECT `cod_id`, `quant_fios`, `fases` "
        ' This and the three lookups below read from the BD_Dda_Nss schema, not BD_Bdgd.
        sql += "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_tfascon.Text = Format(pId, "00000")
                txtFas_con.Text = dtr.Fields("cod_id").Value.ToString()
                txtQuant_fios_tfascon.Text = dtr.Fields("quant_fios").Value.ToString()
                txtFases_tfascon.Text = dtr.Fields("fases").Value.ToString()

            Else

                MsgBox("Fase de Conexão não encontrada!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_tfascon.Select()
        txtId_tfascon.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a voltage-group id into its code and descr, which Salvar saves as gru_ten and
    ''' ds_tgruten.
    ''' </summary>
    Public Sub LocalizarTGRUTEN(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_tgruten.Clear()
        txtGru_ten.Clear()
        txtDs_tgruten.Clear()

        sql = "SELECT `cod_id`, `descr` "
        sql += "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tgruten` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_tgruten.Text = Format(pId, "00000")
                txtGru_ten.Text = dtr.Fields("cod_id").Value.ToString()
                txtDs_tgruten.Text = dtr.Fields("descr").Value.ToString()

            Else

                MsgBox("Grupo de Tensão não encontrado!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_tgruten.Select()
        txtId_tgruten.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a voltage id. The cod_id column goes into txtTen_tten and the ten column into
    ''' txtTen_forn, matching the crossed mapping used by Localizar and Salvar.
    ''' </summary>
    Public Sub LocalizarTTEN(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_tten.Clear()
        txtTen_tten.Clear()
        txtTen_forn.Clear()
        txtDs_tten.Clear()

        sql = "SELECT `cod_id`, `ten`, `descr` "
        sql += "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tten` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_tten.Text = Format(pId, "00000")
                txtTen_tten.Text = dtr.Fields("cod_id").Value.ToString()
                txtTen_forn.Text = dtr.Fields("ten").Value.ToString()
                txtDs_tten.Text = dtr.Fields("descr").Value.ToString()

            Else

                MsgBox("Tensão de Fornecimento não encontrada!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_tten.Select()
        txtId_tten.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves an activation-situation id into its code and descr, which Salvar saves as sit_ativ
    ''' and ds_tsitati.
    ''' </summary>
    Public Sub LocalizarTSITATI(pId As Integer)
        Dim sql As String = ""
        Dim dtr As New ADODB.Recordset

        txtId_tsitati.Clear()
        txtSit_ativ.Clear()
        txtDs_tsitati.Clear()

        sql = "SELECT `cod_id`, `descr` "
        sql += "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitati` "
        sql += "WHERE `id` = " & pId & " "

        If (Clas_MySQL.Query_Consult(sql, dtr, True, True)) Then

            If (dtr.RecordCount > 0) Then

                txtId_tsitati.Text = Format(pId, "00000")
                txtSit_ativ.Text = dtr.Fields("cod_id").Value.ToString()
                txtDs_tsitati.Text = dtr.Fields("descr").Value.ToString()

            Else

                MsgBox("Situação da Ativação não encontrada!",
                       MsgBoxStyle.Exclamation)

            End If

        End If

        txtId_tsitati.Select()
        txtId_tsitati.SelectAll()

    End Sub

    ''' <summary>
    ''' Deletes the loaded row after the user confirms, then resets the form for new input.
    ''' </summary>
    Private Sub Excluir()
        Dim sql As String
        Dim ign As Boolean
        Dim exc As Boolean
        Dim ra As Integer

        ' An empty txtId means no row is loaded, so nothing is asked and nothing is deleted.
        If (txtId.Text.Length > 0) Then

            If (MsgBox("Deseja excluir o registro selecionado?",
                       MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then

                ' Val then Format "0" strips the display padding, so "00042" becomes WHERE `id` =
                ' 42.
                sql = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & Format(Val(txtId.Text), "0")

                ' These locals are handed to Execute as its options and affected-row count. Their
                ' values are not read again here.
                ign = True
                exc = True
                ra = 0

                ' The Boolean returned by Execute is not inspected, so the steps below run whether
                ' or not a row was removed.
                Call Clas_MySQL.Execute(sql, ign, exc, ra)

                ' Clearing the form empties txtId, so the next Salvar inserts instead of updating
                ' the deleted id.
                Call Form_Clear(Me)

                txtDist.Select()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Inserts a new unit when txtId is empty, otherwise updates the loaded one.
    ''' </summary>
    Private Sub Salvar()
        Dim sql As String = ""
        ' Only a truly empty txtId counts as a new record, and txtId is filled only by Localizar
        ' or by a successful insert.
        Dim novo As Boolean = (txtId.Text = "")

        If novo Then
            ' MySQL accepts INSERT ... SET, so the insert and the update can share the single SET
            ' list built from the dictionary below.
            sql = "INSERT INTO " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        Else
            sql = "UPDATE " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        End If

        ' Keys are column names and values are typed per column. Id boxes go through Val, so
        ' "00042" becomes 42 and an empty box becomes 0. Code and description boxes go as raw
        ' text, and measures go through Numero.
        Dim valores As New Dictionary(Of String, Object) From {
            {"cod_id", txtCod_id.Text},
            {"id_ponnot_1", Val(txtId_ponnot.Text)},
            {"pn_con_1", txtPn_con.Text},
            {"dist", txtDist.Text},
            {"pac", txtPac.Text},
            {"ceg", txtCeg.Text},
            {"id_untrd", Val(txtId_untrd.Text)},
            {"uni_tr_d", txtUni_tr_d.Text},
            {"id_ctmt", Val(txtId_ctmt.Text)},
            {"ctmt", txtCtmt.Text},
            {"ds_ctmt", txtDs_ctmt.Text},
            {"id_untrs", Val(txtId_untrs.Text)},
            {"uni_tr_s", txtUni_tr_s.Text},
            {"id_sub", Val(txtId_sub.Text)},
            {"sub", txtSub.Text},
            {"ds_sub", txtDs_sub.Text},
            {"id_conj", Val(txtId_conj.Text)},
            {"conj", txtConj.Text},
            {"ds_conj", txtDs_conj.Text},
            {"mun", Numero(txtMun.Text)},
            {"lgrd", txtLgrd.Text},
            {"brr", txtBrr.Text},
            {"cep", txtCep.Text},
            {"id_cnae", Val(txtId_cnae.Text)},
            {"cnae", txtCnae.Text},
            {"ds_cnae", txtDs_cnae.Text},
            {"id_tfascon", Val(txtId_tfascon.Text)},
            {"fas_con", txtFas_con.Text},
            {"quant_fios_tfascon", Numero(txtQuant_fios_tfascon.Text)},
            {"fases_tfascon", Numero(txtFases_tfascon.Text)},
            {"id_tgruten", Val(txtId_tgruten.Text)},
            {"gru_ten", txtGru_ten.Text},
            {"ds_tgruten", txtDs_tgruten.Text},
            {"id_tten", Val(txtId_tten.Text)},
            {"ten_forn", txtTen_tten.Text},
            {"ten_tten", Numero(txtTen_forn.Text)},
            {"ds_tten", txtDs_tten.Text},
            {"id_tsitati", Val(txtId_tsitati.Text)},
            {"sit_ativ", txtSit_ativ.Text},
            {"ds_tsitati", txtDs_tsitati.Text},
            {"dat_con", Date.ParseExact(txtDat_con.Text, "dd/MM/yyyy", Nothing)}, ' btSalvar has rewritten the date box as dd/MM/yyyy.
            {"pot_inst", Numero(txtPot_inst.Text)},
            {"pot_cont", Numero(txtPot_cont.Text)},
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
            {"descr", txtDescr.Text}}
        ' The SET text is built before id is added to the dictionary, so id is never one of the
        ' assigned columns.
        sql += ListaSet(valores) & " "

        ' For an update, the row is chosen by the @id value rather than by text concatenated into
        ' the statement.
        If Not novo Then
        sql += "WHERE `id` = @id"
        ' Adding id last passes it to Execute together with the other values. For example, "00042"
        ' becomes the Long 42.
        valores.Add("id", CLng(Val(txtId.Text)))
        End If

        ' A False result skips both the id read-back and the success message, leaving txtId as it
        ' was, so a retry repeats the same insert or update.
        If Clas_MySQL.Execute(sql, True, True, 0, valores) Then
            If novo Then
                ' After an insert, the new id is read back and shown padded, so a second Salvar in
                ' a row updates this record instead of inserting a duplicate.
                txtId.Text = Format(Get_Last_Insert_ID(tabela, ""), "00000")
            End If

            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information)
        End If

    End Sub

End Class
