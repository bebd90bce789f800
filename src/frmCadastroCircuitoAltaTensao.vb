' Maintains records of one table in the database named by Integracao.BD_Bdgd through a WinForms
' form. A record is loaded into the text boxes by id, edited, and then saved as an insert or an
' update, or it is deleted. A voltage reference is looked up by id in the tten table of the
' Integracao.BD_Dda_Nss database and copied into four fields. Saving repeats that lookup first and
' stops if nothing was found. Toolbar buttons, F3 in the code and voltage boxes, and the Ctrl and
' Escape shortcuts all lead into the same private routines, and every query uses the table name
' fixed in the constructor.
Imports Falcon_Sup.Clas_Main, Falcon_Sup.Clas_MySQL, Falcon_Sup.Mod_Head, Falcon_Sup.Mod_Hand
Imports System.Windows.Forms

Public Class frmCadastroCircuitoAltaTensao
    ''' <summary>
    ''' The table name is assigned before designer setup, so it is already set when any query method
    ''' of the form runs.
    ''' </summary>
    Public Sub New()

        'Setar tabela principal relacionada ao form
        Me.tabela = "ctat"

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    'DECLARAÇÃO DE VARIÁVEIS
    Dim tabela As String

#Region "BOTOES BARRA DE FERRAMENTAS"
    Private Sub btFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub
    Private Sub btExcluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btExcluir.Click
        Call Excluir()
    End Sub
    Private Sub Excluir()
        ' The delete runs only when txtId holds a loaded record's id, which Localizar or a
        ' successful insert puts there.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = MsgBoxResult.Yes Then

                ' The id text goes into the statement unquoted, so a padded value such as 00012 is
                ' read as the number 12.
                Dim strSQL As String = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text

                Execute(strSQL, True, True, 0)

                Call Form_Clear(Me)

                ' Restores the 0,00 display that btNovo, btLimpaTensao and LocalizaTensao also use
                ' as the empty voltage state.
                txtTensao.Text = "0,00"

                txtCod_id.Select()
            End If
        End If

    End Sub
    Private Sub btPesquisar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisar.Click
        ' The string names this form's public Localizar method, which takes the id of the chosen
        ' record.
        Call modPesquisa.PesquisarCircuitoAltaTensao(Me, "Localizar", "")
    End Sub
    Public Sub Localizar(ByVal idcodigo As String)
        Dim strSQL As String = "select * from " & Integracao.BD_Bdgd & "." & tabela & " where id= '" & Set_String_MySql(idcodigo, True) & "'"

        Dim rs As New ADODB.Recordset

        ' The form is cleared before the query, so an id with no matching row leaves empty fields
        ' instead of the previous record.
        Call Form_Clear(Me)

        If Query_Consult(strSQL, rs, True, True) Then
            If rs.RecordCount > 0 Then
                ' The id is shown zero-padded to five digits, so 12 becomes 00012.
                txtId.Text = Format(rs.Fields("id").Value, "00000")
                txtCod_id.Text = ValidarCampo(rs.Fields("cod_id"), "")
                txtNome.Text = ValidarCampo(rs.Fields("nom"), "")
                txtTten.Text = ValidarCampo(rs.Fields("id_tten"), "")
                txtRefTensao.Text = ValidarCampo(rs.Fields("ten_forn"), "")
                txtTensao.Text = ValidarCampo(rs.Fields("ten_tten"), "")
                txtDescTensao.Text = ValidarCampo(rs.Fields("ds_tten"), "")
                txtDist.Text = ValidarCampo(rs.Fields("dist"), "")
                txtDescr.Text = ValidarCampo(rs.Fields("descr"), "")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Called with an id typed in txtTten, from the tten search, or by verificaTensao. The four
    ''' voltage fields are reset first, so a missing id leaves them blank with 0,00.
    ''' </summary>
    Public Sub LocalizaTensao(ByVal idcodigo As String)
        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".tten where id= '" & Set_String_MySql(idcodigo, True) & "'"
        Dim rs As New ADODB.Recordset

        txtTten.Text = ""
        txtTensao.Text = "0,00"
        txtRefTensao.Text = ""
        txtDescTensao.Text = ""

        If Query_Consult(strSQL, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtTten.Text = ValidarCampo(rs.Fields("id"), "")
                ' txtRefTensao is filled from cod_id, and verificaTensao treats an empty value
                ' here as no voltage found.
                txtRefTensao.Text = ValidarCampo(rs.Fields("cod_id"), "")
                txtTensao.Text = ValidarCampo(rs.Fields("ten"), "")
                txtDescTensao.Text = ValidarCampo(rs.Fields("descr"), "")
            End If
        End If
    End Sub
    Private Sub btSalvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSalvar.Click
        Call Salvar()
    End Sub
    Private Sub Salvar()
        Dim ctrl As Control() =
        {
            txtCod_id,
            txtNome,
            txtTten
        }

        ' TestarCampos returns text for the required controls, and any non-empty text is shown and
        ' stops the save.
        Dim ds = Clas_Main.TestarCampos(ctrl)

        If ds.Length > 0 Then
            MsgBox(ds, MsgBoxStyle.Exclamation, "Atenção")
            Exit Sub
        End If


        ' Re-runs the voltage lookup, which also overwrites the dependent voltage fields with
        ' database values before they are written.
        If verificaTensao = False Then
            MsgBox("A tensão informada é inexistente.", MsgBoxStyle.Exclamation, "Atenção!")
            txtTten.Focus()
            Exit Sub
        End If

        ' The insert and the update share the same SET list. Only a loaded id selects the update
        ' and adds the WHERE clause.
        Dim strSQL As String = "insert into " & Integracao.BD_Bdgd & "." & tabela & " set "

        If txtId.Text.Length > 0 Then
            strSQL = "update " & Integracao.BD_Bdgd & "." & tabela & " set "
        End If

        strSQL = strSQL & "cod_id='" & Set_String_MySql(txtCod_id.Text, True) & "',"
        strSQL = strSQL & "nom='" & Set_String_MySql(txtNome.Text, True) & "',"
        strSQL = strSQL & "id_tten='" & Set_String_MySql(txtTten.Text, True) & "',"
        strSQL = strSQL & "ten_forn='" & Set_String_MySql(txtRefTensao.Text, True) & "',"
        ' The voltage goes through Set_Double_MySql rather than the string helper, since the box
        ' holds comma-decimal text such as 0,00.
        strSQL = strSQL & "ten_tten='" & Set_Double_MySql(txtTensao.Text) & "',"
        strSQL = strSQL & "ds_tten='" & Set_String_MySql(txtDescTensao.Text, True) & "',"
        strSQL = strSQL & "dist='" & Set_String_MySql(txtDist.Text, True) & "',"
        strSQL = strSQL & "descr='" & Set_String_MySql(txtDescr.Text, True) & "'"

        If txtId.Text.Length > 0 Then
            strSQL = strSQL & " where id=" & txtId.Text
        End If

        If Execute(strSQL, True, True, 0) Then
            ' After an insert the new id is read back, so saving the same form again updates that
            ' row instead of inserting a second one.
            If txtId.Text.Length = 0 Then
                txtId.Text = Get_Last_Insert_ID(tabela, "")
            End If
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information, "Salvo.")
        End If
    End Sub
    Private Sub btNovo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btNovo.Click
        Call Form_Clear(Me)

        txtCod_id.Focus()

        txtTensao.Text = "0,00"
    End Sub
    Private Sub txtCodigo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            Call modPesquisa.PesquisarCircuitoAltaTensao(Me, "Localizar", "")
        End If
    End Sub
    Private Sub txtTten_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtTten.KeyDown
        'TRATANDO A TENSÃO RECEBIDA
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Enter on an empty box does nothing and leaves the current voltage fields untouched.
            If txtTten.Text <> "" Then
                Call LocalizaTensao(txtTten.Text)
            End If
        End If

        'PESQUISAR POR ANEEL DA TENSÃO
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' F3 reuses the voltage search button, so both paths open the same search.
            Call btLocalizaTensao.PerformClick()
        End If
    End Sub
    Private Sub txtTten_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtTten.KeyPress

        Call SomenteInteger(e.KeyChar, CType(sender, TextBox), False)

    End Sub

    Private Sub btLimpaTensao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimpaTensao.Click

        txtTten.Text = ""
        txtTensao.Text = "0,00"
        txtRefTensao.Text = ""
        txtDescTensao.Text = ""

    End Sub

    Private Sub btLocalizaTensao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLocalizaTensao.Click
        ' Passes LocalizaTensao by name, with tten as the table to search.
        Call modPesquisa.PesquisarAuxiliares(Me, "LocalizaTensao", "tten", "")
    End Sub
    ''' <summary>
    ''' Returns True only when the lookup filled txtRefTensao, so a tten row whose cod_id is empty
    ''' counts as missing.
    ''' </summary>
    Private Function verificaTensao()
        Call LocalizaTensao(txtTten.Text)

        If txtRefTensao.Text = "" Then
            Return False
        Else
            Return True
        End If
    End Function
#End Region

    Private Sub frmCadastroCircuitoAltaTensao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+N, Ctrl+S and Ctrl+L press the Novo, Salvar and Pesquisar buttons, and Escape
        ' closes the form. Suppressing each key keeps it from reaching the focused box.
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
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    Me.btFechar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub frmCadastroCircuitoAltaTensao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The icon is taken from the owner form, so the form must be shown with an owner set.
        Me.Icon = Owner.Icon
    End Sub
End Class
