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

            ''' <summary>The address in one line: "street, number, complement - district - city/UF - CEP".</summary>
            Public Function toFormat() As String
                Dim f = Function(cSep As String, a As String()) String.Join(cSep, a.Where(Function(c) Not String.IsNullOrWhiteSpace(c)).Select(Function(c) c.Trim))
                Return f(" - ", {f(", ", {Logradouro, Numero, Complemento}), Bairro, f("/", {Cidade, UF}), CEP})
            End Function

            Public Sub Dispose() Implements IDisposable.Dispose
            End Sub
        End Class
    End Class
End Namespace
