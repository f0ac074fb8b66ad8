Namespace Model
    ''' <summary>
    ''' Parameters of the transfer print.
    ''' </summary>
    Public Class csRelImpressaoTransferenciasParam
        Public Property CFIDCPCTR As Integer
        Public Property CFIUCTCTR As Boolean
        Public Property lClicsPantanal As Boolean
        Public Property LogoEmpresa As Byte()
    End Class
End Namespace
