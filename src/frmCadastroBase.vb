' Provides a form for creating, loading, editing and deleting rows of the base table in the
' database named by Clas_Main.Integracao.BD_Bdgd. The txtId box holds the state every method
' shares. When it is empty, no stored row is on screen, so Salvar inserts and Excluir does
' nothing. When it holds a five-digit id, set by Localizar or by a successful insert, Salvar
' updates that row and Excluir deletes it. The search button or F3 in the distributor box starts a
' search.
Imports Falcon_Sup

Public Class frmCadastroBase

    ''' <summary>
    ''' Table name used in every SQL statement this form builds.
    ''' </summary>
    Private tabela As String = "base"

#Region "MÉTODOS DO FORMULÁRIO"

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click

        Form_Clear(Me)
        txtDist.Select()

    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click

        ' Trim makes an all-blank code count as empty, so the save is refused and focus returns to
        ' the field.
        If Trim(txtDist.Text) = "" Then
            MsgBox("O campo ""Código da Distribuidora"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtDist.Select()
            Exit Sub
        End If

        Me.Salvar()

    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click

        Me.Excluir()

    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click

        PesquisarBase(Me, "Localizar", "")

    End Sub

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click

        Me.Close()
    End Sub

#End Region

    Public Sub Localizar(pId As Integer)

        Dim myRst As New ADODB.Recordset
        Dim mySql As String = ""

        ' Clearing first means that when the query fails or finds no row, the form stays as
        ' Form_Clear left it.
        Form_Clear(Me)

        mySql = "SELECT `dist`, `dat_inc`, `dat_fnl`, `dat_ext`, `descr` "
        mySql = mySql & "FROM " & Clas_Main.Integracao.BD_Bdgd & "." & tabela & " "
        mySql = mySql & "WHERE `id` = " & pId & " "

        If Clas_MySQL.Query_Consult(mySql, myRst, True, True) Then
            If myRst.RecordCount > 0 Then
                ' Padded to five digits, so 42 becomes 00042. A non-empty txtId later makes Salvar
                ' update instead of insert.
                txtId.Text = Format(pId, "00000")
                txtDist.Text = myRst.Fields("dist").Value.ToString
                ' A NULL date leaves the picker at its current value instead of passing DBNull to
                ' CDate.
                If Not IsDBNull(myRst.Fields("dat_inc").Value) Then _
                    dtpDat_inc.Value = CDate(myRst.Fields("dat_inc").Value)
                If Not IsDBNull(myRst.Fields("dat_fnl").Value) Then _
                    dtpDat_fnl.Value = CDate(myRst.Fields("dat_fnl").Value)
                If Not IsDBNull(myRst.Fields("dat_ext").Value) Then _
                    dtpDat_ext.Value = CDate(myRst.Fields("dat_ext").Value)
                txtDescr.Text = myRst.Fields("descr").Value.ToString
            End If
        End If

    End Sub

#Region "MÉTODOS PRIVADOS"

    Private Sub Excluir()

        Dim mySql As String = ""

        ' An empty id means no stored row is loaded, so there is nothing to delete.
        If txtId.Text.Length <= 0 Then Exit Sub

        If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            mySql = "DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text
            Clas_MySQL.Execute(mySql, True, True, 0)
            Form_Clear(Me)
            txtDist.Select()

        End If

    End Sub

    Private Sub Salvar()

        Dim mySql As String = ""
        ' An empty id means the form holds a new record.
        Dim myInsert As Boolean = (txtId.Text = "")

        If myInsert Then
            mySql = "INSERT INTO " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        Else
            mySql = "UPDATE " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        End If

        mySql = mySql & "`dist` = '" & Clas_Main.Set_String_MySql(txtDist.Text, True) & "', "
        mySql = mySql & "`dat_inc` = '" & Format(dtpDat_inc.Value, "yyyy-MM-dd") & "', "
        mySql = mySql & "`dat_fnl` = '" & Format(dtpDat_fnl.Value, "yyyy-MM-dd") & "', "
        mySql = mySql & "`dat_ext` = '" & Format(dtpDat_ext.Value, "yyyy-MM-dd") & "', "
        mySql = mySql & "`descr` = '" & Clas_Main.Set_String_MySql(txtDescr.Text, True) & "' "

        ' Only updates need a WHERE clause, and txtId supplies the id of the row loaded earlier.
        If Not myInsert Then mySql = mySql & "WHERE `id` = " & txtId.Text & " "

        If Clas_MySQL.Execute(mySql, True, True, 0) Then

            ' Showing the new id makes the next save from this form update the same row rather
            ' than insert a second one.
            If myInsert Then txtId.Text = Format(Get_Last_Insert_ID(tabela, ""), "00000")
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information)

        End If

    End Sub

#End Region

    Private Sub txtDist_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDist.KeyDown

        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key keeps F3 from reaching the text box before the search starts.
            e.SuppressKeyPress = True
            btPesquisar.PerformClick()
        End If
    End Sub

End Class
