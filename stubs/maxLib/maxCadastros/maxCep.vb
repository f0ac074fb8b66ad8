' Stand-in for maxLib.maxCadastros.maxCep (the maker's framework): the address parts of a CEP.
Namespace maxLib.maxCadastros
    Public Class maxCep
        Public Class Endereco
            Implements IDisposable

            Public Property Logradouro As String = ""
            Public Property Numero As String = ""
            Public Property Complemento As String = ""
            Public Property Bairro As String = ""
            Public Property Cidade As String = ""
            Public Property UF As String = ""
            Public Property CEP As String = ""

            Public Sub Dispose() Implements IDisposable.Dispose
            End Sub
        End Class
    End Class
End Namespace
