' Windows form for inserting, editing, loading and deleting rows of the arat table in the database
' named by Integracao.BD_Bdgd. txtCodigoPrincipal holds the loaded row's id and steers the other
' methods: when it is empty, Salvar inserts; when it is filled, Salvar updates that row and
' Excluir may delete it. Localizar loads a row by id into the fields. The search button hands the
' form and the name "Localizar" to the search routine. Keyboard shortcuts trigger the buttons.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports ADODB

Public Class frmCadastroAreaAtuacao
    ''' <summary>
    ''' Table name used by Salvar, Localizar and Get_Last_Insert_ID. Excluir writes "arat"
    ''' literally, so a rename must change both.
    ''' </summary>
    Dim tabela As String = "arat"
    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click

        Me.Close()

    End Sub

    Private Sub Excluir()

        ' An empty id means no row is loaded, so there is nothing to delete.
        If txtCodigoPrincipal.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Exclusão") = MsgBoxResult.Yes Then

                Dim sql As String = "delete from " & Integracao.BD_Bdgd & ".arat where id=" & txtCodigoPrincipal.Text

                Call Clas_MySQL.Execute(sql, True, True, 0)
                ' Clearing also empties txtCodigoPrincipal, so the next save inserts instead of
                ' updating the deleted id.
                Call Mod_Head.Form_Clear(Me)

            End If
        End If

    End Sub

    Private Function EscaparSql(ByVal valor As String) As String
        ' Backslashes are doubled and single quotes doubled, so O'Neil becomes O''Neil inside the
        ' quoted literal.
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    Private Sub Salvar()
        ' VERIFICA SE TODOS OS CAMPOS ESTAO PREENCHIDOS
        Dim msg As String
        Dim controle() As System.Windows.Forms.Control = New Control() {txtCod_ID, txtDist, txtFun_PR, txtFun_TE, txtDescr}
        ' A non-empty message means at least one listed field failed the check, and nothing is
        ' saved.
        msg = TestarCampos(controle)

        If msg.Length > 0 Then '  VERIFICA SE EXISTE ERROS
            MsgBox(msg, vbExclamation Or vbOKOnly, "Atenção")
        Else '  SE NÃO EXISTIR ERROS FAZ O PROCESSO DE SALVAR

            ' MySQL's insert ... set form lets insert and update share one column list. Only the
            ' leading verb and the trailing where clause differ.
            Dim sql As String : sql = "insert into " & Integracao.BD_Bdgd & "." & tabela & " set "
            If txtCodigoPrincipal.Text.Length > 0 Then
                sql = "update " & Integracao.BD_Bdgd & "." & tabela & " set "
            End If

            sql += "cod_id='" & EscaparSql(txtCod_ID.Text) & "',"
            sql += "dist='" & EscaparSql(txtDist.Text) & "',"
            ' Numeric columns go through Set_Double_MySql and are written unquoted.
            sql += "fun_pr=" & Set_Double_MySql(txtFun_PR.Text) & ","
            sql += "fun_te=" & Set_Double_MySql(txtFun_TE.Text) & ","
            sql += "descr='" & EscaparSql(txtDescr.Text) & "'"

            If txtCodigoPrincipal.Text.Length > 0 Then
                sql += " where id=" & txtCodigoPrincipal.Text
            End If

            If Clas_MySQL.Execute(sql, True, True, 0) Then
                ' Only after a successful insert is the new id fetched, so later saves update that
                ' same row.
                If txtCodigoPrincipal.Text.Length = 0 Then
                    txtCodigoPrincipal.Text = Mod_Hand.Get_Last_Insert_ID(tabela, "")
                End If
            End If


        End If
    End Sub


    Public Sub Localizar(ByVal id As Double)
        Dim sql As String = "select * from " & Integracao.BD_Bdgd & "." & tabela & " where id=" & id
        Dim rst As New Recordset
        ' Clearing first means an unknown id leaves an empty form, not the previous row.
        Call Form_Clear(Me)

        If Clas_MySQL.Query_Consult(sql, rst, True, True) Then
            If rst.RecordCount > 0 Then
                txtCod_ID.Text = rst.Fields("cod_id").Value
                txtDist.Text = rst.Fields("dist").Value
                txtFun_PR.Text = rst.Fields("fun_pr").Value
                txtFun_TE.Text = rst.Fields("fun_te").Value
                txtDescr.Text = rst.Fields("descr").Value
                ' The id is zero-padded to five digits: 42 shows as 00042. MySQL reads id=00042 in
                ' later where clauses as 42.
                txtCodigoPrincipal.Text = Format(rst.Fields("id").Value, "00000")
            End If

        End If

    End Sub

    Private Sub frmCadastroAreaAtuacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Close()

        ElseIf e.KeyCode = Keys.P And e.Control = True Then
            ' PESQUISAR

        ElseIf e.KeyCode = Keys.N And e.Control = True Then
            btNovo.PerformClick()

        ElseIf e.KeyCode = Keys.S And e.Control = True Then
            btSalvar.PerformClick()

        ElseIf e.KeyCode = Keys.L And e.Control = True Then
            btPesquisar.PerformClick()

        End If

    End Sub

    Private Sub frmCadastroAreaAtuacao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    Private Sub frmCadastroAreaAtuacao_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' On every load, dist is prefilled with the configured ANEEL company code.
        txtDist.Text = Clas_MySQL.Get_Config("empresa.Codigo.ANEEL", Nothing, "", "configuracoes")

    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        PesquisarAreaAtuacao(Me, "Localizar", "")
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Call Salvar()
    End Sub

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Call Mod_Head.Form_Clear(Me)
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Call Excluir()
    End Sub
End Class
