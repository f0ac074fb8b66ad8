' Stand-in for maxLib.maxComercial.maxOperacoesComerciais.TipoPED: the kind of an order operation.
Namespace maxLib.maxComercial
    Partial Public Class maxOperacoesComerciais
        Public Enum TipoPED
            nTipoVenda
            nOrcamento
        End Enum
    End Class
End Namespace
