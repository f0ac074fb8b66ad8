' Holds one transfer item line. csRelImpressaoTransferenciaDAO fills it for each expanded row,
' with CFITOTITF set to quantity times price.
Namespace Model
    Public Class csRelImpressaoTransferenciaItens
        Public Property CFIPROITF As String

        Public Property CFIDESITF As String

        Public Property CFIQTDITF As Decimal

        Public Property CFIEMBITF As String

        Public Property CFIPRCITF As Decimal

        Public Property CFINDQEMB As Decimal

        Public Property CFITOTITF As Decimal
    End Class
End Namespace
