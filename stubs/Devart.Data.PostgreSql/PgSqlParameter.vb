' Stand-in for Devart.Data.PostgreSql.PgSqlParameter: a named, typed value handed on to Npgsql.
Namespace Devart.Data.PostgreSql
    Public Class PgSqlParameter
        Public Property ParameterName As String
        Public Property PgSqlType As PgSqlType
        Public Property Value As Object

        ''' <summary>The Npgsql parameter that carries this one.</summary>
        Public Function ToNpgsql() As Npgsql.NpgsqlParameter
            Dim p As New Npgsql.NpgsqlParameter(ParameterName, If(Value, DBNull.Value))
            Select Case PgSqlType
                Case PgSqlType.Numeric : p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Numeric
                Case PgSqlType.Int : p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Integer
                Case PgSqlType.BigInt : p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Bigint
                Case PgSqlType.VarChar : p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Varchar
                Case PgSqlType.Text : p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Text
                Case PgSqlType.Date : p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Date
                Case PgSqlType.TimeStamp : p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Timestamp
                Case PgSqlType.Boolean : p.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Boolean
            End Select
            Return p
        End Function
    End Class
End Namespace
