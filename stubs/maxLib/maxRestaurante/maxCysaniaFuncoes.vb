' Stand-in for maxLib.maxRestaurante.maxCysaniaFuncoes (the maker's restaurant library).
Imports maxUtilitarios
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxRestaurante
    Public Module maxCysaniaFuncoes

        ''' <summary>The version text, e.g. "10.18.S".</summary>
        Public Function VersaoCysania(cNumVer As String, cRlsVer As String, cObrVer As String) As String
            Return String.Join(".", cNumVer, cRlsVer, cObrVer)
        End Function

        ''' <summary>
        ''' The PIX QR code of an order, from the payment service (outside): its stand-in sends the
        ''' order code to servicos/pix/enviados and reads the answer from &lt;order&gt;.txt there; "" when none.
        ''' </summary>
        Public Function RetQrCodePIX(cCodPed As String, oConn As maxConexao) As String
            maxServicoWeb.Gravar("PIX", "qrcode_" & cCodPed, cCodPed, "txt")
            Return If(maxServicoWeb.Texto("PIX", cCodPed & ".txt"), "").Trim
        End Function
    End Module
End Namespace
