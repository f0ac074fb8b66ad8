' Stand-in for maxLib.maxProdutos.maxKit: kits (products of type 'K' in MXLISCFI.CFITIPLIS) and
' their stock, which is how many whole kits the components' stock (kit table MXKITCFI: kit
' CFICODKIT, component CFIPROKIT, quantity CFIQTDKIT) makes in a store.
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxProdutos
    Public Module maxKit
        Public Function proTipoKit(cCodigo As Object, cTipo As Object, oConn As maxConexao) As Boolean
            Return (If(cTipo, "").ToString.Trim.ToUpper = "K")
        End Function

        Public Function kitEstoque(cCodigo As Object, nTabela As Short, nLoja As Short, oConn As maxConexao) As Decimal
            Using cmd = oConn.NewCommand("SELECT COALESCE(MIN(FLOOR(COALESCE(E.CFIESTEST, 0) / K.CFIQTDKIT)), 0) FROM MXKITCFI K LEFT JOIN MXESTCFI E ON E.CFIPROEST = K.CFIPROKIT AND E.CFINLJEST = @nlj WHERE K.CFICODKIT = @kit AND K.CFIQTDKIT > 0")
                cmd.Parameters.AddWithValue("nlj", CInt(nLoja))
                cmd.Parameters.AddWithValue("kit", cCodigo.ToString)
                Return Convert.ToDecimal(cmd.ExecuteScalar())
            End Using
        End Function
    End Module
End Namespace
