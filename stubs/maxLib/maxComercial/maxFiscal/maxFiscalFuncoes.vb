' Stand-in for maxLib.maxComercial.maxFiscal.maxFiscalFuncoes: fiscal helpers.
Namespace maxLib.maxComercial.maxFiscal
    Public Class maxFiscalFuncoes
        ''' <summary>The NF-e XML as stored without what the xBase storage leaves in it (NUL, end-of-file marks, padding).</summary>
        Public Shared Function RemoveCaracterHarbourXmlNFe(oXml As Object) As String
            If oXml Is Nothing OrElse IsDBNull(oXml) Then Return ""
            Return oXml.ToString.Replace(ChrW(0), "").Replace(ChrW(26), "").Trim
        End Function
    End Class
End Namespace
