' Stand-in for maxUtilitarios.Extensoes.maxValid (the maker's framework): emptiness tests.
Imports System.Runtime.CompilerServices

Namespace maxUtilitarios.Extensoes
    Public Module maxValid

        ''' <summary>
        ''' True for Nothing, DBNull, blank text, zero, the empty date, False and empty collections.
        ''' A plain function (not an extension on Object), so Empty(x) inside a Form binds here.
        ''' </summary>
        Public Function Empty(xValue As Object) As Boolean
            If xValue Is Nothing OrElse IsDBNull(xValue) Then Return True
            If TypeOf xValue Is String Then Return CStr(xValue).Trim = ""
            If TypeOf xValue Is Char Then Return Char.IsWhiteSpace(CChar(xValue))
            If TypeOf xValue Is Date Then Return CDate(xValue) = Date.MinValue
            If TypeOf xValue Is Boolean Then Return Not CBool(xValue)
            If TypeOf xValue Is ICollection Then Return DirectCast(xValue, ICollection).Count = 0
            If IsNumeric(xValue) Then Return CDec(xValue) = 0
            Return False
        End Function

        <Extension>
        Public Function Empty(aValues As ICollection) As Boolean
            Return aValues Is Nothing OrElse aValues.Count = 0
        End Function

        ''' <summary>A picker with a check box left unchecked.</summary>
        <Extension>
        Public Function Empty(oPicker As Windows.Forms.DateTimePicker) As Boolean
            Return oPicker.ShowCheckBox AndAlso Not oPicker.Checked
        End Function

        ''' <summary>True for a CPF: 11 digits once the mask is taken off.</summary>
        Public Function IsCpf(xDoc As Object) As Boolean
            Return maxStr.Clear_NovoCPF(xDoc).Length = 11
        End Function

        ''' <summary>True for a non-empty text of digits only.</summary>
        Public Function isOnlyNumber(cText As String) As Boolean
            Return Not String.IsNullOrEmpty(cText) AndAlso cText.All(AddressOf Char.IsDigit)
        End Function

        ''' <summary>True for Decimal.MinValue, the mark of a value not yet loaded.</summary>
        <Extension>
        Public Function mxIsNull(nValue As Decimal) As Boolean
            Return nValue = Decimal.MinValue
        End Function
    End Module
End Namespace
