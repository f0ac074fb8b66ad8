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

        ''' <summary>Text stored with DOS (code page 850) characters, read back as they were meant.</summary>
        ''' <summary>Text for an HTML page: special characters encoded, line breaks as &lt;br/&gt;.</summary>
        Public Function FormataHtml(cText As String, Optional lX As Boolean = False) As String
            Return Net.WebUtility.HtmlEncode(If(cText, "")).Replace(vbCrLf, "<br/>").Replace(vbLf, "<br/>")
        End Function

        ''' <summary>The text without the mask characters . - / ( ).</summary>
        Public Function TiraMascara(xText As Object) As String
            Return New String(If(xText, "").ToString.Where(Function(c) Not ".-/()".Contains(c)).ToArray)
        End Function

        <Extension>
        Public Function QuotedStr(cText As String) As String
            Return "'" & cText.Replace("'", "''") & "'"
        End Function

        Public Function PadL(cText As String, nLen As Integer, Optional cFill As String = " ") As String
            Return cText.PadLeft(nLen, cFill(0))
        End Function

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
    End Module
End Namespace
