Imports System.Reflection
Imports Npgsql

' What the test classes share: the test database, and the calls into a class's own (private)
' members that its timers, buttons and workers make.
Friend Module TestDb
    Friend Const CONN As String = "Host=127.0.0.1;Port=5432;Database=cs_cardapio;Username=erp;Password=erp"
    Private Const MEMBROS As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>Runs cSql on the database cBanco with the values as @p0, @p1, …; gives the first column of the first row.</summary>
    Friend Function SqlEm(cBanco As String, cSql As String, ParamArray aValues As Object()) As Object
        Using cn As New NpgsqlConnection(CONN.Replace("cs_cardapio", cBanco)), cmd As New NpgsqlCommand(cSql, cn)
            For i = 0 To aValues.Length - 1
                cmd.Parameters.AddWithValue("p" & i, aValues(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Friend Function Sql(cSql As String, ParamArray aValues As Object()) As Object
        Return SqlEm("cs_cardapio", cSql, aValues)
    End Function

    Friend Function Chama(o As Object, cMetodo As String, ParamArray aArgs As Object()) As Object
        Return o.GetType().GetMethod(cMetodo, MEMBROS).Invoke(o, aArgs)
    End Function

    ''' <summary>A (private) property or field of an object.</summary>
    Friend Function Campo(o As Object, cNome As String) As Object
        Dim p = o.GetType().GetProperty(cNome, MEMBROS)
        Return If(p IsNot Nothing, p.GetValue(o), o.GetType().GetField(cNome, MEMBROS).GetValue(o))
    End Function
End Module
