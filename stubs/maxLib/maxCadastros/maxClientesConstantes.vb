' Stand-in for maxLib.maxCadastros.maxClientesConstantes (the maker's framework): a customer's
' address and CNPJ/CPF read from the current row of a MXCLICFI dataset.
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxCadastros
    Public Class maxClientesConstantes
        ''' <summary>The address kind: its number n picks the columns CFI..nCLI (1 the main address).</summary>
        Public Enum eTipoEnd
            Principal = 1
        End Enum

        Public Shared Function GetCliEndereco(CLI As maxDataSet, eTipo As eTipoEnd) As maxCep.Endereco
            Dim n = CInt(eTipo)
            Dim f = Function(cPart As String) maxUtilitarios.Extensoes.maxConv.UtoC(CLI.mxFieldValue($"CFI{cPart}{n}CLI"))
            Return New maxCep.Endereco With {.Logradouro = f("EN"), .Numero = f("NE"), .Complemento = f("CP"), .Bairro = f("BA"),
                                             .Cidade = f("CI"), .UF = f("UF"), .CEP = f("CE")}
        End Function

        ''' <summary>The customer's CPF (CFICPFCLF) for a person (CFIPESCLI "F"), else the CNPJ (CFICGCCLI).</summary>
        Public Shared Function GetCliCnp(CLI As maxDataSet) As String
            Return maxUtilitarios.Extensoes.maxConv.UtoC(CLI.mxFieldValue(If(maxUtilitarios.Extensoes.maxConv.UtoC(CLI.mxFieldValue("CFIPESCLI")).Trim.ToUpper = "F", "CFICPFCLF", "CFICGCCLI")))
        End Function
    End Class
End Namespace
