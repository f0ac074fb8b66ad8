' Stand-in for maxLib.maxProdutos.maxEstoque: the stock of the product MXLISCFI stands on, read
' from the ERP's stock table MXESTCFI (one row per product and store).
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxProdutos
    Public Class maxEstoque
        Public Property mxConn As maxConexao
        Public Property MXLISCFI As maxDataSet

        ''' <summary>A product short of stock (maxInsertPED.V_Estoq_Geral_Cpl).</summary>
        Public Structure sCheck
            Public cProduto As String
        End Structure

        ''' <summary>Field CFI&lt;cCampo&gt;EST of the current product in store nLoja (e.g. "EST": the quantity); 0 when none.</summary>
        Public Function EstCampo(cCampo As String, nLoja As Short, nTabela As Short) As Decimal
            Using cmd = mxConn.NewCommand(String.Format("SELECT CFI{0}EST FROM MXESTCFI WHERE CFIPROEST = @pro AND CFINLJEST = @nlj LIMIT 1", cCampo))
                cmd.Parameters.AddWithValue("pro", MXLISCFI.mxFieldValue("CFICODLIS").ToString)
                cmd.Parameters.AddWithValue("nlj", CInt(nLoja))
                Dim o = cmd.ExecuteScalar()
                Return If(o Is Nothing OrElse IsDBNull(o), 0D, Convert.ToDecimal(o))
            End Using
        End Function
    End Class
End Namespace
