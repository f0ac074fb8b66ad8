' Stand-in for maxLib.maxECommerce.mxIncluirVenda: writes the shops' sales into the ERP. Each sale
' of table PED (CFICODPED = the shop's sale id, CFIORIPED = the shop's origin code) becomes an
' order MXPEDCFI with a new number, the store of the configuration and the shop's id in CFISEUPED,
' and its rows of table ITE (CFIPEDITE = the shop's sale id) become its items MXITECFI; the other
' columns that the ERP's tables have are copied. A sale already included (same origin and shop id)
' is skipped. Answers "OK - <sales included>" or the error.
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes

Namespace maxLib.maxECommerce
    Public Class mxIncluirVenda

        Public Function Execute(xVendas As DataSet) As String
            Dim nInc As Integer = 0
            Using oConn As New maxConexao(, NameOf(mxIncluirVenda))
                Try
                    oConn.mxBeginTrans(NameOf(mxIncluirVenda), {"PED", "ITE"})
                    For Each rPed As DataRow In xVendas.Tables("PED").Rows
                        Dim cId As String = rPed("CFICODPED").ToString.Trim
                        Using cmd = oConn.NewCommand("SELECT COUNT(*) FROM MXPEDCFI WHERE CFIORIPED = @ori AND CFISEUPED = @id")
                            cmd.Parameters.AddWithValue("ori", rPed("CFIORIPED").ToString)
                            cmd.Parameters.AddWithValue("id", cId)
                            If CLng(cmd.ExecuteScalar()) > 0 Then Continue For
                        End Using
                        Dim nNum As Long = maxNet.mxGetSeqCodigo("PED", , , , oConn)
                        Inserir(oConn, "MXPEDCFI", rPed, New Dictionary(Of String, Object) From {
                            {"CFICODPED", nNum}, {"CFINLJPED", maxCFG.CFINLJCTR}, {"CFISEUPED", cId}})
                        If xVendas.Tables.Contains("ITE") Then
                            For Each rIte In xVendas.Tables("ITE").Select().Where(Function(x) x("CFIPEDITE").ToString.Trim = cId)
                                Inserir(oConn, "MXITECFI", rIte, New Dictionary(Of String, Object) From {
                                    {"CFIPEDITE", nNum}, {"CFINLJITE", maxCFG.CFINLJCTR}})
                            Next
                        End If
                        nInc += 1
                    Next
                Catch ex As Exception
                    oConn.mxSetErro(ex)
                    Return ex.Message
                Finally
                    oConn.mxEndTrans(NameOf(mxIncluirVenda))
                End Try
            End Using
            Return "OK - " & nInc
        End Function

        ''' <summary>Inserts the row's columns that the table has, converted to its types, with the given values over them.</summary>
        Private Shared Sub Inserir(oConn As maxConexao, cTabela As String, oRow As DataRow, hFixos As Dictionary(Of String, Object))
            Dim dtTab As New DataTable
            oConn.ExecuteSQL("SELECT * FROM " & cTabela & " LIMIT 0", dtTab)
            Dim hVal As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each oCol As DataColumn In oRow.Table.Columns
                If dtTab.Columns.Contains(oCol.ColumnName) AndAlso Not IsDBNull(oRow(oCol)) Then hVal(oCol.ColumnName) = oRow(oCol)
            Next
            For Each kv In hFixos
                hVal(kv.Key) = kv.Value
            Next
            hVal.Remove("SR_RECNO")
            Dim aCampos = hVal.Keys.ToList
            Using cmd = oConn.NewCommand(String.Format("INSERT INTO {0} ({1}) VALUES ({2})", cTabela, String.Join(",", aCampos), String.Join(",", aCampos.Select(Function(c, i) "@p" & i))))
                For i = 0 To aCampos.Count - 1
                    cmd.Parameters.AddWithValue("p" & i, Convert.ChangeType(hVal(aCampos(i)), dtTab.Columns(aCampos(i)).DataType))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class
End Namespace
