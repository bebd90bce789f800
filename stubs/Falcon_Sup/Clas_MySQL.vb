' Stand-in for the maker's support library Falcon_Sup (see Clas_Main.vb): the database calls,
' on one MariaDB connection kept open for the program's life.
Imports MySqlConnector

Public Class Clas_MySQL
    Private Shared _conexao As MySqlConnection

    Friend Shared Function Conexao() As MySqlConnection
        If _conexao Is Nothing OrElse _conexao.State <> Data.ConnectionState.Open Then
            Dim cs As New MySqlConnectionStringBuilder With {
                .Server = Clas_Main.Configuracao("Servidor", "127.0.0.1"),
                .Port = CUInt(Clas_Main.Configuracao("Porta", "3306")),
                .UserID = Clas_Main.Configuracao("Usuario", "root"),
                .Password = Clas_Main.Configuracao("Senha", ""),
                .Database = Clas_Main.Integracao.BD_Bdgd,
                .CharacterSet = "utf8mb4",
                .SslMode = MySqlSslMode.None}
            _conexao = New MySqlConnection(cs.ConnectionString)
            _conexao.Open()
        End If
        Return _conexao
    End Function

    ''' <summary>Runs a query (its @names bound to Valores) and fills the recordset with its rows; False (and the error shown, when asked) on failure.</summary>
    Public Shared Function Query_Consult(SQL As String, ByRef Rs As ADODB.Recordset, Optional MostrarErro As Boolean = True, Optional Leitura As Boolean = True, Optional Valores As IDictionary(Of String, Object) = Nothing) As Boolean
        Try
            If Rs Is Nothing Then Rs = New ADODB.Recordset
            Using cmd As New MySqlCommand(SQL, Conexao()), leitor = Parametros(cmd, Valores).ExecuteReader()
                Rs.Open(leitor)
            End Using
            Return True
        Catch ex As Exception
            If MostrarErro Then MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro")
            Return False
        End Try
    End Function

    ''' <summary>Runs a statement (its @names bound to Valores); False (and the error shown, when asked) on failure.</summary>
    Public Shared Function Execute(SQL As String, Optional MostrarErro As Boolean = True, Optional Transacao As Boolean = True, Optional ByRef Afetados As Integer = 0, Optional Valores As IDictionary(Of String, Object) = Nothing) As Boolean
        Try
            Using cmd As New MySqlCommand(SQL, Conexao())
                Afetados = Parametros(cmd, Valores).ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            If MostrarErro Then MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro")
            Return False
        End Try
    End Function

    ''' <summary>Binds each value to @name, its name in the SQL; Nothing is NULL.</summary>
    Private Shared Function Parametros(cmd As MySqlCommand, Valores As IDictionary(Of String, Object)) As MySqlCommand
        If Valores IsNot Nothing Then
            For Each v In Valores
                cmd.Parameters.AddWithValue("@" & v.Key, If(v.Value, DBNull.Value))
            Next
        End If
        Return cmd
    End Function

    ''' <summary>A setting's value from the given settings table, or the default when it has none.</summary>
    Public Shared Function Get_Config(Chave As String, Rs As ADODB.Recordset, Padrao As String, Tabela As String) As String
        Try
            Using cmd As New MySqlCommand("SELECT `valor` FROM `" & Tabela.Replace("`", "``") & "` WHERE `chave` = @chave", Conexao())
                cmd.Parameters.AddWithValue("@chave", Chave)
                Dim valor As Object = cmd.ExecuteScalar()
                If valor Is Nothing OrElse IsDBNull(valor) Then Return Padrao
                Return CStr(valor)
            End Using
        Catch ex As Exception
            Return Padrao
        End Try
    End Function
End Class
