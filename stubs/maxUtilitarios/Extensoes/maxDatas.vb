' Stand-in for the maker's date helpers (maxUtilitarios.Extensoes): elapsed time and seconds.
Imports System.Runtime.CompilerServices

Namespace maxUtilitarios.Extensoes
    Public Module maxDatas

        ''' <summary>The time from dIni to dFim (default: now) as "HH:MM:SS"; hours may pass 99.</summary>
        <Extension>
        Public Function ElapTime(dIni As Date, Optional dFim As Date = Nothing) As String
            Dim ts = If(dFim = Nothing, Now, dFim) - dIni
            Return String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(ts.TotalHours), ts.Minutes, ts.Seconds)
        End Function

        ''' <summary>Seconds since 1970-01-01 (with fractions).</summary>
        Public Function DateInSeconds(dValue As Date) As Double
            Return (dValue - New Date(1970, 1, 1)).TotalSeconds
        End Function
    End Module
End Namespace
