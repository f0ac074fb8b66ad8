' Stand-in for Devart.Data.PostgreSql.PgSqlParameter: a named, typed value handed on to Npgsql.
Namespace Devart.Data.PostgreSql
    Public Class PgSqlParameter
        Public Property ParameterName As String
        Public Property PgSqlType As PgSqlType
        Public Property Value As Object

        ''' <summary>The Npgsql parameter that carries this one.</summary>
        Public Function ToNpgsql() As Npgsql.NpgsqlParameter
            Dim p As New Npgsql.NpgsqlParameter(ParameterName, If(Value, DBNull.Value))
            If PgSqlType = PgSqlType.Numeric Then p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Numeric
            Return p
        End Function
    End Class
End Namespace
