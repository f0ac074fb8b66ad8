Namespace Model
    ''' <summary>
    ''' Header of the transfer print. The first properties are filled by name from the selected columns (same names and types); the rest are set by AddBind.
    ''' </summary>
    Public Class csRelImpressaoTransferencia
        Public Property CFICODTRF As Integer
        Public Property CFINLJTRF As Integer
        Public Property CFIDATTRF As Date
        Public Property CFISTATRF As String
        Public Property CFIST2TRF As String
        Public Property CFIVALTRF As Decimal
        Public Property CFILOJTRF As Integer
        Public Property CFINOMLOJ As String
        Public Property CFIFANLOJ As String
        Public Property CFIREPTRF As Integer
        Public Property CFINOMREP As String
        Public Property CFIOBSTRF As String
        Public Property CodigoConf As String
        Public Property StatusImpresso As String
        Public Property StatusTransferencia As String
        Public Property Origem As String
        Public Property Destino As String
        Public Property Responsavel As String
    End Class
End Namespace
