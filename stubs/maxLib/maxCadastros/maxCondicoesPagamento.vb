' Stand-in for maxLib.maxCadastros.maxCondicoesPagamento: payment conditions (MXCPGCFI).
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxCadastros
    Public Class maxCondicoesPagamento
        ''' <summary>The price index of the condition: its own index, 1 when it has none.</summary>
        Public Shared Function cpgIndice(nDias As Integer, nCodCpg As Integer, nIndCpg As Decimal) As Decimal
            Return If(nIndCpg = 0, 1D, nIndCpg)
        End Function

        Public Shared Function cpgDescricao(dsCPG As maxDataSet) As String
            Return dsCPG.mxFieldValue("CFIDESCPG").ToString.Trim
        End Function

        Public Shared Function cpgQtdParcelas(dsCPG As maxDataSet) As Integer
            Return CInt(dsCPG.mxFieldValue("CFIPARCPG"))
        End Function
    End Class
End Namespace
