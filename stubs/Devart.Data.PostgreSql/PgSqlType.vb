' Stand-in for Devart.Data.PostgreSql.PgSqlType (dotConnect for PostgreSQL): the parameter type used.
Namespace Devart.Data.PostgreSql
    Public Enum PgSqlType
        [Numeric]
    End Enum
End Namespace
