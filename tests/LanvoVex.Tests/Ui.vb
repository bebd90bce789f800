Imports System.Configuration
Imports System.Reflection
Imports MySqlConnector

''' <summary>
''' Drives the program as a user would: the main window's menu, the message boxes (answered and
''' recorded) and the search dialog; and reaches MariaDB to set up and check rows.
''' </summary>
Friend Module Ui
    ''' <summary>The texts of the message boxes shown, in order.</summary>
    Public ReadOnly Mensagens As New List(Of String)
    ''' <summary>How the next message boxes are answered.</summary>
    Public Resposta As DialogResult = DialogResult.Yes
    ''' <summary>What to do with the next search dialog that opens.</summary>
    Private pesquisa As Action(Of Form)
    <ThreadStatic> Private vigia As Timer

    Private Sub Vigiar()
        If vigia IsNot Nothing Then Return
        vigia = New Timer With {.Interval = 50}
        AddHandler vigia.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                        Mensagens.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                        f.DialogResult = Resposta
                    ElseIf f.GetType().Name = "frmPesquisa" AndAlso f.Visible AndAlso pesquisa IsNot Nothing Then
                        Dim acao = pesquisa
                        pesquisa = Nothing
                        acao(f)
                    End If
                Next
            End Sub
        vigia.Start()
    End Sub

    ''' <summary>Opens the main window and, through its menu, the screen with that caption.</summary>
    Public Function Abrir(Of T As Form)(menu As String) As T
        Vigiar()
        Mensagens.Clear()
        Resposta = DialogResult.Yes
        Dim principal As New frmPrincipal
        principal.Show()
        Dim item = principal.MainMenuStrip.Items.OfType(Of ToolStripMenuItem).SelectMany(Function(m) m.DropDownItems.OfType(Of ToolStripItem)).First(Function(i) i.Text = menu)
        item.PerformClick()
        Application.DoEvents()
        Return DirectCast(principal.OwnedForms.Last(), T)
    End Function

    ''' <summary>Closes the screen and its main window.</summary>
    Public Sub Fechar(tela As Form)
        Dim principal = tela.Owner
        tela.Close()
        principal.Close()
    End Sub

    ''' <summary>
    ''' Runs the action that opens the search dialog; in the dialog, types the filter, chooses the
    ''' first row left and confirms (or cancels when asked). Returns how many rows were left.
    ''' </summary>
    Public Function Pesquisar(filtro As String, abrir As Action, Optional cancelar As Boolean = False) As Integer
        Vigiar()
        Dim linhas As Integer = -1
        pesquisa = Sub(f)
                       Dim d As Object = f
                       d.txtPesquisa.Text = filtro
                       Application.DoEvents()
                       Dim lista As ListView = d.lvResultado
                       linhas = lista.Items.Count
                       If cancelar OrElse linhas = 0 Then
                           d.btCancelar.PerformClick()
                       Else
                           lista.Items(0).Selected = True
                           lista.FocusedItem = lista.Items(0)
                           d.btOk.PerformClick()
                       End If
                   End Sub
        abrir()
        pesquisa = Nothing
        Return linhas
    End Function

    ''' <summary>A control of the screen by name (Friend, so out of late binding's reach).</summary>
    Public Function Controle(tela As Object, nome As String) As Object
        Return tela.GetType().GetProperty(nome, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tela)
    End Function

    ''' <summary>Every text box of the control and of its containers.</summary>
    Public Function Caixas(recipiente As Control) As IEnumerable(Of TextBox)
        Return recipiente.Controls.OfType(Of TextBox).Concat(recipiente.Controls.Cast(Of Control).SelectMany(Function(c) Caixas(c)))
    End Function

    ''' <summary>Raises the control's KeyDown with the key, as pressing it there would.</summary>
    Public Sub Tecla(controle As Control, tecla As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(controle, {New KeyEventArgs(tecla)})
        Application.DoEvents()
    End Sub

    ''' <summary>Types one character in the box; returns the character that gets through (Nul if none).</summary>
    Public Function Digitar(caixa As Control, caractere As Char) As Char
        Dim e As New KeyPressEventArgs(caractere)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(caixa, {e})
        Return e.KeyChar
    End Function

    Private Function Conexao() As MySqlConnection
        Dim cs As New MySqlConnectionStringBuilder With {
            .Server = ConfigurationManager.AppSettings("Servidor"),
            .Port = CUInt(ConfigurationManager.AppSettings("Porta")),
            .UserID = ConfigurationManager.AppSettings("Usuario"),
            .Password = ConfigurationManager.AppSettings("Senha"),
            .SslMode = MySqlSslMode.None}
        Dim c As New MySqlConnection(cs.ConnectionString)
        c.Open()
        Return c
    End Function

    ''' <summary>Runs a statement with @p0, @p1... taken from the values; returns the last insert id.</summary>
    Public Function Sql(comando As String, ParamArray valores() As Object) As Long
        Using c = Conexao(), cmd As New MySqlCommand(comando, c)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cmd.ExecuteNonQuery()
            Return cmd.LastInsertedId
        End Using
    End Function

    ''' <summary>The first column of the first row of the query, or Nothing.</summary>
    Public Function Valor(consulta As String, ParamArray valores() As Object) As Object
        Using c = Conexao(), cmd As New MySqlCommand(consulta, c)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Module
