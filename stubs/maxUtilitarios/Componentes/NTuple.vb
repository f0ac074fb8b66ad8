' Stand-in for maxUtilitarios.Componentes.NTuple (the maker's framework): a key of several values
' that are equal when all their items are equal (for GroupBy over several columns).
Namespace maxUtilitarios.Componentes
    Public Class NTuple(Of T)
        Public ReadOnly Property Items As T()

        Public Sub New(aItems As IEnumerable(Of T))
            Items = aItems.ToArray()
        End Sub

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim oOther = TryCast(obj, NTuple(Of T))
            Return oOther IsNot Nothing AndAlso Items.SequenceEqual(oOther.Items)
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return Items.Aggregate(17, Function(h, x) (h << 5) Xor If(x Is Nothing, 0, x.GetHashCode()))
        End Function
    End Class
End Namespace
