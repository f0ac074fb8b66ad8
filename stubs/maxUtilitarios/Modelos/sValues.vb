' Stand-in for maxUtilitarios.Modelos.sValues (the maker's framework): a name and its value.
Namespace maxUtilitarios.Modelos
    Public Structure sValues
        Public Property Nome As String
        Public Property Valor As Object

        Public Sub New(cNome As String, xValor As Object)
            Nome = cNome
            Valor = xValor
        End Sub
    End Structure
End Namespace
