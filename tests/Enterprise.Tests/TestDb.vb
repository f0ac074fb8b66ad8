Imports System.Reflection
Imports Npgsql

' What the test classes share: the test database, the calls into a class's own (private)
' members that its timers, buttons and workers make, and the message loop those timers need.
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

    ''' <summary>Keeps the windows' messages (and so the timers) going until lDone or 20 s.</summary>
    Friend Function Espera(lDone As Func(Of Boolean)) As Boolean
        Dim dFim = Now.AddSeconds(20)
        Do Until lDone() OrElse Now > dFim
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return lDone()
    End Function

    ''' <summary>A cell of 008's frmMain, which a service is made in: a panel on a window that is shown.</summary>
    Friend Function Celula() As System.Windows.Forms.Panel
        Dim f As New System.Windows.Forms.Form With {.ShowInTaskbar = False}
        Dim p As New System.Windows.Forms.Panel
        f.Controls.Add(p)
        f.Show()
        Return p
    End Function
End Module
