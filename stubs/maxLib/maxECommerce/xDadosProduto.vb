' Stand-in for the product record of maxLib.maxECommerce.maxMagento (mxDadosProduto): what the code
' fills before sending a product or its stock to the shop.
Namespace maxLib.maxECommerce
    Public Class xDadosProduto
        Public Property cId As String = ""
        Public Property cCodigo As String = ""
        Public Property cCodigoBarras As String = ""
        Public Property cDescricao As String = ""
        Public Property cDescricaoRapida As String = ""
        Public Property cEspecificacao As String = ""
        Public Property cFabricante As String = ""
        Public Property cYouTube As String = ""
        Public Property cDestaque As String = ""
        Public Property aIdCategorias As String() = {}
        Public Property lGerenciarEstoque As Boolean
        Public Property nEstoque As Long
        Public Property nComprimento As Decimal
        Public Property nLargura As Decimal
        Public Property nAltura As Decimal
        Public Property nPeso As Decimal
        Public Property nPreco As Decimal
        Public Property nPrecoComDesconto As Decimal
        Public Property aPrecos As New List(Of String())
        Public Property aImagens As New List(Of xDadosProdutoImagem)

        Public Sub AddImagem(oImagem As xDadosProdutoImagem)
            aImagens.Add(oImagem)
        End Sub

        Public Sub Clear()
            cId = "" : cCodigo = "" : cCodigoBarras = "" : cDescricao = "" : cDescricaoRapida = ""
            cEspecificacao = "" : cFabricante = "" : cYouTube = "" : cDestaque = "" : aIdCategorias = {}
            lGerenciarEstoque = False : nEstoque = 0 : nComprimento = 0 : nLargura = 0 : nAltura = 0
            nPeso = 0 : nPreco = 0 : nPrecoComDesconto = 0 : aPrecos.Clear() : aImagens.Clear()
        End Sub
    End Class
End Namespace
