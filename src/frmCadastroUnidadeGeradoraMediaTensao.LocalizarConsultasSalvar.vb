' Loads, looks up, saves and deletes one record of the table named by tabela, with every column
' shown in its own text box on this form. Localizar reads the whole row into the boxes. Each
' LocalizarXXX lookup refills only the id, code and description boxes for one related table, taken
' from either the BD_Bdgd or the BD_Dda_Nss schema. Salvar reads the same boxes back into a column
' dictionary, and Excluir removes the loaded row. txtId is the state they share: Localizar or a
' successful insert fills it, and its emptiness decides whether Salvar inserts or updates.
Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeGeradoraMediaTensao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the row whose id equals pId into the form's boxes. Id-type columns are shown
    ''' zero-padded by Format, so id_ctmt 37 appears as "00037" and Salvar's Val reads it back as
    ''' 37. A value wider than five digits, such as 123456, is shown unchanged.
    ''' </summary>
    Public Sub Localizar(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        ' Form_Clear runs before the query, so it takes effect whether or not a row is found.
        Call Form_Clear(Me)

        ' Query de consulta
        sql = "SELECT * "
        ' The schema name and tabela are concatenated into the statement text. pId is an Integer,
        ' so the WHERE clause always receives a plain number.
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Bdgd & "." & tabela & " "

        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        ' Query_Consult returns a Boolean. When it is False, no message is shown here and
        ' execution falls through to the focus step.
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            ' Fields are read from the recordset's current row. If several rows matched the id,
            ' only that one is shown.
            If resultados.RecordCount > 0 Then
                txtId.Text = Format(pId, "00000")
                txtCod_id.Text = resultados.Fields("cod_id").Value.ToString()
                txtId_ponnot.Text = Format(resultados.Fields("id_ponnot_1").Value, "00000")
                txtPn_con.Text = resultados.Fields("pn_con_1").Value.ToString()
                txtDist.Text = resultados.Fields("dist").Value.ToString()
                txtPac.Text = resultados.Fields("pac").Value.ToString()
                txtCeg.Text = resultados.Fields("ceg").Value.ToString()
                txtId_ctmt.Text = Format(resultados.Fields("id_ctmt").Value, "00000")
                txtCtmt.Text = resultados.Fields("ctmt").Value.ToString()
                txtDs_ctmt.Text = resultados.Fields("ds_ctmt").Value.ToString()
                txtId_untrs.Text = Format(resultados.Fields("id_untrs").Value, "00000")
                txtUni_tr_s.Text = resultados.Fields("uni_tr_s").Value.ToString()
                txtId_sub.Text = Format(resultados.Fields("id_sub").Value, "00000")
                txtSub.Text = resultados.Fields("sub").Value.ToString()
                txtDs_sub.Text = resultados.Fields("ds_sub").Value.ToString()
                txtId_conj.Text = Format(resultados.Fields("id_conj").Value, "00000")
                txtConj.Text = resultados.Fields("conj").Value.ToString()
                txtDs_conj.Text = resultados.Fields("ds_conj").Value.ToString()
                ' mun and several numeric columns below are assigned without ToString. They rely
                ' on Visual Basic's implicit conversion of the field value to String.
                txtMun.Text = resultados.Fields("mun").Value
                txtLgrd.Text = resultados.Fields("lgrd").Value.ToString()
                txtBrr.Text = resultados.Fields("brr").Value.ToString()
                txtCep.Text = resultados.Fields("cep").Value.ToString()
                txtId_cnae.Text = Format(resultados.Fields("id_cnae").Value, "00000")
                txtCnae.Text = resultados.Fields("cnae").Value.ToString()
                txtDs_cnae.Text = resultados.Fields("ds_cnae").Value.ToString()
                txtId_tfascon.Text = Format(resultados.Fields("id_tfascon").Value, "00000")
                txtFas_con.Text = resultados.Fields("fas_con").Value.ToString()
                txtQuant_fios_tfascon.Text = resultados.Fields("quant_fios_tfascon").Value
                txtFases_tfascon.Text = resultados.Fields("fases_tfascon").Value
                txtId_tgruten.Text = Format(resultados.Fields("id_tgruten").Value, "00000")
                txtGru_ten.Text = resultados.Fields("gru_ten").Value.ToString()
                txtDs_tgruten.Text = resultados.Fields("ds_tgruten").Value.ToString()
                txtId_tten.Text = Format(resultados.Fields("id_tten").Value, "00000")
                ' The pairing is crossed, and Salvar mirrors it. txtTen_tten holds the ten_forn
                ' column, which LocalizarTTEN fills with the tten cod_id. txtTen_forn holds
                ' ten_tten, which LocalizarTTEN fills from tten.ten.
                txtTen_tten.Text = resultados.Fields("ten_forn").Value.ToString()
                txtTen_forn.Text = resultados.Fields("ten_tten").Value
                txtDs_tten.Text = resultados.Fields("ds_tten").Value.ToString()
                txtId_tsitati.Text = Format(resultados.Fields("id_tsitati").Value, "00000")
                txtSit_ativ.Text = resultados.Fields("sit_ativ").Value.ToString()
                txtDs_tsitati.Text = resultados.Fields("ds_tsitati").Value.ToString()
                txtDat_con.Text = resultados.Fields("dat_con").Value
                txtPot_inst.Text = resultados.Fields("pot_inst").Value
                txtPot_cont.Text = resultados.Fields("pot_cont").Value
                txtDem_01.Text = resultados.Fields("dem_01").Value
                txtDem_02.Text = resultados.Fields("dem_02").Value
                txtDem_03.Text = resultados.Fields("dem_03").Value
                txtDem_04.Text = resultados.Fields("dem_04").Value
                txtDem_05.Text = resultados.Fields("dem_05").Value
                txtDem_06.Text = resultados.Fields("dem_06").Value
                txtDem_07.Text = resultados.Fields("dem_07").Value
                txtDem_08.Text = resultados.Fields("dem_08").Value
                txtDem_09.Text = resultados.Fields("dem_09").Value
                txtDem_10.Text = resultados.Fields("dem_10").Value
                txtDem_11.Text = resultados.Fields("dem_11").Value
                txtDem_12.Text = resultados.Fields("dem_12").Value
                txtEne_01.Text = resultados.Fields("ene_01").Value
                txtEne_02.Text = resultados.Fields("ene_02").Value
                txtEne_03.Text = resultados.Fields("ene_03").Value
                txtEne_04.Text = resultados.Fields("ene_04").Value
                txtEne_05.Text = resultados.Fields("ene_05").Value
                txtEne_06.Text = resultados.Fields("ene_06").Value
                txtEne_07.Text = resultados.Fields("ene_07").Value
                txtEne_08.Text = resultados.Fields("ene_08").Value
                txtEne_09.Text = resultados.Fields("ene_09").Value
                txtEne_10.Text = resultados.Fields("ene_10").Value
                txtEne_11.Text = resultados.Fields("ene_11").Value
                txtEne_12.Text = resultados.Fields("ene_12").Value
                txtDic.Text = resultados.Fields("dic").Value
                txtFic.Text = resultados.Fields("fic").Value
                txtDescr.Text = resultados.Fields("descr").Value.ToString()
            Else
                ' A miss only warns the user. The boxes keep whatever state Form_Clear left them
                ' in.
                MsgBox("Registro não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        ' Focus returns to txtCod_id with its text selected, whether the lookup succeeded, missed
        ' or the query failed.
        txtCod_id.Select()
        txtCod_id.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a ponnot id typed by the user into its cod_id, which is shown in txtPn_con. Only
    ''' these two boxes change, and the rest of the record is left as it is.
    ''' </summary>
    Public Sub LocalizarPONNOT(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        ' Clearing first means a miss leaves both boxes empty instead of showing the previously
        ' looked-up point.
        txtId_ponnot.Clear()
        txtPn_con.Clear()

        ' Query de consulta
        sql = "SELECT `cod_id` "
        ' Unlike Localizar, the table here is fixed as ponnot in the BD_Bdgd schema.
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`ponnot` "

        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                ' The box receives pId, not a column value, padded to five digits: 7 is shown as
                ' "00007".
                txtId_ponnot.Text = Format(pId, "00000")
                txtPn_con.Text = resultados.Fields("cod_id").Value.ToString()
            Else
                MsgBox("Ponto Notável não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        ' Focus lands on the id box with its text selected, so a wrong id can be retyped at once.
        txtId_ponnot.Select()
        txtId_ponnot.SelectAll()

    End Sub

    ''' <summary>
    ''' Follows the same pattern as LocalizarPONNOT for the ctmt table, and also copies the nom
    ''' column into txtDs_ctmt as the circuit description.
    ''' </summary>
    Public Sub LocalizarCTMT(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        ' All three boxes are cleared so that a miss or a failed query never leaves the code of
        ' one circuit beside the name of another.
        txtId_ctmt.Clear()
        txtCtmt.Clear()
        txtDs_ctmt.Clear()

        ' Query de consulta
        sql = "SELECT `cod_id`, `nom` "
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`ctmt` "
        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                txtId_ctmt.Text = Format(pId, "00000")
                txtCtmt.Text = resultados.Fields("cod_id").Value.ToString()
                txtDs_ctmt.Text = resultados.Fields("nom").Value.ToString()
            Else
                MsgBox("Circuito de Média Tensão não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_ctmt.Select()
        txtId_ctmt.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves an untrs id into its cod_id in txtUni_tr_s. It touches only these two boxes,
    ''' following the LocalizarPONNOT pattern.
    ''' </summary>
    Public Sub LocalizarUNTRS(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        txtId_untrs.Clear()
        txtUni_tr_s.Clear()

        ' Query de consulta
        sql = "SELECT `cod_id` "
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`untrs` "

        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                txtId_untrs.Text = Format(pId, "00000")
                txtUni_tr_s.Text = resultados.Fields("cod_id").Value.ToString()
            Else
                MsgBox("Transformador de Subestação não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_untrs.Select()
        txtId_untrs.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a sub id into its cod_id and nom, shown in txtSub and txtDs_sub. The three boxes
    ''' are cleared first.
    ''' </summary>
    Public Sub LocalizarSUB(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        txtId_sub.Clear()
        txtSub.Clear()
        txtDs_sub.Clear()

        ' Query de consulta
        sql = "SELECT `cod_id`, `nom` "
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`sub` "

        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                txtId_sub.Text = Format(pId, "00000")
                txtSub.Text = resultados.Fields("cod_id").Value.ToString()
                txtDs_sub.Text = resultados.Fields("nom").Value.ToString()
            Else
                MsgBox("Subestação não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_sub.Select()
        txtId_sub.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a conj id into its cod_id and nom, shown in txtConj and txtDs_conj. The three boxes
    ''' are cleared first.
    ''' </summary>
    Public Sub LocalizarCONJ(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        txtId_conj.Clear()
        txtConj.Clear()
        txtDs_conj.Clear()

        ' Query de consulta
        sql = "SELECT `cod_id`, `nom` "
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`conj` "

        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                txtId_conj.Text = Format(pId, "00000")
                txtConj.Text = resultados.Fields("cod_id").Value.ToString()
                txtDs_conj.Text = resultados.Fields("nom").Value.ToString()
            Else
                MsgBox("Conjunto não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_conj.Select()
        txtId_conj.SelectAll()

    End Sub

    ''' <summary>
    ''' The cnae table exposes codigo and descricao instead of cod_id and nom. These map to txtCnae
    ''' and txtDs_cnae, which Salvar stores as the cnae and ds_cnae columns.
    ''' </summary>
    Public Sub LocalizarCNAE(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        txtId_cnae.Clear()
        txtCnae.Clear()
        txtDs_cnae.Clear()

        ' Query de consulta
        sql = "SELECT `codigo`, `descricao` "
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Bdgd & ".`cnae` "
        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                txtId_cnae.Text = Format(pId, "00000")
                txtCnae.Text = resultados.Fields("codigo").Value.ToString()
                txtDs_cnae.Text = resultados.Fields("descricao").Value.ToString()
            Else
                MsgBox("CNAE não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_cnae.Select()
        txtId_cnae.SelectAll()

    End Sub

    ''' <summary>
    ''' Reads from the BD_Dda_Nss schema rather than BD_Bdgd and fills four boxes. quant_fios and
    ''' fases land in boxes that Salvar later passes through Numero, storing them as
    ''' quant_fios_tfascon and fases_tfascon.
    ''' </summary>
    Public Sub LocalizarTFASCON(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        txtId_tfascon.Clear()
        txtFas_con.Clear()
        txtQuant_fios_tfascon.Clear()
        txtFases_tfascon.Clear()

        ' Query de consulta
        sql = "SELECT `cod_id`, `quant_fios`, `fases` "
        ' This and the next two lookups query BD_Dda_Nss, while the record itself and the earlier
        ' lookups use BD_Bdgd.
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` "

        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                txtId_tfascon.Text = Format(pId, "00000")
                txtFas_con.Text = resultados.Fields("cod_id").Value.ToString()
                txtQuant_fios_tfascon.Text = resultados.Fields("quant_fios").Value.ToString()
                txtFases_tfascon.Text = resultados.Fields("fases").Value.ToString()
            Else
                MsgBox("Fase de Conexão não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_tfascon.Select()
        txtId_tfascon.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a tgruten id into its cod_id and descr, shown in txtGru_ten and txtDs_tgruten. The
    ''' three boxes are cleared first.
    ''' </summary>
    Public Sub LocalizarTGRUTEN(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        txtId_tgruten.Clear()
        txtGru_ten.Clear()
        txtDs_tgruten.Clear()

        ' Query de consulta
        sql = "SELECT `cod_id`, `descr` "
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tgruten` "

        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                txtId_tgruten.Text = Format(pId, "00000")
                txtGru_ten.Text = resultados.Fields("cod_id").Value.ToString()
                txtDs_tgruten.Text = resultados.Fields("descr").Value.ToString()
            Else
                MsgBox("Grupo de Tensão não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_tgruten.Select()
        txtId_tgruten.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a tten id and fills four boxes from three columns plus the padded id. The four
    ''' boxes are cleared first, so a miss leaves none of them stale.
    ''' </summary>
    Public Sub LocalizarTTEN(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        txtId_tten.Clear()
        txtTen_tten.Clear()
        txtTen_forn.Clear()
        txtDs_tten.Clear()

        ' Query de consulta
        sql = "SELECT `cod_id`, `ten`, `descr` "
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tten` "

        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                txtId_tten.Text = Format(pId, "00000")
                ' cod_id goes into txtTen_tten, which Salvar writes to ten_forn. ten goes into
                ' txtTen_forn, which Salvar writes to ten_tten through Numero.
                txtTen_tten.Text = resultados.Fields("cod_id").Value.ToString()
                txtTen_forn.Text = resultados.Fields("ten").Value.ToString()
                txtDs_tten.Text = resultados.Fields("descr").Value.ToString()
            Else
                MsgBox("Tensão de Fornecimento não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_tten.Select()
        txtId_tten.SelectAll()

    End Sub

    ''' <summary>
    ''' Resolves a tsitati id into its cod_id and descr, shown in txtSit_ativ and txtDs_tsitati. The
    ''' three boxes are cleared first.
    ''' </summary>
    Public Sub LocalizarTSITATI(
        ByVal pId As Integer)

        Dim sql As String
        Dim resultados As ADODB.Recordset

        txtId_tsitati.Clear()
        txtSit_ativ.Clear()
        txtDs_tsitati.Clear()

        ' Query de consulta
        sql = "SELECT `cod_id`, `descr` "
        sql = sql & "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitati` "

        sql = sql & "WHERE `id` = " & pId & " "

        resultados = New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, resultados, True, True) Then
            If resultados.RecordCount > 0 Then
                txtId_tsitati.Text = Format(pId, "00000")
                txtSit_ativ.Text = resultados.Fields("cod_id").Value.ToString()
                txtDs_tsitati.Text = resultados.Fields("descr").Value.ToString()
            Else
                MsgBox("Situação da Ativação não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_tsitati.Select()
        txtId_tsitati.SelectAll()

    End Sub

    ''' <summary>
    ''' Deletes the row whose id is in txtId after a Yes/No confirmation. With txtId empty nothing
    ''' happens, not even the prompt.
    ''' </summary>
    Private Sub Excluir()
        Dim sql As String
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", vbQuestion + vbYesNo) = vbYes Then
                ' Val reads the padded text numerically, so "00042" becomes 42, and CLng makes it
                ' a whole number before it is concatenated into the statement.
                sql = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & CLng(Val(txtId.Text))
                Call Clas_MySQL.Execute(sql, True, True, 0)
                ' The form is cleared and focus moves to txtDist once the Execute call returns,
                ' and only after the user answered Yes.
                Form_Clear(Me)
                txtDist.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Inserts a new unit when txtId is empty, otherwise updates the loaded one.
    ''' </summary>
    Private Sub Salvar()
        Dim sql As String = ""
        ' novo depends only on txtId being exactly empty. After a successful insert txtId is
        ' filled, so saving the same form a second time becomes an UPDATE of that row.
        Dim novo As Boolean = (txtId.Text = "")

        If novo Then
            ' Both branches share the SET form, so the column list built below serves the INSERT
            ' and the UPDATE alike.
            sql = "INSERT INTO " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        Else
            sql = "UPDATE " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        End If

        ' Keys are column names, and values are already converted. Id columns go through Val, so
        ' an empty box gives 0. Measurement columns go through Numero, and text columns go in as
        ' typed. Date.ParseExact throws FormatException when the date box does not match
        ' dd/MM/yyyy exactly, for example with a single-digit day. That exception leaves Salvar
        ' before anything is executed.
        Dim valores As New Dictionary(Of String, Object) From {
            {"cod_id", txtCod_id.Text},
            {"id_ponnot_1", Val(txtId_ponnot.Text)},
            {"pn_con_1", txtPn_con.Text},
            {"dist", txtDist.Text},
            {"pac", txtPac.Text},
            {"ceg", txtCeg.Text},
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
            {"descr", txtDescr.Text}}
        ' ListaSet is called before the id entry is added below. As a result, id never appears in
        ' the SET list and only feeds the WHERE placeholder.
        sql = sql & ListaSet(valores) & " "

        If Not novo Then
        sql = sql & "WHERE `id` = @id"
        ' The @id placeholder in the WHERE text is supplied by this entry, which travels to
        ' Execute in the same dictionary as the column values. Val turns "00042" into 42.
        valores.Add("id", CLng(Val(txtId.Text)))
        End If

        ' Execute's Boolean decides whether the new id is fetched and the success message is
        ' shown. On False, txtId stays as it was.
        If Clas_MySQL.Execute(sql, True, True, 0, valores) Then
            If novo Then
                ' Get_Last_Insert_ID is asked for the id just created in tabela, and it is padded
                ' the same way Localizar pads ids: 128 becomes "00128". Filling txtId here makes
                ' novo False on the next save.
                txtId.Text = Format(Get_Last_Insert_ID(tabela, ""), "00000")
            End If

            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information)
        End If

    End Sub

End Class
