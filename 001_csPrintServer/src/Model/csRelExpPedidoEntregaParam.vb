' Adds a Boolean IVE and a string ImpAssinatura to csRelExpItensSeparacaoParam.
Namespace Model
    Public Class csRelExpPedidoEntregaParam
        Inherits csRelExpItensSeparacaoParam

        Public Property IVE As Boolean

        Public Property ImpAssinatura As String
    End Class
End Namespace
