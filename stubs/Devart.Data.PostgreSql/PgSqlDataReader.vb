' Stand-in for Devart.Data.PostgreSql.PgSqlDataReader: reads through an Npgsql data reader.
Namespace Devart.Data.PostgreSql
    Public Class PgSqlDataReader
        Private ReadOnly _reader As Npgsql.NpgsqlDataReader

        Public Sub New(reader As Npgsql.NpgsqlDataReader)
            _reader = reader
        End Sub

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return _reader(name)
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

        Public Sub Close()
            _reader.Close()
        End Sub
    End Class
End Namespace
