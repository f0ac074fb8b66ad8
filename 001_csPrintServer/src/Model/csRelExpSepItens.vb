Namespace Model
    ''' <summary>
    ''' One item line of the separation slip.
    ''' </summary>
    Public Class csRelExpSepItens
        ''' <summary>
        ''' The numeric columns (CFITESIPE, CFIQTPIPE, CFIPRCIPE, PET_COD, PET_QTD_ENTREGA) are
        ''' Decimal and the rest are String, so a value read as another numeric type is converted to
        ''' Decimal when it is assigned.
        ''' </summary>
        Public Property CFITESIPE As Decimal
        Public Property CFIDESTES As String
        Public Property CFIDESIPE As String
        Public Property CFIQTPIPE As Decimal
        Public Property CFIPRCIPE As Decimal
        Public Property CFIEMBIPE As String
        Public Property PET_COD As Decimal
        Public Property LOCAL_ESTOQUE As String
        Public Property PET_QTD_ENTREGA As Decimal
        Public Property CFIPROIPE As String
    End Class
End Namespace
