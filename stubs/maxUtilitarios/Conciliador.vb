' Stand-in for Conciliador, the card-reconciliation web-service client. The service is the folder of
' INI setting [Servicos] CONCILIADOR: token.json ({"token": "..."}), baixas.json (settled
' instalments, list of RegistroBaixaPagamentos), registros/<referencia>.json (the card sales the
' service holds: a sale sent is kept there with the id the service gives it); erros/<operation>.txt
' makes that operation fail with its text. What the code sends is written to "enviados".
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace maxUtilitarios
    Public Class Conciliador
        Implements IDisposable
        Private Const SERVICO As String = "CONCILIADOR"

        Public Property cToken As String = ""

        Public Class RegistroConciliador
            Public Property administradoras_id As Integer
            Public Property produtos_id As Integer
            Public Property data As String
            Public Property hora As String
            Public Property taxa As Double
            Public Property taxa_valor As Double
            Public Property valor_transacao As Double
            Public Property referencia As String
            Public Property serie As String
            Public Property parcela_quantidade As Integer
        End Class

        Public Class RetornoConciliador
            Public Property id As Long
        End Class

        Public Class RegistroBaixaPagamentos
            Public Property parcelaId As Long
            Public Property referencia As String
            Public Property parcela As Integer
            Public Property unidadeNegocioId As Integer
            Public Property dataRecebimento As Date
            Public Property taxa As Decimal
            Public Property valorLiquido As Decimal
        End Class

        Public Function getToken(cSistema As String, cChave As String) As String
            Dim o As JObject = maxServicoWeb.Ler(Of JObject)(SERVICO, "token.json")
            Return If(o Is Nothing, "", CStr(o("token")))
        End Function

        Private Function Registro(cReferencia As String) As String
            Return Path.Combine(maxServicoWeb.Pasta(SERVICO), "registros", cReferencia & ".json")
        End Function

        ''' <summary>The sale the service holds under this reference, or "&lt;404&gt;".</summary>
        Public Function Consulta(cReferencia As String) As String
            Return If(File.Exists(Registro(cReferencia)), File.ReadAllText(Registro(cReferencia)), "<404>")
        End Function

        ''' <summary>Posts new sales; the answer is a JSON array with the id given to each.</summary>
        Public Function Enviar(cData As String, aRegistros As RegistroConciliador(), cMetodo As String) As String
            Dim cErro As String = maxServicoWeb.Enviar(SERVICO, "envio", New With {.data = cData, .metodo = cMetodo, .registros = aRegistros})
            If cErro <> "" Then Return cErro
            Directory.CreateDirectory(Path.GetDirectoryName(Registro("x")))
            Dim aRet As New JArray
            For Each oReg In aRegistros
                Dim nId As Long = Directory.GetFiles(Path.GetDirectoryName(Registro("x"))).Length + 1
                File.WriteAllText(Registro(oReg.referencia), JsonConvert.SerializeObject(New With {.id = nId, .registro = oReg}))
                aRet.Add(New JObject(New JProperty("id", nId)))
            Next
            Return aRet.ToString(Formatting.None)
        End Function

        ''' <summary>"" when the service took the change.</summary>
        Public Function Update(cReferencia As String, aRegistros As RegistroConciliador()) As String
            Return maxServicoWeb.Enviar(SERVICO, "alteracao", New With {.referencia = cReferencia, .registros = aRegistros})
        End Function

        ''' <summary>"" when the service took the cancellation.</summary>
        Public Function Cancel(cReferencia As String) As String
            Dim cErro As String = maxServicoWeb.Enviar(SERVICO, "cancelamento", New With {.referencia = cReferencia})
            If cErro = "" Then File.Delete(Registro(cReferencia))
            Return cErro
        End Function

        ''' <summary>The store's settled instalments received from cDatIni to cDatFim ("yyyy-MM-dd") not yet given a status.</summary>
        Public Function getBaixaPagamentos(cDatIni As String, cDatFim As String, nLoja As Object) As RegistroBaixaPagamentos()
            Dim aBaixas As List(Of RegistroBaixaPagamentos) = maxServicoWeb.Ler(Of List(Of RegistroBaixaPagamentos))(SERVICO, "baixas.json")
            If aBaixas Is Nothing Then Return Nothing
            Dim hInformadas = maxServicoWeb.IdsEnviados(SERVICO, "status_baixa")
            Return aBaixas.Where(Function(b) b.unidadeNegocioId = CInt(nLoja) AndAlso Not hInformadas.Contains(b.parcelaId.ToString) AndAlso
                                     b.dataRecebimento.ToString("yyyy-MM-dd") >= cDatIni AndAlso b.dataRecebimento.ToString("yyyy-MM-dd") <= cDatFim).ToArray
        End Function

        ''' <summary>Tells the service an instalment was settled (1) or not found (2); "" when taken.</summary>
        Public Function setStatusBaixaPagamentos(cParcelaId As String, nStatus As Integer) As String
            Return maxServicoWeb.Enviar(SERVICO, "status_baixa", New With {.parcelaId = CLng(cParcelaId), .status = nStatus})
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
