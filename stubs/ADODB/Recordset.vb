' Stand-in for the COM library ADODB, which is not to be had outside Windows: only the members
' LanvoVex calls. A Recordset holds the rows that Falcon_Sup's Query_Consult read from MariaDB.
Imports System.Collections.Generic
Imports System.Data

Public Class Recordset
    Private ReadOnly _nomes As New List(Of String)
    Private ReadOnly _linhas As New List(Of Object())
    Private _posicao As Integer

    ''' <summary>Reads every row of the reader into the recordset and goes to the first one.</summary>
    Public Sub Open(Source As Object)
        Dim leitor As IDataReader = Source
        _nomes.Clear()
        _linhas.Clear()
        For i As Integer = 0 To leitor.FieldCount - 1
            _nomes.Add(leitor.GetName(i))
        Next
        While leitor.Read()
            Dim valores(leitor.FieldCount - 1) As Object
            leitor.GetValues(valores)
            _linhas.Add(valores)
        End While
        _posicao = 0
    End Sub

    ''' <summary>
    ''' This stub always gives the number of rows read, unlike ADO, which can report -1 for a
    ''' forward-only cursor.
    ''' </summary>
    Public ReadOnly Property RecordCount As Integer
        Get
            Return _linhas.Count
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            Return _posicao >= _linhas.Count
        End Get
    End Property

    ''' <summary>
    ''' MoveNext here never checks EOF, so moving past the end just keeps EOF true, unlike ADO,
    ''' which raises an error when EOF is already true.
    ''' </summary>
    Public Sub MoveNext()
        _posicao += 1
    End Sub

    Public ReadOnly Property Fields As Fields
        Get
            Return New Fields(Me)
        End Get
    End Property

    Default Public ReadOnly Property Item(Index As Object) As Field
        Get
            Return Fields(Index)
        End Get
    End Property

    Friend Function Campo(Index As Object) As Field
        Dim i As Integer
        If TypeOf Index Is String Then
            i = _nomes.FindIndex(Function(n) String.Equals(n, CStr(Index), StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException("Campo não encontrado: " & CStr(Index))
        Else
            i = CInt(Index)
        End If
        If EOF Then Throw New InvalidOperationException("Nenhum registro atual.")
        Return New Field(_nomes(i), _linhas(_posicao)(i))
    End Function
End Class

Public Class RecordsetClass
    Inherits Recordset
End Class

Public Class Fields
    Private ReadOnly _rs As Recordset

    Friend Sub New(rs As Recordset)
        _rs = rs
    End Sub

    Default Public ReadOnly Property Item(Index As Object) As Field
        Get
            Return _rs.Campo(Index)
        End Get
    End Property
End Class

Public Class Field
    Public ReadOnly Property Name As String
    Public ReadOnly Property Value As Object

    Friend Sub New(nome As String, valor As Object)
        Name = nome
        Value = valor
    End Sub
End Class
