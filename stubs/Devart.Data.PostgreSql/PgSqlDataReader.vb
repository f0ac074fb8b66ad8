' Stand-in for Devart.Data.PostgreSql.PgSqlDataReader: reads through an Npgsql data reader.
Namespace Devart.Data.PostgreSql
    Public Class PgSqlDataReader
        Implements IDisposable

        Private ReadOnly _reader As Npgsql.NpgsqlDataReader

        Public Sub New(reader As Npgsql.NpgsqlDataReader)
            _reader = reader
        End Sub

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return _reader(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return _reader(ordinal)
            End Get
        End Property

        Public ReadOnly Property FieldCount As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Public Function Read() As Boolean
            Return _reader.Read()
        End Function

        ''' <summary>The column's position, or -1 when the result has no such column (the callers test for -1).</summary>
        Public Function GetOrdinal(name As String) As Integer
            For i = 0 To _reader.FieldCount - 1
                If String.Equals(_reader.GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Function GetName(ordinal As Integer) As String
            Return _reader.GetName(ordinal)
        End Function

        Public Function IsDBNull(ordinal As Integer) As Boolean
            Return _reader.IsDBNull(ordinal)
        End Function

        Public Sub Close()
            _reader.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _reader.Dispose()
        End Sub
    End Class
End Namespace
