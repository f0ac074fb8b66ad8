' Stand-in for maxLib.maxProdutos.maxProduto: product rules of the ERP.
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxProdutos
    Public Class maxProduto
        Public Shared Function proTipoKit(cCodigo As Object, cTipo As Object, oConn As maxConexao) As Boolean
            Return maxKit.proTipoKit(cCodigo, cTipo, oConn)
        End Function
    End Class
End Namespace
