' Stand-in for the maker's support library Falcon_Sup (see Clas_Main.vb).
Imports MySqlConnector

Public Module Mod_Hand
    ''' <summary>The id that the last insert on the program's connection got.</summary>
    Public Function Get_Last_Insert_ID(Tabela As String, Optional Banco As String = "") As Long
        Using cmd As New MySqlCommand("SELECT LAST_INSERT_ID()", Clas_MySQL.Conexao())
            Return Convert.ToInt64(cmd.ExecuteScalar())
        End Using
    End Function
End Module
