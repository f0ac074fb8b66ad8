' Stand-in helper (no outside type): the ERP's module settings table MXCUNCFI (module CFIMODCUN,
' store CFINLJCUN, name CFIVARCUN, value CFIVALCUN) that the stand-ins' settings objects read.
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib
    Friend Module maxCUN
        ''' <summary>The settings of module cModulo; of store nLoja when given.</summary>
        Function Valores(cModulo As String, Optional nLoja As Object = Nothing, Optional oConn As maxConexao = Nothing) As Dictionary(Of String, String)
            Dim hVal As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            If oConn Is Nothing Then
                Using oOwn As New maxConexao(, "maxCUN")
                    Return Valores(cModulo, nLoja, oOwn)
                End Using
            End If
            Using cmd = oConn.NewCommand("SELECT CFIVARCUN, CFIVALCUN FROM MXCUNCFI WHERE CFIMODCUN = @mod" & If(nLoja Is Nothing, "", " AND CFINLJCUN = @nlj") & " ORDER BY SR_RECNO")
                cmd.Parameters.AddWithValue("mod", cModulo)
                If nLoja IsNot Nothing Then cmd.Parameters.AddWithValue("nlj", CInt(nLoja))
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        hVal(rd.GetString(0).Trim) = If(rd.IsDBNull(1), "", rd.GetString(1).Trim)
                    End While
                End Using
            End Using
            Return hVal
        End Function

        ''' <summary>Setting cNome of hVal; cDef when it is missing or empty.</summary>
        Function Valor(hVal As Dictionary(Of String, String), cNome As String, Optional cDef As String = "") As String
            Dim c As String = Nothing
            Return If(hVal IsNot Nothing AndAlso hVal.TryGetValue(cNome, c) AndAlso c <> "", c, cDef)
        End Function
    End Module
End Namespace
