' Stand-in for maxLib.maxProdutos.maxMaquinas: the machine-made items' colour and formula lists
' (csProcessaOrcamento only creates them empty).
Namespace maxLib.maxProdutos
    Public Class maxMaquinas
        Public Structure sCOV
            Public cProduto As String
        End Structure
        Public Structure sFCV
            Public cProduto As String
        End Structure
    End Class
End Namespace
