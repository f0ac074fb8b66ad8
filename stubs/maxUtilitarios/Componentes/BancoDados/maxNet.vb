' Stand-in for maxUtilitarios.Componentes.BancoDados.maxNet (the maker's framework): database
' helpers that open their own connection when none is given.
Imports Devart.Data.PostgreSql
Imports Npgsql

Namespace maxUtilitarios.Componentes.BancoDados
    Public Module maxNet

        ''' <summary>Runs cSql and hands the open reader to fBind.</summary>
        Public Sub ExecuteSQL(eConn As eConnection, cSql As String, fBind As Action(Of PgSqlDataReader))
            ExecuteSQL(eConn, cSql, Nothing, fBind)
        End Sub

        ''' <summary>
        ''' Runs cSql, or, when it is a bare function name and parameters are given, the set-returning
        ''' function called with them in order; hands the open reader to fBind.
        ''' </summary>
        Public Sub ExecuteSQL(eConn As eConnection, cSql As String, aParams As List(Of PgSqlParameter), fBind As Action(Of PgSqlDataReader))
            Using oConn As New maxConexao(eConn, NameOf(maxNet), Nothing, True)
                If aParams IsNot Nothing AndAlso Not cSql.Trim.Contains(" ") Then
                    cSql = $"SELECT * FROM {cSql.Trim}({String.Join(", ", aParams.Select(Function(p) "@" & p.ParameterName))})"
                End If
                Using cmd = oConn.NewCommand(cSql)
                    If aParams IsNot Nothing Then
                        For Each p In aParams
                            cmd.Parameters.Add(p.ToNpgsql())
                        Next
                    End If
                    Using reader = cmd.ExecuteReader()
                        fBind(New PgSqlDataReader(reader))
                    End Using
                End Using
            End Using
        End Sub

        ''' <summary>One field of the first row of cTable that meets cWhere, or xDefault.</summary>
        Public Function dbGetField(cTable As String, cField As String, cWhere As String, Optional xDefault As Object = Nothing, Optional eConn As eConnection = eConnection.Default, Optional oConn As maxConexao = Nothing, Optional cX As String = "") As Object
            If oConn IsNot Nothing Then Return oConn.mxGetField(cTable, cField, cWhere, xDefault)
            Using oOwn As New maxConexao(eConn, NameOf(dbGetField), Nothing, True)
                Return oOwn.mxGetField(cTable, cField, cWhere, xDefault)
            End Using
        End Function

        ''' <summary>The next code of table MX&lt;alias&gt;CFI: highest CFICOD&lt;alias&gt; plus one.</summary>
        Public Function mxGetSeqCodigo(cAlias As String, Optional cField As String = Nothing, Optional lX As Boolean = True, Optional lY As Boolean = False, Optional oConn As maxConexao = Nothing) As Long
            Using ds As New maxDataSet(oConn, eConnection.Default, cAlias)
                Return ds.codSequencia(If(cField, "CFICOD" & cAlias))
            End Using
        End Function

        ''' <summary>Converts the text columns of dt from DOS (code page 850) characters.</summary>
        Public Sub dbChrDosToWin(dt As DataTable)
            For Each row As DataRow In dt.Rows
                For Each col As DataColumn In dt.Columns
                    If col.DataType Is GetType(String) AndAlso Not col.ReadOnly AndAlso Not IsDBNull(row(col)) Then
                        row(col) = Extensoes.maxStr.ChrDosToWin(CStr(row(col)))
                    End If
                Next
            Next
        End Sub

        ''' <summary>A new row added to a table; fill it through mxRow.</summary>
        Public Class dbAddRow
            Public ReadOnly Property mxRow As DataRow

            Public Sub New(dt As DataTable)
                mxRow = dt.NewRow()
                dt.Rows.Add(mxRow)
            End Sub

            ''' <summary>Ends the row's edit (the row is in the table from New on).</summary>
            Public Sub Commit(Optional oX As Object = Nothing)
                mxRow.EndEdit()
            End Sub
        End Class
    End Module
End Namespace
