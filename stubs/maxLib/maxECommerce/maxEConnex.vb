' Stand-in for maxLib.maxECommerce.maxEConnex, the e-Connex shop's web-service wrapper. Answers come
' from the folder of INI setting [Servicos] ECONNEX: vendas.json (sales: {"PED": [...], "ITE":
' [...]} in the ERP's column names, CFICODPED = the shop's sale id); erros/<operation>.txt makes
' that operation fail (its text is the shop's error). What the code sends (sales received, stock,
' invoices with their XML, products, images) is written to its "enviados" subfolder.
Imports System.Net
Imports maxUtilitarios
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxECommerce
    Public Class maxEConnex
        Private Const SERVICO As String = "ECONNEX"

        ''' <summary>The outcome of the last call.</summary>
        Public Class xJson
            Public Property mxStatusCode As HttpStatusCode = HttpStatusCode.OK
            Public Property mxErro As String = ""
        End Class

        Public ReadOnly Property mxJson As New xJson
        Private ReadOnly nLoja As Integer

        Public Sub New(oConn As maxConexao, nLoja As Integer)
            Me.nLoja = nLoja
        End Sub

        ''' <summary>The shop's sales not yet reported as received.</summary>
        Public Function mxEConnexListaVendasAPI() As DataSet
            Return maxECommerce.ListaVendas(SERVICO, "X")
        End Function

        Public Sub UpdateStatusPedido(aPedidos As List(Of Dictionary(Of String, Object)))
            If aPedidos.Count > 0 Then Enviar("status", aPedidos)
        End Sub

        ''' <summary>"" when the shop took the stock, else its error.</summary>
        Public Function mxAtualizarEstoque(cCodigo As String, nEstoque As Decimal, nCusto As Decimal) As String
            Return Enviar("estoque", New With {.sku = cCodigo, .estoque = nEstoque, .precoCusto = nCusto, .loja = nLoja})
        End Function

        Public Sub mxEnviarNotaFiscal(cId As String, cChave As String, cNumero As String, cSerie As String, cXml As String)
            Enviar("notafiscal", New With {.idPedido = cId, .chave = cChave, .numero = cNumero, .serie = cSerie, .xml = cXml})
        End Sub

        Public Function ExportLIS(dtProdutos As DataTable) As String
            Return Enviar("produtos", dtProdutos)
        End Function

        Public Function mxEnviaImagens(cCodigo As String, uImagem As Object, nSequencia As Integer) As String
            Return Enviar("imagem", New With {.sku = cCodigo, .sequencia = nSequencia, .imagem = uImagem})
        End Function

        Private Function Enviar(cOperacao As String, oDado As Object) As String
            mxJson.mxErro = maxServicoWeb.Enviar(SERVICO, cOperacao, oDado)
            mxJson.mxStatusCode = If(mxJson.mxErro = "", HttpStatusCode.OK, HttpStatusCode.BadRequest)
            Return mxJson.mxErro
        End Function
    End Class
End Namespace
