' Stand-in for the maker's support library Falcon_Sup, which is not to be had: only the members
' LanvoVex calls, each doing its work for real (the database work on MariaDB through MySqlConnector).
Imports System.Configuration
Imports System.Globalization
Imports System.Windows.Forms

Public Class Clas_Main

    ''' <summary>The names of the two databases, from the program's config file.</summary>
    Public Class Integracao
        Public Shared ReadOnly Property BD_Bdgd As String
            Get
                Return Configuracao("BD_Bdgd", "bdgd")
            End Get
        End Property
        Public Shared ReadOnly Property BD_Dda_Nss As String
            Get
                Return Configuracao("BD_Dda_Nss", "dda_nss")
            End Get
        End Property
    End Class

    Friend Shared Function Configuracao(chave As String, padrao As String) As String
        Dim valor As String = ConfigurationManager.AppSettings(chave)
        Return If(String.IsNullOrEmpty(valor), padrao, valor)
    End Function

    ''' <summary>The field's value, or the default when it is NULL.</summary>
    Public Shared Function ValidarCampo(Campo As Object, Optional Padrao As Object = "") As Object
        If TypeOf Campo Is ADODB.Field Then Campo = DirectCast(Campo, ADODB.Field).Value
        If Campo Is Nothing OrElse IsDBNull(Campo) Then Return Padrao
        Return Campo
    End Function

    ''' <summary>The text, escaped for a quoted MySQL literal when asked.</summary>
    Public Shared Function Set_String_MySql(Texto As Object, Optional Tratar As Boolean = True) As String
        If Texto Is Nothing OrElse IsDBNull(Texto) Then Return ""
        Dim s As String = CStr(Texto)
        If Tratar Then s = s.Replace("\", "\\").Replace("'", "''")
        Return s
    End Function

    ''' <summary>A typed number (decimal comma accepted) as an SQL number literal; empty or not a number is NULL.</summary>
    Public Shared Function Set_Double_MySql(Texto As Object) As String
        If Texto Is Nothing OrElse IsDBNull(Texto) Then Return "NULL"
        Dim s As String = CStr(Texto).Trim()
        If s.Contains(",") Then s = s.Replace(".", "").Replace(",", ".")
        Dim valor As Double
        If Not Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, valor) Then Return "NULL"
        Return valor.ToString("R", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Names the controls left empty by their captions (AccessibleDescription, else the name); an empty text when all are filled.</summary>
    Public Shared Function TestarCampos(Controles() As Control) As String
        Dim lista As String = ""
        For Each c As Control In Controles
            If c.Text.Trim() = "" Then lista &= "  - " & If(String.IsNullOrEmpty(c.AccessibleDescription), c.Name, c.AccessibleDescription) & vbCrLf
        Next
        If lista.Length > 0 Then lista = "Preencha os campos obrigatórios:" & vbCrLf & lista
        Return lista
    End Function

    ''' <summary>KeyPress filter: digits, one decimal separator of the program's culture and, when allowed, a leading minus.</summary>
    Public Shared Sub SomenteDouble(ByRef Tecla As Char, Caixa As Object, Optional Negativo As Boolean = False)
        Dim texto As String = CStr(Caixa.Text)
        If Char.IsControl(Tecla) OrElse Char.IsDigit(Tecla) Then Return
        Dim separador As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If Tecla = separador AndAlso Not texto.Contains(separador) Then Return
        If Negativo AndAlso Tecla = "-"c AndAlso Caixa.SelectionStart = 0 AndAlso Not texto.Contains("-") Then Return
        Tecla = Nothing
    End Sub

    ''' <summary>KeyPress filter: digits and, when allowed, a leading minus.</summary>
    Public Shared Sub SomenteInteger(ByRef Tecla As Char, Caixa As Object, Optional Negativo As Boolean = False)
        If Char.IsControl(Tecla) OrElse Char.IsDigit(Tecla) Then Return
        If Negativo AndAlso Tecla = "-"c AndAlso Caixa.SelectionStart = 0 AndAlso Not CStr(Caixa.Text).Contains("-") Then Return
        Tecla = Nothing
    End Sub

    ''' <summary>KeyPress filter for code boxes: digits and letters, letters in upper case.</summary>
    Public Shared Sub TrataCampoCodIdModulo10(ByRef Tecla As Char, Caixa As Object)
        If Char.IsControl(Tecla) OrElse Char.IsDigit(Tecla) Then Return
        If Char.IsLetter(Tecla) Then
            Tecla = Char.ToUpperInvariant(Tecla)
        Else
            Tecla = Nothing
        End If
    End Sub
End Class
