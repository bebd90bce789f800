' Maintains records of the "ep" table in the BDGD database, each holding a set code, a distributor
' code, primary and secondary subgroup references, twelve per-period MWh values and a description.
' Localizar loads a row by id into the text boxes, Salvar writes the boxes back and Excluir
' deletes the row. txtId is the shared state between them: empty means the next save inserts a new
' row, filled means it updates that id. The subgroup lookups read the tsubgrp table of another
' database and copy its id, code and description into the form, so all three are stored in the
' "ep" row.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Public Class frmCadastroEnergiaPassante

    ''' <summary>
    ''' Table name used by the select, insert, update and delete statements and by
    ''' Get_Last_Insert_ID.
    ''' </summary>
    Private tabela As String = "ep"

#Region "Botões da toolStrip"
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' Salvar chooses INSERT only when txtId is empty, so starting a new record depends on this
        ' clearing leaving txtId blank.
        Form_Clear(Me)
        txtDist.Select()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        ' Checks run in order and stop at the first failure, focusing that box, so each click
        ' shows at most one message. Text fields are trimmed, so spaces alone count as empty. For
        ' example, with only the 3rd period blank, the 3rd-period message appears and Salvar is
        ' not called.
        If Trim(txtCod_id.Text) = "" Then
            MsgBox("O campo ""Código do Conjunto"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtCod_id.Select()
        ElseIf Trim(txtDist.Text) = "" Then
            MsgBox("O campo ""Código da Distribuidora"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtDist.Select()
        ElseIf Trim(txtId_tsubgrp1.Text) = "" Then
            MsgBox("O campo ""Subgrupo Primário"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tsubgrp1.Select()
        ElseIf Trim(txtId_tsubgrp2.Text) = "" Then
            MsgBox("O campo ""Subgrupo Secundário"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tsubgrp2.Select()
        ElseIf Not IsNumeric(txtEne_01.Text) Then
            MsgBox("O campo ""MWh 1º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_01.Select()
        ElseIf Not IsNumeric(txtEne_02.Text) Then
            MsgBox("O campo ""MWh 2º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_02.Select()
        ElseIf Not IsNumeric(txtEne_03.Text) Then
            MsgBox("O campo ""MWh 3º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_03.Select()
        ElseIf Not IsNumeric(txtEne_04.Text) Then
            MsgBox("O campo ""MWh 4º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_04.Select()
        ElseIf Not IsNumeric(txtEne_05.Text) Then
            MsgBox("O campo ""MWh 5º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_05.Select()
        ElseIf Not IsNumeric(txtEne_06.Text) Then
            MsgBox("O campo ""MWh 6º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_06.Select()
        ElseIf Not IsNumeric(txtEne_07.Text) Then
            MsgBox("O campo ""MWh 7º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_07.Select()
        ElseIf Not IsNumeric(txtEne_08.Text) Then
            MsgBox("O campo ""MWh 8º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_08.Select()
        ElseIf Not IsNumeric(txtEne_09.Text) Then
            MsgBox("O campo ""MWh 9º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_09.Select()
        ElseIf Not IsNumeric(txtEne_10.Text) Then
            MsgBox("O campo ""MWh 10º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_10.Select()
        ElseIf Not IsNumeric(txtEne_11.Text) Then
            MsgBox("O campo ""MWh 11º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_11.Select()
        ElseIf Not IsNumeric(txtEne_12.Text) Then
            MsgBox("O campo ""MWh 12º Período:"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_12.Select()
        Else   'Se estiver tudo OK, salva o registro...
            Salvar()
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' Passes the name "Localizar", matching this form's public method that loads a record by
        ' id.
        PesquisarEnergiaPassante(Me, "Localizar", "")
    End Sub

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub
#End Region

#Region "Localizar"
    ''' <summary>
    ''' Clears the form first, so a missing row leaves every box empty, including txtId. The next
    ''' save then inserts instead of updating.
    ''' </summary>
    Public Sub Localizar(pId As Integer)
        Dim Sql As String = ""
        Dim Rst As New ADODB.Recordset

        Form_Clear(Me)
        Sql = "SELECT `cod_id`, `dist`, `id_tsubgrp_pri`, `sub_grp_pri`, `ds_tsubgrp_pri`, `id_tsubgrp_sec`, `sub_grp_sec`, `ds_tsubgrp_sec`, `ene_01`, `ene_02`, `ene_03`, `ene_04`, `ene_05`, `ene_06`, `ene_07`, `ene_08`, `ene_09`, `ene_10`, `ene_11`, `ene_12`, `descr`  "
        Sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & "." & tabela & " "
        Sql += "WHERE `id` = " & pId & " "

        If Query_Consult(Sql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                ' Ids are shown zero-padded to five digits, e.g. 42 becomes "00042". Salvar and
                ' Excluir later concatenate this text back into SQL.
                txtId.Text = Format(pId, "00000")
                txtCod_id.Text = Rst.Fields("cod_id").Value.ToString()
                txtDist.Text = Rst.Fields("dist").Value.ToString()
                txtId_tsubgrp1.Text = Format(Rst.Fields("id_tsubgrp_pri").Value, "00000")
                txtSub_grp1.Text = Rst.Fields("sub_grp_pri").Value.ToString()
                txtDs_tsubgrp1.Text = Rst.Fields("ds_tsubgrp_pri").Value.ToString()
                txtId_tsubgrp2.Text = Format(Rst.Fields("id_tsubgrp_sec").Value, "00000")
                txtSub_grp2.Text = Rst.Fields("sub_grp_sec").Value.ToString()
                txtDs_tsubgrp2.Text = Rst.Fields("ds_tsubgrp_sec").Value.ToString()
                ' Energy values are assigned without ToString and rely on Visual Basic's implicit
                ' conversion of the field value to String.
                txtEne_01.Text = Rst.Fields("ene_01").Value
                txtEne_02.Text = Rst.Fields("ene_02").Value
                txtEne_03.Text = Rst.Fields("ene_03").Value
                txtEne_04.Text = Rst.Fields("ene_04").Value
                txtEne_05.Text = Rst.Fields("ene_05").Value
                txtEne_06.Text = Rst.Fields("ene_06").Value
                txtEne_07.Text = Rst.Fields("ene_07").Value
                txtEne_08.Text = Rst.Fields("ene_08").Value
                txtEne_09.Text = Rst.Fields("ene_09").Value
                txtEne_10.Text = Rst.Fields("ene_10").Value
                txtEne_11.Text = Rst.Fields("ene_11").Value
                txtEne_12.Text = Rst.Fields("ene_12").Value
                txtDescr.Text = Rst.Fields("descr").Value.ToString()
            Else
                MsgBox("Registro não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        ' Focus returns to the set code whether or not the record was found.
        txtCod_id.Select()
        txtCod_id.SelectAll()
    End Sub

    ''' <summary>
    ''' Fills the primary subgroup boxes from tsubgrp. The id goes into txtId_tsubgrp1 padded (7
    ''' becomes "00007"), tsubgrp's cod_id goes into txtSub_grp1 and descr goes into txtDs_tsubgrp1.
    ''' The boxes are cleared first, so a subgroup that is not found leaves them empty, and Salvar
    ''' then stops at the subgroup check.
    ''' </summary>
    Public Sub LocalizarSubgrupoPrimario(pIdSubgrupo As Integer)
        Dim Sql As String = ""
        Dim Rst As New ADODB.Recordset

        txtId_tsubgrp1.Clear()
        txtSub_grp1.Clear()
        txtDs_tsubgrp1.Clear()

        Sql = "SELECT `cod_id`, `descr` "
        Sql += "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsubgrp` "
        Sql += "WHERE `id` = " & pIdSubgrupo & " "

        If Query_Consult(Sql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtId_tsubgrp1.Text = Format(pIdSubgrupo, "00000")
                txtSub_grp1.Text = Rst.Fields("cod_id").Value.ToString()
                txtDs_tsubgrp1.Text = Rst.Fields("descr").Value.ToString()
            Else
                MsgBox("Subgrupo não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_tsubgrp1.Select()
        txtId_tsubgrp1.SelectAll()
    End Sub

    ''' <summary>
    ''' Same lookup as the primary one, against the same tsubgrp table, but it writes to the
    ''' secondary boxes.
    ''' </summary>
    Public Sub LocalizarSubgrupoSecundario(pIdSubgrupo As Integer)
        Dim Sql As String = ""
        Dim Rst As New ADODB.Recordset

        txtId_tsubgrp2.Clear()
        txtSub_grp2.Clear()
        txtDs_tsubgrp2.Clear()

        Sql = "SELECT `cod_id`, `descr` "
        Sql += "FROM " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsubgrp` "
        Sql += "WHERE `id` = " & pIdSubgrupo & " "

        If Query_Consult(Sql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtId_tsubgrp2.Text = Format(pIdSubgrupo, "00000")
                txtSub_grp2.Text = Rst.Fields("cod_id").Value.ToString()
                txtDs_tsubgrp2.Text = Rst.Fields("descr").Value.ToString()
            Else
                MsgBox("Subgrupo não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_tsubgrp2.Select()
        txtId_tsubgrp2.SelectAll()
    End Sub
#End Region

#Region "Excluir"
    Private Sub Excluir()
        Dim Sql As String
        Dim Afetadas As Integer = 0

        ' Runs only when txtId holds an id, that is, after a record was loaded or saved. The id
        ' text, e.g. "00042", goes straight into the WHERE clause.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Sql = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text
                Execute(Sql, True, True, Afetadas)
                ' The form is cleared after the delete is executed, so txtId is emptied and a
                ' following save inserts.
                Form_Clear(Me)
                txtDist.Select()
            End If
        End If
    End Sub
#End Region

#Region "Salvar"
    ''' <summary>
    ''' Builds a single SET list used by both statements, since MySQL accepts INSERT ... SET with
    ''' the same column = value form as UPDATE.
    ''' </summary>
    Private Sub Salvar()
        Dim Sql As String = ""
        Dim Afetadas As Integer = 0
        ' Insert versus update is decided only by whether txtId is empty.
        Dim Inserindo As Boolean = (txtId.Text = "")

        If Inserindo Then
            Sql = "INSERT INTO " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        Else
            Sql = "UPDATE " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        End If
        Sql += "`cod_id` = '" & Set_String_MySql(txtCod_id.Text, False) & "', "
        Sql += "`dist` = '" & Set_String_MySql(txtDist.Text, False) & "', "
        ' Val turns the padded subgroup id back into a number, e.g. "00042" gives 42.
        Sql += "`id_tsubgrp_pri` = " & Val(txtId_tsubgrp1.Text) & ", "
        Sql += "`sub_grp_pri` = '" & Set_String_MySql(txtSub_grp1.Text, False) & "', "
        Sql += "`ds_tsubgrp_pri` = '" & Set_String_MySql(txtDs_tsubgrp1.Text, False) & "', "
        Sql += "`id_tsubgrp_sec` = " & Val(txtId_tsubgrp2.Text) & ", "
        Sql += "`sub_grp_sec` = '" & Set_String_MySql(txtSub_grp2.Text, False) & "', "
        Sql += "`ds_tsubgrp_sec` = '" & Set_String_MySql(txtDs_tsubgrp2.Text, False) & "', "
        Sql += "`ene_01` = " & Set_Double_MySql(txtEne_01.Text) & ", "
        Sql += "`ene_02` = " & Set_Double_MySql(txtEne_02.Text) & ", "
        Sql += "`ene_03` = " & Set_Double_MySql(txtEne_03.Text) & ", "
        Sql += "`ene_04` = " & Set_Double_MySql(txtEne_04.Text) & ", "
        Sql += "`ene_05` = " & Set_Double_MySql(txtEne_05.Text) & ", "
        Sql += "`ene_06` = " & Set_Double_MySql(txtEne_06.Text) & ", "
        Sql += "`ene_07` = " & Set_Double_MySql(txtEne_07.Text) & ", "
        Sql += "`ene_08` = " & Set_Double_MySql(txtEne_08.Text) & ", "
        Sql += "`ene_09` = " & Set_Double_MySql(txtEne_09.Text) & ", "
        Sql += "`ene_10` = " & Set_Double_MySql(txtEne_10.Text) & ", "
        Sql += "`ene_11` = " & Set_Double_MySql(txtEne_11.Text) & ", "
        Sql += "`ene_12` = " & Set_Double_MySql(txtEne_12.Text) & ", "
        ' The description is the only field passed to Set_String_MySql with True.
        Sql += "`descr` = '" & Set_String_MySql(txtDescr.Text, True) & "' "

        If Not Inserindo Then
            ' Only updates get a WHERE. txtId text such as "00042" gives WHERE `id` = 00042, which
            ' MySQL reads as 42.
            Sql += "WHERE `id` = " & txtId.Text & " "
        End If
        If Execute(Sql, True, True, Afetadas) = True Then
            ' After an insert, the new id is put into txtId, so later saves from this form update
            ' that row instead of inserting another one.
            If Inserindo Then
                txtId.Text = Format(Get_Last_Insert_ID(tabela, ""), "00000")
            End If
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information)
        End If
    End Sub
#End Region

#Region "Validação dos Campos"
    ''' <summary>
    ''' Filters keystrokes in all twelve energy boxes through SomenteDouble. Salvar still checks
    ''' them with IsNumeric, which also covers text that reached a box without typing.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles txtEne_01.KeyPress, txtEne_02.KeyPress, txtEne_03.KeyPress, txtEne_04.KeyPress, txtEne_05.KeyPress, _
                txtEne_06.KeyPress, txtEne_07.KeyPress, txtEne_08.KeyPress, txtEne_09.KeyPress, txtEne_10.KeyPress, _
                txtEne_11.KeyPress, txtEne_12.KeyPress

        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' Filters keystrokes in both subgroup id boxes through SomenteInteger, whose result Salvar
    ''' reads with Val.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles txtId_tsubgrp1.KeyPress, txtId_tsubgrp2.KeyPress

        SomenteInteger(e.KeyChar, sender, False)
    End Sub
#End Region

    Private Sub btPesqSubgrupoPrimario_Click(sender As Object, e As EventArgs) Handles btPesqSubgrupoPrimario.Click
        ' Passes the name of this form's public LocalizarSubgrupoPrimario, which takes the chosen
        ' subgroup id.
        PesquisarSubgrupo(Me, "LocalizarSubgrupoPrimario", "")
    End Sub

    Private Sub btLimparSubgrupoPrimario_Click(sender As Object, e As EventArgs) Handles btLimparSubgrupoPrimario.Click
        ' Empties all three primary subgroup boxes together, so the id, code and description stay
        ' consistent. Salvar will then refuse to save until a subgroup is chosen again.
        txtId_tsubgrp1.Clear()
        txtSub_grp1.Clear()
        txtDs_tsubgrp1.Clear()
    End Sub

    Private Sub btPesqSubgrupoSecundario_Click(sender As Object, e As EventArgs) Handles btPesqSubgrupoSecundario.Click
        ' Same as the primary search, naming LocalizarSubgrupoSecundario so the chosen id fills
        ' the secondary boxes.
        PesquisarSubgrupo(Me, "LocalizarSubgrupoSecundario", "")
    End Sub

    Private Sub btLimparSubgrupoSecundario_Click(sender As Object, e As EventArgs) Handles btLimparSubgrupoSecundario.Click
        ' Clears the secondary subgroup boxes together. Salvar stops at the secondary subgroup
        ' check until one is chosen again.
        txtId_tsubgrp2.Clear()
        txtSub_grp2.Clear()
        txtDs_tsubgrp2.Clear()
    End Sub
End Class
