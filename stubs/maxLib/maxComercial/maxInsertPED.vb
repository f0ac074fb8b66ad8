' Stand-in for maxLib.maxComercial.maxInsertPED (the maker's order writer), as csProcessaOrcamento
' uses it: the caller positions oDS.MXPEDCFI on the quote and loads tempPED/tempITE with the
' order and its items; V_Estoq_Geral_Cpl checks the items against the stock table MXESTCFI;
' Execute("ALT") writes tempPED over the stored order (with the total and customer name) and the
' items over theirs, in one transaction. A failure is left on mxConn (mxErro, mxErroMsg).
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxComercial
    Public Class maxInsertPED

        Public Class NotVars
            Public PERCEN As Decimal
            Public OPCPED As maxOperacoesComerciais.TipoPED
            Public CODPED As Long
            Public CODCLI As Integer
            Public NOMCLI As String
            Public FANCLI As String
            Public RECPED As String
        End Class

        Public Property mxConn As maxConexao
        Public Property oDS As maxPrincipal.maxDataSetRepository
        Public Property tempPED As maxDataSet
        Public Property tempITE As maxDataSet
        Public Property tempPET As maxDataSet
        Public Property aMqCorST As List(Of maxProdutos.maxMaquinas.sCOV)
        Public Property aMqFrmST As List(Of maxProdutos.maxMaquinas.sFCV)
        Public Property mxNotVars As New NotVars
        Public Property cPrioridade As String
        Public Property cPintor As String
        Public Property TOTPED As Decimal
        Public Property lModoCaixa As Boolean

        ''' <summary>Valid when every item's quantity is in stock in its store; the short products go into aCheck and mxMensagem2.</summary>
        Public Function V_Estoq_Geral_Cpl(cAlias As String, oITE As maxDataSet, aMqFrm As List(Of maxProdutos.maxMaquinas.sFCV), lX As Boolean, aCheck As List(Of maxProdutos.maxEstoque.sCheck)) As maxInput.Retorno
            Dim oRet As New maxInput.Retorno With {.mxValido = True}
            For Each oRow As DataRow In oITE.mxRetTable.Rows
                Dim nEst As Decimal
                Using cmd = mxConn.NewCommand("SELECT COALESCE(SUM(CFIESTEST), 0) FROM MXESTCFI WHERE CFIPROEST = @pro AND CFINLJEST = @nlj")
                    cmd.Parameters.AddWithValue("pro", oRow("CFIPROITE").ToString.Trim)
                    cmd.Parameters.AddWithValue("nlj", CInt(oRow("CFINLJITE")))
                    nEst = Convert.ToDecimal(cmd.ExecuteScalar())
                End Using
                If CDec(oRow("CFIQTDITE")) > nEst Then
                    aCheck.Add(New maxProdutos.maxEstoque.sCheck With {.cProduto = oRow("CFIPROITE").ToString.Trim})
                    oRet.mxValido = False
                    oRet.mxMensagem2 &= String.Format("Produto {0}: pedido {1}, estoque {2}", oRow("CFIPROITE").ToString.Trim, oRow("CFIQTDITE"), nEst) & vbCrLf
                End If
            Next
            Return oRet
        End Function

        Public Sub Execute(cOper As String, nOpc As maxOperacoesComerciais.TipoPED, cX As String)
            Try
                mxConn.mxBeginTrans("maxInsertPED", {"PED", "ITE"})
                With oDS.MXPEDCFI
                    .mxRecLock()
                    .Repl_Field(tempPED.mxRetRow, False, Nothing, New List(Of String) From {"SR_RECNO"})
                    .mxReplace("CFIVALPED", TOTPED)
                    .mxReplace("CFINCLPED", mxNotVars.NOMCLI)
                    .mxUnlock()
                End With
                Using dsITE As New maxDataSet(mxConn, eConnection.Default, "ITE")
                    For Each oRow As DataRow In tempITE.mxRetTable.Rows
                        If dsITE.mxGoTo(oRow("SR_RECNO")) Then
                            dsITE.Repl_Field(oRow, False, Nothing, New List(Of String) From {"SR_RECNO"})
                            dsITE.mxUnlock()
                        End If
                    Next
                End Using
            Catch ex As Exception
                mxConn.mxSetErro(ex)
            Finally
                mxConn.mxEndTrans("maxInsertPED")
            End Try
        End Sub
    End Class
End Namespace
