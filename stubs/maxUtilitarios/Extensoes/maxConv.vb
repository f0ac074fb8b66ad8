' Stand-in for maxUtilitarios.Extensoes.maxConv (the maker's framework): conversions.
Imports System.Globalization
Imports System.Runtime.CompilerServices

Namespace maxUtilitarios.Extensoes
    Public Module maxConv

        ''' <summary>xValue, or xDefault when xValue is empty.</summary>
        Public Function GetNoEmpty(xValue As Object, xDefault As Object) As Object
            Return If(maxValid.Empty(xValue), xDefault, xValue)
        End Function

        ''' <summary>The number made negative: -|nValue|.</summary>
        Public Function Negativa(nValue As Object) As Decimal
            Return -Math.Abs(Convert.ToDecimal(nValue))
        End Function

        ''' <summary>A number as text (invariant), e.g. 2 gives "2".</summary>
        Public Function StrDef(nValue As Object) As String
            Return NumToStr(nValue)
        End Function

        <Extension>
        Public Function GetNoEmpty(cValue As String, cDefault As String) As String
            Return If(maxValid.Empty(cValue), cDefault, cValue)
        End Function

        ''' <summary>A date as "yyyyMMdd", or with cSep between the parts ("yyyy-MM-dd").</summary>
        <Extension>
        Public Function DToS(dValue As Date, Optional cSep As String = "") As String
            Return dValue.ToString($"yyyy'{cSep}'MM'{cSep}'dd", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>The date of a "yyyyMMdd" (or "yyyy-MM-dd") text.</summary>
        <Extension>
        Public Function StoD(cValue As String) As Date
            Return Date.ParseExact(cValue.Replace("-", "").Trim, "yyyyMMdd", CultureInfo.InvariantCulture)
        End Function

        Public Function NumToStr(nValue As Object) As String
            Return Convert.ToDecimal(nValue).ToString(CultureInfo.InvariantCulture)
        End Function

        ''' <summary>An enum value's number.</summary>
        <System.Runtime.CompilerServices.Extension>
        Public Function EnumToInt(eValue As [Enum]) As Integer
            Return Convert.ToInt32(eValue)
        End Function

        ''' <summary>A date as "dd/MM/yyyy" (cSep between the parts); "" for the empty date.</summary>
        Public Function DToC(dValue As Object, Optional cSep As String = "/") As String
            If maxValid.Empty(dValue) Then Return ""
            Return CDate(dValue).ToString($"dd'{cSep}'MM'{cSep}'yyyy", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>The date of a "dd/MM/yyyy" text (any of / . - between the parts); the empty date when it is none.</summary>
        Public Function CtoD(cValue As String) As Date
            Dim dValue As Date
            Date.TryParseExact(If(cValue, "").Trim.Replace(".", "/").Replace("-", "/"), {"d/M/yyyy", "d/M/yy"}, CultureInfo.InvariantCulture, DateTimeStyles.None, dValue)
            Return dValue
        End Function

        ''' <summary>
        ''' A date laid out by cFormat, the parts DD, MM, AA or AAAA in the order given with cSep
        ''' between them: "AAAAMMDD" gives "20261214". "" for the empty date.
        ''' </summary>
        Public Function fDate(dValue As Object, cFormat As String, Optional cSep As String = "/", Optional lX As Boolean = False) As String
            If maxValid.Empty(dValue) Then Return ""
            Dim aParts = Text.RegularExpressions.Regex.Matches(cFormat.ToUpper, "AAAA|AA|MM|DD").Cast(Of Text.RegularExpressions.Match)
            Return String.Join(cSep, aParts.Select(Function(m) CDate(dValue).ToString(m.Value.Replace("A", "y").Replace("D", "d"), CultureInfo.InvariantCulture)))
        End Function

        ''' <summary>Any value as text: "" for Nothing/DBNull, a date as DToC, a number invariant.</summary>
        Public Function UtoC(xValue As Object) As String
            If xValue Is Nothing OrElse IsDBNull(xValue) Then Return ""
            If TypeOf xValue Is Date Then Return DToC(xValue)
            Return Convert.ToString(xValue, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>A number rounded to nDec decimals, right-aligned in nLen characters: (3000, 15, 0) gives 11 blanks and "3000".</summary>
        Public Function StrDef(nValue As Object, nLen As Integer, nDec As Integer) As String
            Return Math.Round(Convert.ToDecimal(nValue), nDec, MidpointRounding.AwayFromZero).ToString("F" & nDec, CultureInfo.InvariantCulture).PadLeft(nLen)
        End Function

        ''' <summary>A date as "dd/MM/yyyy"; "" for the empty date.</summary>
        Public Function fDate(dValue As Object) As String
            Return fDate(dValue, "DDMMAAAA")
        End Function

        ''' <summary>
        ''' The address of a document: cName?name=value&amp;... (values escaped when lEscape), e.g.
        ''' "csRelImpPedDAO?SR_RECNO=5&amp;CFICODPED=10".
        ''' </summary>
        Public Function DefineURL(cName As String, aValues As List(Of Modelos.sValues), Optional lEscape As Boolean = True) As String
            Return cName & "?" & String.Join("&", aValues.Select(Function(v) v.Nome & "=" & If(lEscape, Uri.EscapeDataString(UtoC(v.Valor)), UtoC(v.Valor))))
        End Function

        ''' <summary>The value of cKey in an address made by DefineURL; "" when it has none.</summary>
        Public Function GetURLValue(cURL As String, cKey As String) As String
            For Each cPart In If(cURL, "").Split("?"c).Last.Split("&"c)
                Dim a = cPart.Split({"="c}, 2)
                If a.Length = 2 AndAlso a(0).Equals(cKey, StringComparison.OrdinalIgnoreCase) Then Return Uri.UnescapeDataString(a(1))
            Next
            Return ""
        End Function
    End Module
End Namespace
