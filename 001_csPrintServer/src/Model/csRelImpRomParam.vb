Namespace Model
    ''' <summary>
    ''' Packing list parameters: the order print parameters plus whether values print.
    ''' </summary>
    Public Class csRelImpRomParam
        Inherits csRelImpPedParam

        Public Property lImprimeValores As Boolean
    End Class
End Namespace
