' Stand-in for maxLib.maxProdutos.maxProduto: product rules of the ERP.
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxProdutos
    Public Class maxProduto
        Public Shared Function proTipoKit(cCodigo As Object, cTipo As Object, oConn As maxConexao) As Boolean
            Return maxKit.proTipoKit(cCodigo, cTipo, oConn)
        End Function

        ''' <summary>Test of the codes the ERP keeps for its own use (see maxSql.sqlInvalidCod).</summary>
        Public ReadOnly Property mxInvalidCod As New InvalidCod

        Public Class InvalidCod
            ''' <summary>True when the code starts with one of the ';'-separated prefixes of cPrefixos.</summary>
            Public Function Execute(cPrefixos As String, xCodigo As Object) As Boolean
                Dim cCodigo = maxUtilitarios.Extensoes.maxConv.UtoC(xCodigo).Trim
                Return cPrefixos.Split(";"c).Any(Function(c) c.Trim <> "" AndAlso cCodigo.StartsWith(c.Trim, StringComparison.OrdinalIgnoreCase))
            End Function
        End Class
    End Class
End Namespace
