' Stand-in for maxLib.csCysaniaIfood, the iFood web-service wrapper. Answers come from the folder of
' INI setting [Servicos] IFOOD: token.json (Token), events.json (list of Evento) and
' orders/<correlationId>.json (Pedido_V2). What the code sends (acknowledgements, confirmations,
' rejections, store status) is written to its "enviados" subfolder unless erros/<operation>.txt
' refuses it; acknowledged events are not polled again.
Imports System.IO
Imports System.Windows.Forms
Imports Newtonsoft.Json.Linq
Imports maxUtilitarios

Namespace maxLib
    Partial Public Class csCysaniaIfood
        Private Const SERVICO As String = "IFOOD"

        Public Property MerchantId As String
        Public Property UserName As String
        Public Property Password As String
        Public Property AcessToken As String

        Public Sub New(edLog As TextBox)
        End Sub

        Public Function retornaToken(Optional oArg As Object = Nothing) As Token
            Return maxServicoWeb.Ler(Of Token)(SERVICO, "token.json")
        End Function

        ''' <summary>The platform's pending events: those of events.json not yet acknowledged.</summary>
        Public Function retornaEventos() As List(Of Evento)
            Dim aEventos As List(Of Evento) = maxServicoWeb.Ler(Of List(Of Evento))(SERVICO, "events.json")
            If aEventos Is Nothing Then Return Nothing
            Dim aAck = maxServicoWeb.IdsEnviados(SERVICO, "acknowledgment")
            Return aEventos.Where(Function(x) Not aAck.Contains(x.id)).ToList
        End Function

        Public Function retornaPedido(cId As String) As Pedido_V2
            Return maxServicoWeb.Ler(Of Pedido_V2)(SERVICO, Path.Combine("orders", cId & ".json"))
        End Function

        Public Sub enviaConfirmacao(aConfirmacoes As List(Of Confirmacao))
            maxServicoWeb.Enviar(SERVICO, "acknowledgment", aConfirmacoes)
        End Sub

        Public Sub ifoodConfirmaIntegracao(cReference As String)
            maxServicoWeb.Enviar(SERVICO, "confirmation", New With {.reference = cReference})
        End Sub

        Public Sub ifoodPedidoRejeitado(cReference As String, cMotivo As String)
            maxServicoWeb.Enviar(SERVICO, "rejection", New With {.reference = cReference, .details = cMotivo})
        End Sub

        Public Sub ifoodFechaLoja(cUrl As String, cJson As String)
            maxServicoWeb.Enviar(SERVICO, "status", New With {.url = cUrl, .body = JToken.Parse(cJson)})
        End Sub

        ''' <summary>A field of the platform's answer, "" when it is missing.</summary>
        Public Function ValorCampo(oValor As Object) As Object
            Return If(oValor, "")
        End Function

        Public Class Token
            Public Property access_token As String
        End Class

        Public Class Evento
            Public Property id As String
            Public Property code As String
            Public Property correlationId As String
        End Class

        Public Class Confirmacao
            Public Property id As String
        End Class
    End Class
End Namespace
