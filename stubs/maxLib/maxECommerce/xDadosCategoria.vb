' Stand-in for the category record of maxLib.maxECommerce.maxMagento (mxDadosCategoria).
Namespace maxLib.maxECommerce
    Public Class xDadosCategoria
        Public Property nId As Integer
        Public Property nParentId As Integer
        Public Property cCodigo As String = ""
        Public Property cNome As String = ""
        Public Property lAtiva As Boolean = True
    End Class
End Namespace
