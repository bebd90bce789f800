''' <summary>
''' Values for the statements that hand them to Query_Consult and Execute by name (@coluna)
''' instead of writing them into the SQL text.
''' </summary>
Module modParametros

    ''' <summary>
    ''' The number typed in a box, read in the program's culture (decimal comma); Nothing, which is
    ''' NULL, when the box is empty or holds no number.
    ''' </summary>
    Public Function Numero(ByVal pTexto As String) As Object
        Dim valor As Double
        If Double.TryParse(pTexto, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowThousands, Globalization.CultureInfo.CurrentCulture, valor) Then Return valor
        Return Nothing
    End Function

    ''' <summary>The SET list of an INSERT or UPDATE: `coluna` = @coluna for each column of the values.</summary>
    Public Function ListaSet(ByVal pValores As Dictionary(Of String, Object)) As String
        Return String.Join(", ", pValores.Keys.Select(Function(c) "`" & c & "` = @" & c))
    End Function

End Module
