' Stand-in for the iFood order classes of maxLib.csCysaniaIfood (Pedido_V2 and its parts), with the
' fields that csIFood reads.
Namespace maxLib
    Partial Public Class csCysaniaIfood
        Public Class Pedido_V2
            Public Property reference As String
            Public Property shortReference As String
            Public Property createdAt As Date
            Public Property totalPrice As Decimal
            Public Property subTotal As Decimal
            Public Property deliveryFee As Decimal
            Public Property customer As customer
            Public Property deliveryAddress As deliveryAddress
            Public Property payments As List(Of payments)
            Public Property benefits As List(Of benefits)
            Public Property items As List(Of items)
        End Class

        Public Class customer
            Public Property name As String
            Public Property taxPayerIdentificationNumber As String
            Public Property phone As String
            Public Property email As String
        End Class

        Public Class deliveryAddress
            Public Property streetName As String
            Public Property streetNumber As String
            Public Property complement As String
            Public Property neighborhood As String
            Public Property city As String
            Public Property state As String
            Public Property postalCode As String
            Public Property reference As String
        End Class

        Public Class payments
            Public Property name As String
            Public Property value As Decimal
            Public Property changeFor As String
            Public Property prepaid As Boolean
        End Class

        Public Class benefits
            Public Property target As String
            Public Property sponsorshipValues As sponsorshipValues
        End Class

        Public Class sponsorshipValues
            Public Property IFOOD As Decimal
            Public Property MERCHANT As Decimal
        End Class

        Public Class items
            Public Property externalCode As String
            Public Property name As String
            Public Property price As Decimal
            Public Property quantity As Decimal
            Public Property observations As String
            Public Property subItems As List(Of subItem)
        End Class

        Public Class subItem
            Public Property externalCode As String
            Public Property name As String
            Public Property price As Decimal
            Public Property totalPrice As Decimal
            Public Property quantity As Decimal
        End Class
    End Class
End Namespace
