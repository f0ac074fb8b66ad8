' 002's short example: creates the database's types, functions, procedures and views from the
' embedded scripts, in ToCreate() order. Usage: maxDataBaseExample.exe "<Npgsql connection string>"
Module Program
    Function Main(args As String()) As Integer
        Dim cConn = If(args.Length > 0, args(0), "Host=127.0.0.1;Port=5432;Database=cs_cardapio;Username=erp;Password=erp")
        Using oRes As New maxDataBase.Get_EmbeddedResource, oConn As New Npgsql.NpgsqlConnection(cConn)
            oConn.Open()
            For Each oScript In oRes.ToCreate()
                If oScript.Item2.Length = 0 Then Continue For
                Using oCmd As New Npgsql.NpgsqlCommand(oScript.Item2.ToString, oConn)
                    oCmd.ExecuteNonQuery()
                End Using
                Console.WriteLine("created {0} (priority {1}, group {2})", oScript.Item1, oScript.Item3, oScript.Item4)
            Next
        End Using
        Return 0
    End Function
End Module
