' Extends the order print parameters with one string, CEE.
Namespace Model
    Public Class csRelExpItensSeparacaoParam
        Inherits csRelImpPedParam

        Public Property CEE As String
    End Class
End Namespace
