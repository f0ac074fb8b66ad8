' Stand-in for maxUtilitarios.Extensoes.maxNumeric (the maker's framework): number helpers.
Namespace maxUtilitarios.Extensoes
    Public Module maxNumeric

        ''' <summary>nValue changed by nPercent per cent (a negative percentage lowers it): 200, -10 gives 180.</summary>
        Public Function Percent(nValue As Object, nPercent As Object) As Decimal
            Return Convert.ToDecimal(nValue) * (1D + Convert.ToDecimal(nPercent) / 100D)
        End Function

        ''' <summary>Rounds half away from zero.</summary>
        <Runtime.CompilerServices.Extension>
        Public Function mxRound(nValue As Decimal, Optional nDec As Integer = 2) As Decimal
            Return Math.Round(nValue, nDec, MidpointRounding.AwayFromZero)
        End Function

        Public Function mxRound(nValue As Object, Optional nDec As Integer = 2) As Decimal
            Return Math.Round(Convert.ToDecimal(nValue), nDec, MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>A value as text with nDec decimals, with the thousands separators when lMilhar ("V" value; the current culture).</summary>
        <Runtime.CompilerServices.Extension>
        Public Function FormataValor(nValue As Decimal, Optional cTipo As String = "V", Optional nDec As Integer = 2, Optional lMilhar As Boolean = True) As String
            Return nValue.ToString(If(lMilhar, "N", "F") & nDec)
        End Function
    End Module
End Namespace
