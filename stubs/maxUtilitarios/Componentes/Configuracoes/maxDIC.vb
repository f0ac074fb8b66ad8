' Stand-in for maxUtilitarios.Componentes.Configuracoes.maxDIC: the ERP's data dictionary, table
' MXDICCFI (field CFINOMDIC, description CFIDESDIC, type CFITIPDIC C/N/D/M/B, size CFITAMDIC,
' decimals CFIDECDIC; CFISTADIC '2' for a field in use).
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxUtilitarios.Componentes.Configuracoes
    Public Module maxDIC
        ''' <summary>The dictionary row of a field, or Nothing.</summary>
        Public Function dicRetValores(cAlias As String, cField As String) As DataRow
            Using oConn As New maxConexao(, NameOf(maxDIC)), cmd = oConn.NewCommand("SELECT * FROM MXDICCFI WHERE CFINOMDIC = @f LIMIT 1"), da As New Npgsql.NpgsqlDataAdapter(cmd)
                cmd.Parameters.AddWithValue("f", cField.Trim.ToUpper)
                Dim dt As New DataTable
                da.Fill(dt)
                Return If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
            End Using
        End Function

        ''' <summary>The fields in use of a table (alias "LIS" or name "MXLISCFI"), comma-separated in dictionary order.</summary>
        Public Function dicRetFields(cAlias As String) As String
            Dim aCampos As New List(Of String)
            Using oConn As New maxConexao(, NameOf(maxDIC)), cmd = oConn.NewCommand("SELECT CFINOMDIC FROM MXDICCFI WHERE CFISTADIC = '2' AND UPPER(SUBSTR(CFINOMDIC, 7, 3)) = @a ORDER BY SR_RECNO")
                cmd.Parameters.AddWithValue("a", If(cAlias.Trim.Length > 3, cAlias.Trim.Substring(2, 3), cAlias.Trim).ToUpper)
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        aCampos.Add(rd.GetString(0).Trim)
                    End While
                End Using
            End Using
            Return String.Join(",", aCampos)
        End Function
    End Module
End Namespace
