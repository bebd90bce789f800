' Provides a Windows Forms screen that creates, loads, updates and deletes one row of the `be`
' table in the Integracao.BD_Bdgd database, holding a code, a distributor, a subgroup, an energy
' origin, twelve MWh values and a description. The hidden-key field txtId decides the save path:
' when it is empty, Salvar builds an INSERT, and when it is filled it builds an UPDATE, so
' clearing the form switches to insert mode. The search helpers receive the form and the name of
' one of its public Localizar methods, which then fill the fields. The subgroup and origin lookups
' read the `tsubgrp` and `torgener` tables in BD_Dda_Nss and copy their code and description into
' this record.
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Public Class frmCadastroBalancoEnergia

    ''' <summary>
    ''' Table name used by every SELECT, INSERT, UPDATE and DELETE here, and passed to
    ''' Get_Last_Insert_ID after an insert.
    ''' </summary>
    Private tabela As String = "be"

    'FUNCOES PADROES
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        'Limpar Formulário
        Call Form_Clear(Me)

        'Posicionar cursor no primeiro campo
        txtDist.Select()
    End Sub
    ''' <summary>
    ''' Validates fields top to bottom and stops at the first failure, focusing that box, so only
    ''' one message is shown per click.
    ''' </summary>
    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        ' Trim makes a value of only spaces count as empty.
        If Trim(txtCod_id.Text) = "" Then
            MsgBox("O campo ""Código"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtCod_id.Select()
            Exit Sub
        End If

        If Trim(txtDist.Text) = "" Then
            MsgBox("O campo ""Código da Distribuidora"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtDist.Select()
            Exit Sub
        End If

        If Trim(txtId_tsubgrp.Text) = "" Then
            MsgBox("O campo ""Subgrupo"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tsubgrp.Select()
            Exit Sub
        End If

        If Trim(txtId_torgener.Text) = "" Then
            MsgBox("O campo ""Origem da Energia"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_torgener.Select()
            Exit Sub
        End If

        ' IsNumeric returns False for an empty box, so every one of the twelve MWh fields must
        ' hold a number; this is what lets Salvar call CDbl on them without a conversion error.
        If Not IsNumeric(txtEne_01.Text) Then
            MsgBox("O campo ""MWh 1º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_01.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_02.Text) Then
            MsgBox("O campo ""MWh 2º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_02.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_03.Text) Then
            MsgBox("O campo ""MWh 3º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_03.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_04.Text) Then
            MsgBox("O campo ""MWh 4º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_04.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_05.Text) Then
            MsgBox("O campo ""MWh 5º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_05.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_06.Text) Then
            MsgBox("O campo ""MWh 6º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_06.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_07.Text) Then
            MsgBox("O campo ""MWh 7º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_07.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_08.Text) Then
            MsgBox("O campo ""MWh 8º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_08.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_09.Text) Then
            MsgBox("O campo ""MWh 9º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_09.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_10.Text) Then
            MsgBox("O campo ""MWh 10º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_10.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_11.Text) Then
            MsgBox("O campo ""MWh 11º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_11.Select()
            Exit Sub
        End If

        If Not IsNumeric(txtEne_12.Text) Then
            MsgBox("O campo ""MWh 12º Período"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtEne_12.Select()
            Exit Sub
        End If

        'Só vai salvar caso a validação acima for atendida
        Salvar()
    End Sub
    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Call Excluir()
    End Sub
    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' The text "Localizar" is the exact name of this form's public Localizar method; both must
        ' keep the same name.
        Call PesquisarBalancoEnergia(Me, "Localizar", "")
    End Sub
    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub
    'FIM DAS FUNCOES PADROES

    Public Sub Localizar(ByVal pId As Integer)

        ' Loads the record with the given id into the form. Form_Clear runs first, so when no row
        ' matches, the form stays empty with txtId blank and the next save becomes an INSERT.
        Dim lSql As String = ""

        Dim lRst As New ADODB.Recordset

        'limpar formulario
        Call Form_Clear(Me)

        lSql = "SELECT `cod_id`, `dist`, `id_tsubgrp`, `sub_grp`, `ds_tsubgrp`, `id_torgener`, `org_ener`, `ds_torgener`, `ene_01`, `ene_02`, `ene_03`, `ene_04`, `ene_05`, `ene_06`, `ene_07`, `ene_08`, `ene_09`, `ene_10`, `ene_11`, `ene_12`, `descr`  "
        lSql &= "FROM " & Integracao.BD_Bdgd & "." & tabela & " "
        ' pId is an Integer, so only a number can enter the WHERE clause here.
        lSql &= "WHERE `id` = " & pId & " "

        If Query_Consult(lSql, lRst, True, True) Then

            If lRst.RecordCount > 0 Then
                ' The key is shown zero-padded to five digits, e.g. 42 becomes "00042"; Salvar
                ' reads it back into the UPDATE's WHERE, where the leading zeros still compare as
                ' 42.
                txtId.Text = Format(pId, "00000")
                txtCod_id.Text = lRst.Fields("cod_id").Value.ToString
                txtDist.Text = lRst.Fields("dist").Value.ToString
                txtId_tsubgrp.Text = Format(lRst.Fields("id_tsubgrp").Value, "00000")
                txtSub_grp.Text = lRst.Fields("sub_grp").Value.ToString
                txtDs_tsubgrp.Text = lRst.Fields("ds_tsubgrp").Value.ToString
                txtId_torgener.Text = Format(lRst.Fields("id_torgener").Value, "00000")
                txtOrg_ener.Text = lRst.Fields("org_ener").Value.ToString
                txtDs_torgener.Text = lRst.Fields("ds_torgener").Value.ToString
                ' The twelve MWh values are assigned without ToString and converted implicitly to
                ' text, unlike the other columns.
                txtEne_01.Text = lRst.Fields("ene_01").Value
                txtEne_02.Text = lRst.Fields("ene_02").Value
                txtEne_03.Text = lRst.Fields("ene_03").Value
                txtEne_04.Text = lRst.Fields("ene_04").Value
                txtEne_05.Text = lRst.Fields("ene_05").Value
                txtEne_06.Text = lRst.Fields("ene_06").Value
                txtEne_07.Text = lRst.Fields("ene_07").Value
                txtEne_08.Text = lRst.Fields("ene_08").Value
                txtEne_09.Text = lRst.Fields("ene_09").Value
                txtEne_10.Text = lRst.Fields("ene_10").Value
                txtEne_11.Text = lRst.Fields("ene_11").Value
                txtEne_12.Text = lRst.Fields("ene_12").Value
                txtDescr.Text = lRst.Fields("descr").Value.ToString
            Else
                MsgBox("Registro não encontrado!", MsgBoxStyle.Exclamation)
            End If

        End If

        'Ajustes de foco
        txtCod_id.Select()
        ' Leaves the code field focused and highlighted so the user can overwrite it at once.
        txtCod_id.SelectAll()

    End Sub
    Public Sub LocalizarSubgrupo(ByVal pIdSubgrupo As Integer)

        ' Fills the three subgroup boxes from `tsubgrp`, storing that table's `cod_id` as sub_grp
        ' and its `descr` as ds_tsubgrp. The boxes are cleared first, so a missing id leaves
        ' txtId_tsubgrp empty and save validation then blocks until a valid subgroup is chosen.
        Dim lSql As String = ""

        Dim lRst As New ADODB.Recordset

        txtId_tsubgrp.Clear()
        txtSub_grp.Clear()
        txtDs_tsubgrp.Clear()

        lSql = "SELECT `cod_id`, `descr` "
        lSql &= "FROM " & Integracao.BD_Dda_Nss & ".`tsubgrp` "
        lSql &= "WHERE `id` = " & pIdSubgrupo & " "

        If Query_Consult(lSql, lRst, True, True) Then

            If lRst.RecordCount > 0 Then
                txtId_tsubgrp.Text = Format(pIdSubgrupo, "00000")
                txtSub_grp.Text = lRst.Fields("cod_id").Value.ToString
                txtDs_tsubgrp.Text = lRst.Fields("descr").Value.ToString
            Else
                MsgBox("Subgrupo não encontrado!", MsgBoxStyle.Exclamation)
            End If

        End If

        'Ajustes de foco
        txtId_tsubgrp.Select()
        txtId_tsubgrp.SelectAll()

    End Sub
    Public Sub LocalizarOrigemEnergia(ByVal pIdOrigemEnergia As Integer)

        ' Same pattern as LocalizarSubgrupo for the energy origin, reading `torgener` into the
        ' three origin boxes.
        Dim lSql As String = ""

        Dim lRst As New ADODB.Recordset

        txtId_torgener.Clear()
        txtOrg_ener.Clear()
        txtDs_torgener.Clear()

        lSql = "SELECT `cod_id`, `descr` "
        lSql &= "FROM " & Integracao.BD_Dda_Nss & ".`torgener` "
        lSql &= "WHERE `id` = " & pIdOrigemEnergia & " "

        If Query_Consult(lSql, lRst, True, True) Then

            If lRst.RecordCount > 0 Then
                txtId_torgener.Text = Format(pIdOrigemEnergia, "00000")
                txtOrg_ener.Text = lRst.Fields("cod_id").Value.ToString
                txtDs_torgener.Text = lRst.Fields("descr").Value.ToString
            Else
                MsgBox("Origem da Energia não encontrada!", MsgBoxStyle.Exclamation)
            End If

        End If

        'Ajustes de foco
        txtId_torgener.Select()
        txtId_torgener.SelectAll()

    End Sub

    Private Sub Excluir()
        'Verifica se há um ID selecionado
        If txtId.Text.Length <= 0 Then
            Exit Sub
        End If

        'Confere da exclusão do registro
        If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            ' Any answer other than Yes, including closing the box, cancels the delete.
            Exit Sub
        End If

        'Prepara instrução SQL
        Dim lSql As String = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text

        'Executa instrução SQL
        Execute(lSql, True, True, 0)

        'Limpar formulário
        Call Form_Clear(Me)

        'Posicionar cursor no primeiro campo
        txtDist.Select()
    End Sub
    Private Sub Salvar()
        Dim lSql As String = ""

        ' Insert versus update is decided only by whether txtId is empty; after a successful
        ' insert txtId is filled, so a second click on Salvar updates the same row instead of
        ' inserting a duplicate.
        Dim lNovo As Boolean = txtId.Text = ""

        If lNovo Then
            ' Both statements share the SET col = value list below, which MySQL accepts for INSERT
            ' as well as UPDATE.
            lSql = "INSERT INTO " & Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        Else
            lSql = "UPDATE " & Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        End If

        lSql &= "`cod_id` = '" & Set_String_MySql(txtCod_id.Text, False) & "', "
        lSql &= "`dist` = '" & Set_String_MySql(txtDist.Text, False) & "', "
        ' Val reads the zero-padded lookup id as a number, e.g. "00007" gives 7; an empty box
        ' would give 0, but validation rejects that case first.
        lSql &= "`id_tsubgrp` = " & Val(txtId_tsubgrp.Text) & ", "
        lSql &= "`sub_grp` = '" & Set_String_MySql(txtSub_grp.Text, False) & "', "
        lSql &= "`ds_tsubgrp` = '" & Set_String_MySql(txtDs_tsubgrp.Text, False) & "', "
        lSql &= "`id_torgener` = " & Val(txtId_torgener.Text) & ", "
        lSql &= "`org_ener` = '" & Set_String_MySql(txtOrg_ener.Text, False) & "', "
        lSql &= "`ds_torgener` = '" & Set_String_MySql(txtDs_torgener.Text, False) & "', "
        ' CDbl turns the text into a Double after IsNumeric passed, and Set_Double_MySql writes it
        ' into the statement.
        lSql &= "`ene_01` = " & Set_Double_MySql(CDbl(txtEne_01.Text)) & ", "
        lSql &= "`ene_02` = " & Set_Double_MySql(CDbl(txtEne_02.Text)) & ", "
        lSql &= "`ene_03` = " & Set_Double_MySql(CDbl(txtEne_03.Text)) & ", "
        lSql &= "`ene_04` = " & Set_Double_MySql(CDbl(txtEne_04.Text)) & ", "
        lSql &= "`ene_05` = " & Set_Double_MySql(CDbl(txtEne_05.Text)) & ", "
        lSql &= "`ene_06` = " & Set_Double_MySql(CDbl(txtEne_06.Text)) & ", "
        lSql &= "`ene_07` = " & Set_Double_MySql(CDbl(txtEne_07.Text)) & ", "
        lSql &= "`ene_08` = " & Set_Double_MySql(CDbl(txtEne_08.Text)) & ", "
        lSql &= "`ene_09` = " & Set_Double_MySql(CDbl(txtEne_09.Text)) & ", "
        lSql &= "`ene_10` = " & Set_Double_MySql(CDbl(txtEne_10.Text)) & ", "
        lSql &= "`ene_11` = " & Set_Double_MySql(CDbl(txtEne_11.Text)) & ", "
        lSql &= "`ene_12` = " & Set_Double_MySql(CDbl(txtEne_12.Text)) & ", "
        ' Only this column passes True to Set_String_MySql; all the others pass False. It is also
        ' the last column, so it has no trailing comma.
        lSql &= "`descr` = '" & Set_String_MySql(txtDescr.Text, True) & "' "

        If Not lNovo Then
            ' The WHERE is added only on update; an INSERT has no WHERE.
            lSql &= "WHERE `id` = " & txtId.Text & " "
        End If

        If Execute(lSql, True, True, 0) Then

            If lNovo Then
                ' Runs only when Execute reported success, so a failed insert leaves txtId empty
                ' and the next save tries another insert. The new id is shown with the same
                ' five-digit padding as Localizar uses.
                txtId.Text = Format(Get_Last_Insert_ID(tabela, ""), "00000")
            End If

            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves all twelve MWh boxes and filters keystrokes through SomenteDouble.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEne_01.KeyPress, txtEne_02.KeyPress, txtEne_03.KeyPress, txtEne_04.KeyPress, txtEne_05.KeyPress, txtEne_06.KeyPress, txtEne_07.KeyPress, txtEne_08.KeyPress, txtEne_09.KeyPress, txtEne_10.KeyPress, txtEne_11.KeyPress, txtEne_12.KeyPress
        'somente números
        Call SomenteDouble(e.KeyChar, sender, False)
    End Sub
    Private Sub txtId_tsubgrp_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_tsubgrp.KeyDown
        'localizar subgrupo no BD
        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key stops F3 from reaching the text box before the search opens.
            e.SuppressKeyPress = True
            ' Passes the name of the public LocalizarSubgrupo method; F3 here and Button1 open the
            ' same search.
            Call PesquisarSubgrupo(Me, "LocalizarSubgrupo", "")

        End If
    End Sub
    Private Sub txtId_torgener_KeyDown(sender As Object, e As KeyEventArgs) Handles txtId_torgener.KeyDown
        'localizar origem da energia no BD
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' Passes the name of the public LocalizarOrigemEnergia method; F3 here and Button2
            ' open the same search.
            Call PesquisarOrigemEnergia(Me, "LocalizarOrigemEnergia", "")

        End If
    End Sub
    ''' <summary>
    ''' The two lookup-id boxes accept keystrokes only through SomenteInteger, which fits the Val
    ''' conversion in Salvar.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId_tsubgrp.KeyPress, txtId_torgener.KeyPress
        'somente números
        Call SomenteInteger(e.KeyChar, sender, False)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call PesquisarSubgrupo(Me, "LocalizarSubgrupo", "")
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Clears the subgroup id together with its code and description so they never disagree;
        ' with the id empty, save is blocked until a subgroup is chosen again.
        txtId_tsubgrp.Clear()
        txtSub_grp.Clear()
        txtDs_tsubgrp.Clear()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Call PesquisarOrigemEnergia(Me, "LocalizarOrigemEnergia", "")
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Clears the three origin boxes together, matching the subgroup clear button.
        txtId_torgener.Clear()
        txtOrg_ener.Clear()
        txtDs_torgener.Clear()
    End Sub

    Private Sub frmCadastroBalancoEnergia_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    Private Sub frmCadastroBalancoEnergia_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            ' Ctrl+L opens the same record search as btPesquisar; SuppressKeyPress stops the L
            ' from also being typed into the focused box.
            If e.KeyCode = Keys.L Then
                'CTRL + L
                e.SuppressKeyPress = True
                PesquisarBalancoEnergia(Me, "Localizar", "")
            End If
        End If
    End Sub

End Class
