' Maintains rows of the `bay` table in the BD_Bdgd MySQL schema through a Windows form, with
' lookup by code, insert or update, and delete. Three related records (from `tsubgrp`, `tpos` and
' `sub`) are each picked into an id/code/description triple of text boxes, and Salvar copies all
' three triples into the bay row. Search dialogs are opened through the Pesquisar* helpers, which
' receive this form and the name of the public Localizar method that matches, while Enter in a
' code box calls that method directly. txtId is the shared state: empty means the next save
' inserts, and filled means save updates and Excluir deletes that row.
Imports Falcon_Sup

Public Class frmCadastroBay
    ''' <summary>
    ''' Table name used by Localizar, Salvar, Excluir and Get_Last_Insert_ID, always qualified with
    ''' the BD_Bdgd schema.
    ''' </summary>
    Dim tabela As String = "bay"

    ''' <summary>
    ''' Fecha o formulário.
    ''' </summary>
    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    Private Sub btLocalizaSubgrupo_Click(sender As Object, e As EventArgs) Handles btLocalizaSubgrupo.Click
        ' The empty third argument and the callback name are passed as they stand; the dialog is
        ' expected to call LocalizarSubgrupo by that name.
        PesquisarSubgrupo1(Me, "LocalizarSubgrupo", "")
    End Sub

    ''' <summary>
    ''' The method name is passed as a string to PesquisarSubgrupo1, so a rename must be made in
    ''' both places. When no row matches, the id and description are cleared and only the typed
    ''' code remains.
    ''' </summary>
    Public Sub LocalizarSubgrupo(idCodigo As String)
        Dim SQL As String
        Dim mrs As New ADODB.Recordset
        ' Backslashes are doubled, then single quotes are doubled, so a code typed as a'b\c is
        ' sent as 'a''b\\c' and cannot end the string literal early.
        SQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsubgrp` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        ' If the query itself fails, the three subgroup boxes are left exactly as they were.
        If Clas_MySQL.Query_Consult(SQL, mrs, True, True) Then
            If mrs.RecordCount > 0 Then
                txtIdTsubgrp.Text = Clas_Main.Set_String_MySql(mrs.Fields("id").Value, False)
                txtCodIdTsubgrp.Text = Clas_Main.ValidarCampo(mrs.Fields("cod_id"), "")
                txtDescrTsubgrp.Text = Clas_Main.ValidarCampo(mrs.Fields("descr"), "")
            Else
                txtIdTsubgrp.Clear()
                txtDescrTsubgrp.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaPosse_Click(sender As Object, e As EventArgs) Handles btLocalizaPosse.Click
        PesquisarPosse(Me, "LocalizarPosse", "")
    End Sub

    ''' <summary>
    ''' Same pattern as LocalizarSubgrupo, against the `tpos` table in the BD_Dda_Nss schema,
    ''' filling the possession triple; the name is passed as a string to PesquisarPosse.
    ''' </summary>
    Public Sub LocalizarPosse(idCodigo As String)
        Dim SQL As String
        Dim mrs As New ADODB.Recordset
        SQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tpos` where `cod_id`= '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Clas_MySQL.Query_Consult(SQL, mrs, True, True) Then
            If mrs.RecordCount > 0 Then
                txtIdTpos.Text = Clas_Main.Set_String_MySql(mrs.Fields("id").Value, False)
                txtCodIdTpos.Text = Clas_Main.ValidarCampo(mrs.Fields("cod_id"), "")
                txtDescrTpos.Text = Clas_Main.ValidarCampo(mrs.Fields("descr"), "")

            Else
                txtIdTpos.Clear()
                txtDescrTpos.Clear()
            End If
        End If
    End Sub

    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click
        PesquisarSubestacao(Me, "LocalizarSubestacao", "")
    End Sub

    ''' <summary>
    ''' Unlike the other two lookups, this reads `sub` from the BD_Bdgd schema, the same schema as
    ''' the bay table, and takes the description from `nom`.
    ''' </summary>
    Public Sub LocalizarSubestacao(idCodigo As String)
        Dim SQL As String
        Dim mrs As New ADODB.Recordset
        SQL = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Clas_MySQL.Query_Consult(SQL, mrs, True, True) Then
            If mrs.RecordCount > 0 Then
                txtIdSub.Text = Clas_Main.Set_String_MySql(mrs.Fields("id").Value, False)
                txtCodIdSub.Text = Clas_Main.ValidarCampo(mrs.Fields("cod_id"), "")
                txtNomSub.Text = Clas_Main.ValidarCampo(mrs.Fields("nom"), "")
            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    Private Sub Excluir()
        ' Only a record that was loaded by Localizar or saved by Salvar has an id, so nothing
        ' happens on a new, unsaved form.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = vbYes Then
                ' The id is inserted unquoted; a zero-padded value such as 00042 from Localizar is
                ' still read by MySQL as the number 42.
                Dim SQL As String = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text
                Clas_MySQL.Execute(SQL, True, True, 0)
                ' The form is cleared after Execute whatever it returns, so txtId is empty and the
                ' next save will insert.
                Mod_Head.Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        PesquisarBay(Me, "Localizar", "")
    End Sub

    ''' <summary>
    ''' Loads one bay by its code into every field, including the stored copies of the three related
    ''' triples rather than fresh lookups.
    ''' </summary>
    Public Sub Localizar(idcodigo As String)
        Dim SQL As String
        Dim mrs As New ADODB.Recordset
        SQL = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        ' Clearing before the query means that a code with no match leaves an empty form, with
        ' txtId empty, ready for a new record.
        Mod_Head.Form_Clear(Me)

        If Clas_MySQL.Query_Consult(SQL, mrs, True, True) Then
            If mrs.RecordCount > 0 Then
                ' Padding to five digits turns id 42 into 00042; Salvar and Excluir reuse this
                ' text directly in their WHERE clauses.
                txtId.Text = Format(mrs.Fields("id").Value, "00000")
                txtCod_id.Text = Clas_Main.ValidarCampo(mrs.Fields("cod_id"), "")
                txtDist.Text = Clas_Main.ValidarCampo(mrs.Fields("dist"), "")
                txtIdTsubgrp.Text = Clas_Main.ValidarCampo(mrs.Fields("id_tsubgrp"), "")
                ' The stored columns sub_grp, pos and sub hold the related codes, while id_* and
                ' ds_* hold their ids and descriptions.
                txtCodIdTsubgrp.Text = Clas_Main.ValidarCampo(mrs.Fields("sub_grp"), "")
                txtDescrTsubgrp.Text = Clas_Main.ValidarCampo(mrs.Fields("ds_tsubgrp"), "")
                txtIdTpos.Text = Clas_Main.ValidarCampo(mrs.Fields("id_tpos"), "")
                txtCodIdTpos.Text = Clas_Main.ValidarCampo(mrs.Fields("pos"), "")
                txtDescrTpos.Text = Clas_Main.ValidarCampo(mrs.Fields("ds_tpos"), "")
                txtIdSub.Text = Clas_Main.ValidarCampo(mrs.Fields("id_sub"), "")
                txtCodIdSub.Text = Clas_Main.ValidarCampo(mrs.Fields("sub"), "")
                txtNomSub.Text = Clas_Main.ValidarCampo(mrs.Fields("ds_sub"), "")
                txtDescr.Text = Clas_Main.ValidarCampo(mrs.Fields("descr"), "")
            End If
        End If
    End Sub


    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    ''' <summary>
    ''' Validates the required fields, then builds one INSERT ... SET or UPDATE ... SET statement
    ''' with the same column list for both.
    ''' </summary>
    Private Sub Salvar()

        ' testa campos obrigatórios
        Dim txtControls(4) As Control
        ' The array bound 4 gives five slots (0 to 4); adding a required field means raising the
        ' bound as well as assigning the new slot.
        txtControls(0) = txtCod_id
        txtControls(1) = txtDist
        txtControls(2) = txtCodIdTsubgrp

        txtControls(3) = txtCodIdTpos
        txtControls(4) = txtCodIdSub

        ' A non-empty message from TestarCampos stops the save completely, and no SQL is built.
        Dim vMsg As String = Clas_Main.TestarCampos(txtControls)
        If vMsg.Length > 0 Then
            MsgBox(vMsg, vbExclamation, "Atenção")
        Else
            Dim SQL As String
            SQL = "insert into " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "

            ' A filled txtId switches the statement to an update of that row; the SET list that
            ' follows is shared by both forms.
            If txtId.Text.Length > 0 Then
                SQL = "update " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
            End If

            SQL = SQL & "cod_id='" & Clas_Main.Set_String_MySql(txtCod_id.Text, True) & "',"
            SQL = SQL & "dist='" & Clas_Main.Set_String_MySql(txtDist.Text, True) & "',"
            ' The id columns are written unquoted through Set_Double_MySql, while codes and
            ' descriptions go through Set_String_MySql inside quotes.
            SQL = SQL & "id_tsubgrp=" & Clas_Main.Set_Double_MySql(txtIdTsubgrp.Text) & ","
            SQL = SQL & "sub_grp='" & Clas_Main.Set_String_MySql(txtCodIdTsubgrp.Text, True) & "',"
            SQL = SQL & "ds_tsubgrp='" & Clas_Main.Set_String_MySql(txtDescrTsubgrp.Text, True) & "',"
            SQL = SQL & "id_tpos=" & Clas_Main.Set_Double_MySql(txtIdTpos.Text) & ","
            SQL = SQL & "pos='" & Clas_Main.Set_String_MySql(txtCodIdTpos.Text, True) & "',"
            SQL = SQL & "ds_tpos='" & Clas_Main.Set_String_MySql(txtDescrTpos.Text, True) & "',"
            SQL = SQL & "id_sub=" & Clas_Main.Set_Double_MySql(txtIdSub.Text) & ","
            SQL = SQL & "sub='" & Clas_Main.Set_String_MySql(txtCodIdSub.Text, True) & "',"
            SQL = SQL & "ds_sub='" & Clas_Main.Set_String_MySql(txtNomSub.Text, True) & "',"
            ' descr is the last column and has no trailing comma; any column added later needs the
            ' comma moved.
            SQL = SQL & "descr='" & Clas_Main.Set_String_MySql(txtDescr.Text, True) & "'"

            If txtId.Text.Length > 0 Then
                SQL = SQL & " where `id`=" & txtId.Text
            End If
            If Clas_MySQL.Execute(SQL, True, True, 0) Then
                If txtId.Text.Length = 0 Then
                    ' After an insert, the new id is stored in txtId so that a second save on the
                    ' same form updates this row instead of inserting a copy.
                    txtId.Text = Mod_Hand.Get_Last_Insert_ID(tabela, "")
                End If
                MsgBox("Registro salvo com sucesso.", vbInformation, "Salvo.")
            End If
        End If
    End Sub

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' Clears txtId together with the other fields, so the next save inserts.
        Mod_Head.Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        ' F3 opens the search dialog, and Enter looks up the typed code directly. SuppressKeyPress
        ' stops the key from reaching the text box.
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarBay(Me, "Localizar", "")
        End If

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If Not txtCod_id.Text = "" Then Localizar(txtCod_id.Text)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the code too leaves a required field empty, so Salvar refuses to save until a
    ''' subgroup is picked again.
    ''' </summary>
    Private Sub btLimparSubgrupo_Click(sender As Object, e As EventArgs) Handles btLimparSubgrupo.Click
        txtIdTsubgrp.Clear()
        txtCodIdTsubgrp.Clear()
        txtDescrTsubgrp.Clear()
        txtCodIdTsubgrp.Focus()
    End Sub

    Private Sub btLimparPosse_Click(sender As Object, e As EventArgs) Handles btLimparPosse.Click
        txtIdTpos.Clear()
        txtCodIdTpos.Clear()
        txtDescrTpos.Clear()
        txtCodIdTpos.Focus()
    End Sub

    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub

    ''' <summary>
    ''' Same F3/Enter pattern as the bay code box; an empty code is ignored, so it never queries for
    ''' an empty `cod_id`.
    ''' </summary>
    Private Sub txtCodIdTsubgrp_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsubgrp.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubgrupo1(Me, "LocalizarSubgrupo", "")
        End If

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If Not txtCodIdTsubgrp.Text = "" Then LocalizarSubgrupo(txtCodIdTsubgrp.Text)
        End If
    End Sub

    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTpos.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPosse(Me, "LocalizarPosse", "")
        End If

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If Not txtCodIdTpos.Text = "" Then LocalizarPosse(txtCodIdTpos.Text)
        End If
    End Sub

    Private Sub txtCodIdSub_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            If Not txtCodIdSub.Text = "" Then LocalizarSubestacao(txtCodIdSub.Text)
        End If
    End Sub

    Private Sub frmCadastroBay_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Ctrl+N, S, L and E go through PerformClick, so a shortcut runs exactly the same handler
        ' as clicking the button.
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    e.SuppressKeyPress = True
                    btNovo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    btPesquisar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
            End Select
        Else
            ' Escape without Ctrl closes the form through the Fechar button.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select


        End If

    End Sub

    Private Sub frmCadastroBay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form borrows its owner's icon, so it must be shown with an owner; with none, Owner
        ' is Nothing and Load throws.
        Me.Icon = Me.Owner.Icon
    End Sub
End Class
