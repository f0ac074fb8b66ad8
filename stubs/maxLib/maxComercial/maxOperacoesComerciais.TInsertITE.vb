' Stand-in for maxLib.maxComercial.maxOperacoesComerciais.TInsertITE: writes an item of a downloaded
' (delivery platform) order into MXITECFI; a missing description is taken from the product list
' MXLISCFI.
Imports maxUtilitarios.Componentes.Configuracoes

Namespace maxLib.maxComercial
    Partial Public Class maxOperacoesComerciais
        Public Class TInsertITE
            Public Sub GravaItemDownload(oDb As maxPrincipal.maxDataSetRepository, nPed As Object, cProduto As Object, nPreco As Object, cObs As Object, cDescricao As Object, nQtd As Object, nSeq As Object)
                Dim cDes As String = If(cDescricao, "").ToString.Trim
                If cDes = "" Then
                    Using cmd = oDb.mxConn.NewCommand("SELECT CFIDESLIS FROM MXLISCFI WHERE CFICODLIS = @pro LIMIT 1")
                        cmd.Parameters.AddWithValue("pro", cProduto.ToString)
                        cDes = If(cmd.ExecuteScalar(), "").ToString.Trim
                    End Using
                End If
                With oDb.MXITECFI
                    .mxAppend()
                    .mxReplace("CFIPEDITE", nPed)
                    .mxReplace("CFINLJITE", maxCFG.CFINLJCTR)
                    .mxReplace("CFISEQITE", nSeq)
                    .mxReplace("CFIPROITE", cProduto)
                    .mxReplace("CFIDESITE", cDes)
                    .mxReplace("CFIQTDITE", nQtd)
                    .mxReplace("CFIPRCITE", nPreco)
                    .mxReplace("CFIOBSITE", cObs)
                    .mxUnlock()
                End With
            End Sub
        End Class
    End Class
End Namespace
