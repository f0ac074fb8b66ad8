' Stand-in for maxUtilitarios.Extensoes.maxStr (the maker's framework): text helpers.
Imports System.Runtime.CompilerServices

Namespace maxUtilitarios.Extensoes
    Public Module maxStr

        ''' <summary>Part of cText from 1-based nStart, nLen characters (all the rest when omitted).</summary>
        <Extension>
        Public Function Subs(cText As String, nStart As Integer, Optional nLen As Integer = -1) As String
            If cText Is Nothing OrElse nStart > cText.Length Then Return ""
            Dim nFrom = Math.Max(nStart, 1) - 1
            Dim nMax = cText.Length - nFrom
            Return cText.Substring(nFrom, If(nLen < 0, nMax, Math.Min(nLen, nMax)))
        End Function

        ''' <summary>A CPF (11 digits) as 000.000.000-00 or a CNPJ (14 digits) as 00.000.000/0000-00; other text as it is.</summary>
        Public Function FormataCnpjCpf(xDoc As Object) As String
            Dim cText = If(xDoc, "").ToString.Trim
            Dim cDig = New String(cText.Where(AddressOf Char.IsDigit).ToArray)
            If cDig.Length = 11 Then Return $"{cDig.Substring(0, 3)}.{cDig.Substring(3, 3)}.{cDig.Substring(6, 3)}-{cDig.Substring(9, 2)}"
            If cDig.Length = 14 Then Return $"{cDig.Substring(0, 2)}.{cDig.Substring(2, 3)}.{cDig.Substring(5, 3)}/{cDig.Substring(8, 4)}-{cDig.Substring(12, 2)}"
            Return cText
        End Function

        ''' <summary>True when xValue (trimmed) is one of the '|'-separated items of cList.</summary>
        Public Function FoundStr(xValue As Object, cList As String, Optional lMatchCase As Boolean = True) As Boolean
            Dim cmp = If(lMatchCase, StringComparer.Ordinal, StringComparer.OrdinalIgnoreCase)
            Return cList.Split("|"c).Contains(If(xValue, "").ToString.Trim, cmp)
        End Function

        ''' <summary>Text for an HTML page: special characters encoded, line breaks as &lt;br/&gt;.</summary>
        Public Function FormataHtml(cText As String, Optional lX As Boolean = False) As String
            Return Net.WebUtility.HtmlEncode(If(cText, "")).Replace(vbCrLf, "<br/>").Replace(vbLf, "<br/>")
        End Function

        ''' <summary>The text without the mask characters . - / ( ).</summary>
        Public Function TiraMascara(xText As Object) As String
            Return ClearMasc(xText, ".-/()")
        End Function

        <Extension>
        Public Function QuotedStr(cText As String) As String
            Return "'" & cText.Replace("'", "''") & "'"
        End Function

        Public Function PadL(cText As String, nLen As Integer, Optional cFill As String = " ") As String
            Return cText.PadLeft(nLen, cFill(0))
        End Function

        ''' <summary>Text stored with DOS (code page 850) characters, read back as they were meant.</summary>
        Public Function ChrDosToWin(cText As String) As String
            If cText Is Nothing Then Return cText
            Return Text.Encoding.GetEncoding(850).GetString(Text.Encoding.GetEncoding(1252).GetBytes(cText))
        End Function

        ''' <summary>The text with each character of cChars replaced by cRepl (by default the mask characters . - / ( ) and blanks removed).</summary>
        Public Function ClearMasc(xText As Object, Optional cChars As String = ".-/() ", Optional cRepl As String = "") As String
            Dim sb As New Text.StringBuilder
            For Each c In If(xText, "").ToString
                If cChars.Contains(c) Then sb.Append(cRepl) Else sb.Append(c)
            Next
            Return sb.ToString
        End Function

        ''' <summary>A CPF/CNPJ (also the letter-and-digit CNPJ) without its mask: letters and digits only, upper case.</summary>
        Public Function Clear_NovoCPF(xDoc As Object, Optional nX As Integer = 0, Optional lX As Boolean = True) As String
            Return New String(If(xDoc, "").ToString.Where(AddressOf Char.IsLetterOrDigit).ToArray).ToUpper
        End Function

        ''' <summary>cBefore + value + cAfter, or "" when the value is empty.</summary>
        Public Function NoEmpty(xValue As Object, Optional cBefore As String = "", Optional cAfter As String = "", Optional lX As Boolean = True) As String
            Return If(maxValid.Empty(xValue), "", cBefore & xValue.ToString & cAfter)
        End Function

        ''' <summary>A number as text with zeros on the left: StrZero(5, 3, 0) gives "005".</summary>
        Public Function StrZero(nValue As Object, nLen As Integer, Optional nDec As Integer = 0) As String
            Return CDec(Val(nValue)).ToString("F" & nDec, Globalization.CultureInfo.InvariantCulture).PadLeft(nLen, "0"c)
        End Function

        ''' <summary>The items joined by cSep, each quoted ('a','b') with lQuote and trimmed with lTrim.</summary>
        Public Function strJoin(aItems As Object(), cSep As String, Optional lX As Boolean = False, Optional lQuote As Boolean = False, Optional lTrim As Boolean = False) As String
            Return String.Join(cSep, aItems.Select(Function(o) If(o, "").ToString).Select(Function(c) If(lTrim, c.Trim, c)).Select(Function(c) If(lQuote, QuotedStr(c), c)))
        End Function

        Public Function strToArray(cText As String, cSep As String) As String()
            Return If(cText, "").Split({cSep}, StringSplitOptions.None)
        End Function

        ''' <summary>The inverse of ChrDosToWin: Windows text in the DOS code page.</summary>
        <Extension>
        Public Function ChrWinToDos(cText As String) As String
            If cText Is Nothing Then Return cText
            Return Text.Encoding.GetEncoding(1252).GetString(Text.Encoding.GetEncoding(850).GetBytes(cText))
        End Function

        ''' <summary>The text trimmed, with each run of spaces made one.</summary>
        <Extension>
        Public Function TiraEspacos(cText As String) As String
            Return Text.RegularExpressions.Regex.Replace(If(cText, "").Trim, " {2,}", " ")
        End Function

        ''' <summary>The text padded with spaces or cut to nLen characters.</summary>
        <Extension>
        Public Function PadR(cText As String, nLen As Integer) As String
            Return If(cText, "").PadRight(nLen).Substring(0, nLen)
        End Function

        ''' <summary>True when the text holds any of the pieces.</summary>
        <Extension>
        Public Function mxContains(cText As String, aPieces As String(), Optional lIgnoreCase As Boolean = False) As Boolean
            Return aPieces.Any(Function(c) If(cText, "").IndexOf(c, If(lIgnoreCase, StringComparison.OrdinalIgnoreCase, StringComparison.Ordinal)) >= 0)
        End Function

        ''' <summary>cBefore + text + cAfter, or "" when the text is empty (called as c.NoEmpty(...)).</summary>
        <Extension>
        Public Function NoEmpty(cValue As String, Optional cBefore As String = "", Optional cAfter As String = "", Optional lX As Boolean = True) As String
            Return NoEmpty(CObj(cValue), cBefore, cAfter, lX)
        End Function

        ''' <summary>Store and code as "store-code" with the code in 6 digits, e.g. (2, 15) gives "2-000015".</summary>
        Public Function FormataLojCod(nLoja As Object, nCodigo As Object) As String
            Return $"{Convert.ToInt64(nLoja)}-{Convert.ToInt64(nCodigo):000000}"
        End Function
    End Module
End Namespace
