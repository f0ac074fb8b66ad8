' Stand-in for the Plom order classes of maxLib.csCysaniaPlom (Pedido_Plom and its parts), with the
' fields that csPlom reads.
Namespace maxLib
    Partial Public Class csCysaniaPlom
        Public Class Pedido_Plom
            Public Property id As Long
            Public Property valor As Decimal
            Public Property valorVoucher As Decimal
            Public Property taxaEntrega As Decimal
            Public Property troco As String
            Public Property usuario As Usuario_Plom
            Public Property endereco As Endereco_Plom
            Public Property formaPagamento As FormaPagamento_Plom
            Public Property etapa As Etapa_Plom
            Public Property produtos As List(Of Produto_Plom)
        End Class

        Public Class Usuario_Plom
            Public Property nome As String
            Public Property cpf As String
            Public Property email As String
            Public Property telefones As String
            Public Property contatos As List(Of Contato_Plom)
        End Class

        Public Class Contato_Plom
            Public Property ddd As String
            Public Property numero As String
        End Class

        Public Class Endereco_Plom
            Public Property logradouro As String
            Public Property numero As String
            Public Property complemento As String
            Public Property bairro As String
            Public Property cidade As String
            Public Property estado As String
            Public Property cep As String
        End Class

        Public Class FormaPagamento_Plom
            Public Property nome As String
            Public Property tipo As Tipo_Plom
        End Class

        Public Class Tipo_Plom
            Public Property nome As String
        End Class

        Public Class Etapa_Plom
            ''' <summary>Date and time separated by a space, e.g. "14/12/2026 19:30".</summary>
            Public Property entrada As String
        End Class

        Public Class Produto_Plom
            Public Property referencia As String
            Public Property nome As String
            Public Property preco As Decimal
            Public Property quantidade As Decimal
            Public Property observacao As String
            Public Property complementos As List(Of Complemento_Plom)
        End Class

        Public Class Complemento_Plom
            Public Property referencia As String
            Public Property nome As String
            Public Property preco As Decimal
            Public Property quantidade As Decimal
        End Class
    End Class
End Namespace
