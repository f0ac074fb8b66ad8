' Stand-in for Devart.Data.PostgreSql.PgSqlType (dotConnect for PostgreSQL): the parameter types used.
Namespace Devart.Data.PostgreSql
    Public Enum PgSqlType
        [Unknown] = 0
        [Numeric]
        [Int]
        [BigInt]
        [VarChar]
        [Text]
        [Date]
        [TimeStamp]
        [Boolean]
    End Enum
End Namespace
