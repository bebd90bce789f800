' Edits rows of the `conj` table in the database named by Clas_Main.Integracao.BD_Bdgd. Buttons
' and Ctrl shortcuts drive new, save, delete and search, and Localizar fills the controls from one
' row by id. txtId is the shared state: it holds the loaded id padded to five digits. If it is
' empty, Salvar inserts and Excluir does nothing; otherwise both act on that id.
Imports Falcon_Sup

Public Class frmCadastroConj
    '------------------------------------------------------------------------------------------------------------------------------------------
    'DECLARAÇÃO DE VARIÁVEIS
    '------------------------------------------------------------------------------------------------------------------------------------------
    Dim tabela As String = "conj"

    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        ' Clearing also empties txtId, so the next save becomes an INSERT rather than an update of
        ' the previously shown row.
        Mod_Head.Form_Clear(Me)
        txtCod_id.Select()
    End Sub

    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        ' Trim makes whitespace-only input count as empty. The checks run in screen order and stop
        ' at the first missing field, putting focus on it.
        If Trim(txtCod_id.Text) = "" Then
            MsgBox("O campo ""Código do Conjunto"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtCod_id.Select()
            Exit Sub
        End If
        If Trim(txtDist.Text) = "" Then
            MsgBox("O campo ""Código da Distribuidora"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtDist.Select()
            Exit Sub
        End If
        If Trim(txtNom.Text) = "" Then
            MsgBox("O campo ""Nome do Conjunto"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtNom.Select()
            Exit Sub
        End If
        Salvar()
    End Sub

    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        PesquisarCONJ(Me, "Localizar", "")
    End Sub

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    '------------------------------------------------------------------------------------------------------------------------------------------
    'PROCEDIMENTOS
    '------------------------------------------------------------------------------------------------------------------------------------------

    Public Sub Localizar(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New ADODB.Recordset
        ' The form is cleared before querying, so when no row matches, every field stays blank,
        ' including txtId, and a later save inserts.
        Mod_Head.Form_Clear(Me)

        sql = "SELECT `cod_id`, `dist`, `nom`, `sist_inte`, `sist_subt`, `descr` "
        sql += "FROM " & Clas_Main.Integracao.BD_Bdgd & "." & tabela & " "
        sql += "WHERE `id` = " & pId & " "

        If Clas_MySQL.Query_Consult(sql, rs, True, True) = True Then
            If rs.RecordCount > 0 Then
                ' Format pads the id, so 42 shows as "00042". Excluir and Salvar later put this
                ' text into `WHERE id = 00042`, which MySQL reads as the number 42.
                txtId.Text = Format(pId, "00000")
                txtCod_id.Text = rs.Fields("cod_id").Value.ToString
                txtDist.Text = rs.Fields("dist").Value.ToString
                txtNom.Text = rs.Fields("nom").Value.ToString
                ' The field value is converted to Boolean for the checkbox.
                chkSist_inte.Checked = rs.Fields("sist_inte").Value
                chkSist_subt.Checked = rs.Fields("sist_subt").Value
                txtDescr.Text = rs.Fields("descr").Value.ToString
            End If
        End If
    End Sub

    Private Sub Excluir()
        ' With no loaded record there is no id to delete, so the click is ignored.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Clas_MySQL.Execute("DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text, True, True, 0)
                Mod_Head.Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub Salvar()
        Dim sql As String = ""
        ' An empty txtId means the shown data was never saved or loaded.
        Dim Inserir As Boolean = (txtId.Text = "")

        If Inserir = True Then
            ' MySQL accepts INSERT ... SET, so both statements share the column list built below
            ' and differ only in the WHERE clause.
            sql = "INSERT INTO " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        Else
            sql = "UPDATE " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        End If

        sql += "`cod_id` = '" & Clas_Main.Set_String_MySql(txtCod_id.Text, True) & "', "
        sql += "`dist` = '" & Clas_Main.Set_String_MySql(txtDist.Text, True) & "', "
        sql += "`nom` = '" & Clas_Main.Set_String_MySql(txtNom.Text, True) & "', "
        ' A VB Boolean concatenates as True or False, which MySQL reads as boolean literals.
        sql += "`sist_inte` = " & chkSist_inte.Checked & ", "
        sql += "`sist_subt` = " & chkSist_subt.Checked & ", "
        sql += "`descr` = '" & Clas_Main.Set_String_MySql(txtDescr.Text, True) & "' "

        If Inserir = False Then
            sql = sql + "WHERE `id` = " & txtId.Text & " "
        End If

        If Clas_MySQL.Execute(sql, True, True, 0) = True Then
            If Inserir Then
                ' Storing the new id turns later saves of this form into UPDATEs of the same row
                ' instead of duplicate inserts.
                txtId.Text = Format(Mod_Hand.Get_Last_Insert_ID(tabela, ""), "00000")
            End If
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub frmCadastroConj_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+N, S, E and L reuse the button handlers, so shortcuts pass the same validation.
        ' SuppressKeyPress keeps the letter from reaching the focused text box.
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    e.SuppressKeyPress = True
                    btNovo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    btPesquisar.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub txtCod_id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCod_id.KeyPress, txtDist.KeyPress
        ' Shared by both code fields: each typed character and the sending text box go to
        ' Clas_Main.TrataCampoCodIdModulo10.
        Clas_Main.TrataCampoCodIdModulo10(e.KeyChar, sender)
    End Sub
End Class
