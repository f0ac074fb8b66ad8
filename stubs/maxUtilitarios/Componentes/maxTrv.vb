' Stand-in for maxUtilitarios.Componentes.maxTrv (the maker's framework): its hidden strings are
' not decoded; Transf_String hands the text back as it is.
Namespace maxUtilitarios.Componentes
    Public Module maxTrv
        Public Enum eCriptar
            GSeguranca
        End Enum

        Public Function Transf_String(xText As Object, nModo As eCriptar) As String
            Return If(xText, "").ToString
        End Function
    End Module
End Namespace
