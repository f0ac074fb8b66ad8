Namespace Model
    ''' <summary>
    ''' Header of the separation slip: the delivery order, its customer, address, warehouse and dates.
    ''' </summary>
    Public Class csRelExpSepItensInfo
        ''' <summary>
        ''' CFINLJPET, CFICODPET, CFIPEDPET, CFICLIPET, CFIDTPPET, CFIREPPET and PETVLR are Decimal,
        ''' and every other property is a String.
        ''' </summary>
        Public Property NOMCLI As String
        Public Property CFINLJPET As Decimal
        Public Property CFICODPET As Decimal
        Public Property CFIPEDPET As Decimal
        Public Property CFICLIPET As Decimal
        Public Property ENDERECO As String
        Public Property CFIDTPPET As Decimal
        Public Property DEPOSITO As String
        Public Property CFIREPPET As Decimal
        Public Property DESREP As String
        Public Property DESPED As String
        Public Property CFISTAPET As String
        ''' <summary>
        ''' DATA_ENTREGA, HORARIO_ENTREGA and EMISSAO are Strings, not Date, so they must already be
        ''' formatted when set, and the slip prints that text unchanged.
        ''' </summary>
        Public Property DATA_ENTREGA As String
        Public Property HORARIO_ENTREGA As String
        Public Property PRIORIDADE As String
        Public Property EMISSAO As String
        Public Property CodConferencia As String
        Public Property OBSERVACAO As String
        Public Property PETVLR As Decimal
    End Class
End Namespace
