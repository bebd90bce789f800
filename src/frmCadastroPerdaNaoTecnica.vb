' Maintains rows of one table in the BDGD database through this form. A code typed into txtCod_id
' (Enter) or picked in the search dialog (F3, Ctrl+L) loads a row into the fields. Salvar writes
' the fields back as an insert or an update, and Excluir deletes by id. txtId is the state that
' picks the mode: empty means a new record, filled means the loaded row. A subgroup is looked up
' in another database, and its id, code and description are then stored in the record with the
' twelve ene values.
Imports Falcon_Sup.Clas_MySQL
Imports ADODB
Imports Falcon_Sup
Imports LanvoVex.modPesquisa
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Mod_Head
Imports Falcon_Sup.Mod_Hand

Public Class frmCadastroPerdaNaoTecnica

    ''' <summary>
    ''' Table used by every lookup, insert, update and delete of the main record, and passed to
    ''' Get_Last_Insert_ID after an insert.
    ''' </summary>
    Dim tabela As String = "pnt"

    Private Sub btFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

#Region "Subgrupo Tarifário"

    ''' <summary>
    ''' The search dialog receives the callback's name as a string, so renaming LocalizarSubgrupo
    ''' means changing this string and the one in the F3 handler.
    ''' </summary>
    Private Sub btLocalizaSubgrupo_Click(sender As Object, e As EventArgs) Handles btLocalizaSubgrupo.Click
        PesquisarSubgrupo1(Me, "LocalizarSubgrupo")
    End Sub

    ''' <summary>
    ''' Fills the three subgroup fields from the row whose cod_id equals the given code. Backslashes
    ''' and single quotes are doubled before the code goes inside the quoted literal, so O'B becomes
    ''' 'O''B'. If the query fails, no field changes.
    ''' </summary>
    Sub LocalizarSubgrupo(ByVal idcodigo As String)
        Dim sql As String = "select * from " & Falcon_Sup.Clas_Main.Integracao.BD_Dda_Nss & ".`tsubgrp` " & _
                                       "where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset
        If Clas_MySQL.Query_Consult(sql, rs) Then
            ' When no row matches, the subgroup id and description are cleared and the typed code
            ' stays.
            If rs.RecordCount > 0 Then
                txtIdTsubgrp.Text = Set_String_MySql(rs!id.Value, False)
                txtCodIdTsubgrp.Text = ValidarCampo(rs!cod_id)
                txtDescrTsubgrp.Text = ValidarCampo(rs!descr)
            Else
                txtIdTsubgrp.Clear()
                txtDescrTsubgrp.Clear()
            End If
        End If
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    ''' <summary>
    ''' Acts only when a record is loaded (txtId not empty) and the user answers Yes. The form is
    ''' cleared after Execute whatever it returns, and focus goes back to the code field.
    ''' </summary>
    Private Sub Excluir()
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", vbQuestion + vbYesNo, "Exclusão") = vbYes Then

                ' txtId holds the padded text from Localizar, such as 00042, which MySQL reads as
                ' the number 42 in this comparison.
                Dim sql As String = "DELETE FROM " & Falcon_Sup.Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text
                Clas_MySQL.Execute(sql)
                Form_Clear(Me)
                txtCod_id.Select()

            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' "Localizar" names the method the search dialog calls back, so it must match Localizar
        ' below.
        PesquisarPerdaNaoTecnica(Me, "Localizar")
    End Sub

    Private Sub txtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPerdaNaoTecnica(Me, "Localizar")
        End If
        ' Enter with an empty code does nothing, while F3 opens the search whatever the field
        ' holds.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCod_id.Text <> "" Then Localizar(txtCod_id.Text)
        End If
    End Sub

    ''' <summary>
    ''' Loads one row by its cod_id, escaping the code the same way as LocalizarSubgrupo.
    ''' </summary>
    Sub Localizar(ByVal idcodigo As String)

        Dim sql As String = "select * from " & Falcon_Sup.Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` " & _
                                       "where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        Dim rs As New ADODB.Recordset
        ' The form is reset before the query, so with no matching row none of the row's values are
        ' written.
        Form_Clear(Me)
        If Clas_MySQL.Query_Consult(sql, rs) Then
            If rs.RecordCount > 0 Then
                ' Pads the id to five digits, so 42 shows as 00042. This text is later appended to
                ' the WHERE clauses of update and delete.
                txtId.Text = Format(rs!id.Value, "00000")
                txtCod_id.Text = ValidarCampo(rs!cod_id)
                txtDist.Text = ValidarCampo(rs!dist)
                ' The subgroup id, code and description come from columns copied into this table
                ' when saving, not from a new lookup in the subgroup table.
                txtIdTsubgrp.Text = ValidarCampo(rs!id_tsubgrp)
                txtCodIdTsubgrp.Text = ValidarCampo(rs!sub_grp)
                txtDescrTsubgrp.Text = ValidarCampo(rs!ds_tsubgrp)

                txtEne_01.Text = ValidarCampo(rs!ene_01)
                txtEne_02.Text = ValidarCampo(rs!ene_02)
                txtEne_03.Text = ValidarCampo(rs!ene_03)
                txtEne_04.Text = ValidarCampo(rs!ene_04)
                txtEne_05.Text = ValidarCampo(rs!ene_05)
                txtEne_06.Text = ValidarCampo(rs!ene_06)
                txtEne_07.Text = ValidarCampo(rs!ene_07)
                txtEne_08.Text = ValidarCampo(rs!ene_08)
                txtEne_09.Text = ValidarCampo(rs!ene_09)
                txtEne_10.Text = ValidarCampo(rs!ene_10)
                txtEne_11.Text = ValidarCampo(rs!ene_11)
                txtEne_12.Text = ValidarCampo(rs!ene_12)

                txtDescr.Text = ValidarCampo(rs!descr)
            End If
        End If
    End Sub

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

    ''' <summary>
    ''' The required-field list leaves out the subgroup id and description and txtDescr.
    ''' TestarCampos returns message text, and any non-empty text stops the save before SQL is
    ''' built.
    ''' </summary>
    Private Sub Salvar()
        Dim Controls() As Control = {txtCod_id, _
                                     txtDist, _
                                     txtCodIdTsubgrp, _
                                     txtEne_01, _
                                     txtEne_02, _
                                     txtEne_03, _
                                     txtEne_04, _
                                     txtEne_05, _
                                     txtEne_06, _
                                     txtEne_07, _
                                     txtEne_08, _
                                     txtEne_09, _
                                     txtEne_10, _
                                     txtEne_11, _
                                     txtEne_12}

        Dim validado As String = Falcon_Sup.Clas_Main.TestarCampos(Controls)
        If validado.Length > 0 Then
            MsgBox(validado, vbExclamation, "Atenção")
            Exit Sub
        End If

        ' MySQL accepts INSERT ... SET, which lets insert and update share the column list built
        ' below. Only the WHERE clause added later differs.
        Dim sql As String = "insert into " & Falcon_Sup.Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
        If txtId.Text.Length > 0 Then
            sql = "update " & Falcon_Sup.Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` set "
        End If

        sql &= "cod_id='" & Set_String_MySql(txtCod_id.Text) & "',"
        sql &= "dist='" & Set_String_MySql(txtDist.Text) & "',"

        ' id_tsubgrp is written unquoted as a number, while the subgroup code and description are
        ' quoted strings.
        sql &= "id_tsubgrp=" & Set_Double_MySql(txtIdTsubgrp.Text) & ","
        sql &= "sub_grp='" & Set_String_MySql(txtCodIdTsubgrp.Text) & "',"
        sql &= "ds_tsubgrp='" & Set_String_MySql(txtDescrTsubgrp.Text) & "',"

        sql &= "ene_01=" & Set_Double_MySql(txtEne_01.Text) & ","
        sql &= "ene_02=" & Set_Double_MySql(txtEne_02.Text) & ","
        sql &= "ene_03=" & Set_Double_MySql(txtEne_03.Text) & ","
        sql &= "ene_04=" & Set_Double_MySql(txtEne_04.Text) & ","
        sql &= "ene_05=" & Set_Double_MySql(txtEne_05.Text) & ","
        sql &= "ene_06=" & Set_Double_MySql(txtEne_06.Text) & ","
        sql &= "ene_07=" & Set_Double_MySql(txtEne_07.Text) & ","
        sql &= "ene_08=" & Set_Double_MySql(txtEne_08.Text) & ","
        sql &= "ene_09=" & Set_Double_MySql(txtEne_09.Text) & ","
        sql &= "ene_10=" & Set_Double_MySql(txtEne_10.Text) & ","
        sql &= "ene_11=" & Set_Double_MySql(txtEne_11.Text) & ","
        sql &= "ene_12=" & Set_Double_MySql(txtEne_12.Text) & ","

        ' descr is the last column and has no trailing comma, so a new column must go before it,
        ' or the comma must move.
        sql &= "descr='" & Set_String_MySql(txtDescr.Text) & "'"

        If txtId.Text.Length > 0 Then
            sql = sql & " where `id` =" & txtId.Text
        End If

        If Clas_MySQL.Execute(sql) Then
            ' After an insert, txtId takes the new key, so a second save updates the same row
            ' instead of inserting another.
            If txtId.Text.Length = 0 Then txtId.Text = Get_Last_Insert_ID(tabela)
            MsgBox("Registro salvo com sucesso.", vbInformation, "Salvo.")
        End If

    End Sub

    ''' <summary>
    ''' One handler filters typed characters for all twelve ene fields through SomenteDouble.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEne_01.KeyPress, txtEne_02.KeyPress, _
                                                                                            txtEne_03.KeyPress, txtEne_04.KeyPress, _
                                                                                            txtEne_05.KeyPress, txtEne_06.KeyPress, _
                                                                                            txtEne_07.KeyPress, txtEne_08.KeyPress, _
                                                                                            txtEne_09.KeyPress, txtEne_10.KeyPress, _
                                                                                            txtEne_11.KeyPress, txtEne_12.KeyPress
        Falcon_Sup.Clas_Main.SomenteDouble(e.KeyChar, sender, False)
    End Sub


#Region " Subgrupos "

    ''' <summary>
    ''' Clears only the subgroup fields and leaves the rest of the record untouched.
    ''' </summary>
    Private Sub btLimparSubgrupo_Click(sender As Object, e As EventArgs) Handles btLimparSubgrupo.Click
        txtIdTsubgrp.Clear()
        txtCodIdTsubgrp.Clear()
        txtDescrTsubgrp.Clear()
        txtCodIdTsubgrp.Focus()
    End Sub

    Private Sub txtCodIdTsubgrp_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodIdTsubgrp.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubgrupo1(Me, "LocalizarSubgrupo")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTsubgrp.Text <> "" Then LocalizarSubgrupo(txtCodIdTsubgrp.Text)
        End If
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E go through PerformClick, so they take the same path as
    ''' clicking the buttons. Escape without Ctrl closes the form.
    ''' </summary>
    Private Sub frmCadastroPerdaNaoTecnica_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    e.SuppressKeyPress = True
                    Me.btNovo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    Me.btSalvar.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    Me.btPesquisar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    Me.btExcluir.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    Me.btFechar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub frmCadastroPerdaNaoTecnica_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Copies the owner's icon. This needs the form to be shown with an owner, because with
        ' Owner = Nothing this line throws a NullReferenceException.
        Me.Icon = Me.Owner.Icon
    End Sub

End Class
