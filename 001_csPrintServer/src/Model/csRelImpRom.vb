Namespace Model
    ''' <summary>
    ''' One row of the packing list (data source csRelImpRom): the order row plus the carrier and delivery columns of cs_imp_Romaneio.
    ''' </summary>
    Public Class csRelImpRom
        Inherits csRelImpPed

        Public Property ItemPrecoTotalTitulo As String
        Public Property TransportadoraCodigo As Decimal
        Public Property TransportadoraNome As String
        Public Property TransportadoraEndereco As String
        Public Property DepositoRetirada As String
        Public Property EntregaCodigo As Decimal
        Public Property EntregaPrioridade As String
        Public Property EntregaData As String
        Public Property EntregaHorario As String
    End Class
End Namespace
