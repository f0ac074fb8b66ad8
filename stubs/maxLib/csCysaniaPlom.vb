' Stand-in for maxLib.csCysaniaPlom, the Plom web-service wrapper. Answers come from the folder of
' INI setting [Servicos] PLOM: token.json ({"token": "..."}), polling.json (list of RetornoPolling)
' and orders/<pedidosId>.json (Pedido_Plom). Acknowledgements are written to its "enviados"
' subfolder unless erros/ack.txt refuses them, and an acknowledged polling event is not returned again.
Imports System.IO
Imports System.Windows.Forms
Imports Newtonsoft.Json.Linq
Imports maxUtilitarios

Namespace maxLib
    Partial Public Class csCysaniaPlom
        Private Const SERVICO As String = "PLOM"

        Public Property cEmail As String
        Public Property cSenha As String
        Public Property cToken As String
        Public Property nPedidoId As Integer

        Public Sub New(edLog As TextBox)
        End Sub

        Public Function retornaToken(Optional oArg As Object = Nothing) As String
            Dim oTok As JObject = maxServicoWeb.Ler(Of JObject)(SERVICO, "token.json")
            Return If(oTok Is Nothing, "", CStr(oTok("token")))
        End Function

        ''' <summary>The polled events of polling.json not yet acknowledged.</summary>
        Public Function retornaPolling(nAmbiente As Integer) As List(Of RetornoPolling)
            Dim aPolling As List(Of RetornoPolling) = maxServicoWeb.Ler(Of List(Of RetornoPolling))(SERVICO, "polling.json")
            If aPolling Is Nothing Then Return Nothing
            Dim aAck = maxServicoWeb.IdsEnviados(SERVICO, "ack")
            Return aPolling.Where(Function(x) Not aAck.Contains(x.id.ToString)).ToList
        End Function

        Public Function retornaPedido(nPedidoId As Integer, nAmbiente As Integer) As Pedido_Plom
            Return maxServicoWeb.Ler(Of Pedido_Plom)(SERVICO, Path.Combine("orders", nPedidoId & ".json"))
        End Function

        Public Sub plomReconhecimento(nId As Long)
            maxServicoWeb.Enviar(SERVICO, "ack", New With {.id = nId})
        End Sub

        Public Class RetornoPolling
            Public Property id As Long
            Public Property pedidosId As Integer
            Public Property etapasId As Integer
        End Class
    End Class
End Namespace
