' Stand-in for maxLib.maxECommerce.xDadosProdutoImagem: an image of a product sent to the shop.
Namespace maxLib.maxECommerce
    Public Class xDadosProdutoImagem
        Public Property cPath As String
        Public Property uImagem As Object
        Public Property nSequencia As Integer
        Public Property cExtensaoArquivo As String
    End Class
End Namespace
