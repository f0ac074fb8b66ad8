' Stand-in for maxLib.maxComercial.maxCompras.maxTECNOSPEED, the TecnoSpeed / Notou.Me web-service
' wrapper for incoming invoices. Answers come from the folder of INI setting [Servicos] NOTOUME:
' notas.json (list of Invoice; date_emission "yyyy-MM-dd") and xml/<key>.xml (the invoice's XML).
' The store's settings (oCfgNTM) are the ERP's module settings MXCUNCFI (CFIMODCUN 'NTM', the
' store in CFINLJCUN, e.g. CFIVARCUN 'USU'/'SEN'). Queries send nothing to write.
Imports System.IO
Imports maxUtilitarios
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxComercial.maxCompras
    Public Class maxTECNOSPEED
        Private Const SERVICO As String = "NOTOUME"

        Public Property cToken As String = ""
        Public Property cUser As String = ""
        Public Property cPass As String = ""
        Public Property oCfgNTM As New xCfgNTM

        ''' <summary>The invoices issued from cDatIni to cDatFim ("yyyy-MM-dd").</summary>
        Public Function mxListaNotas(cDatIni As String, cDatFim As String) As List(Of Invoice)
            Dim aNotas As List(Of Invoice) = maxServicoWeb.Ler(Of List(Of Invoice))(SERVICO, "notas.json")
            If aNotas Is Nothing Then Return New List(Of Invoice)
            Return aNotas.Where(Function(n) n.date_emission.ToString("yyyy-MM-dd") >= cDatIni AndAlso n.date_emission.ToString("yyyy-MM-dd") <= cDatFim).ToList
        End Function

        Public Function mxXmlNota(cChave As String) As XmlNota
            Dim cXml As String = maxServicoWeb.Texto(SERVICO, Path.Combine("xml", cChave & ".xml"))
            If cXml Is Nothing Then Return New XmlNota With {._error = True}
            Return New XmlNota With {.data = New XmlNota.XmlData With {.xml = cXml}}
        End Function

        Public Class Invoice
            Public Property id As String
            Public Property key As String
            Public Property number As Long
            Public Property serie As String
            Public Property cnpj_emitter As String
            Public Property razao_social As String
            Public Property date_emission As Date
            Public Property value As Decimal
            Public Property situation As String
        End Class

        Public Class XmlNota
            Public Property _error As Boolean
            Public Property data As XmlData

            ''' <summary>True when no XML came back.</summary>
            Public ReadOnly Property Empty As Boolean
                Get
                    Return data Is Nothing OrElse String.IsNullOrWhiteSpace(data.xml)
                End Get
            End Property

            Public Class XmlData
                Public Property xml As String
            End Class
        End Class

        ''' <summary>A store's Notou.Me settings (module NTM of MXCUNCFI).</summary>
        Public Class xCfgNTM
            Public Property mxCodigo As Object
            Public Property mxValores As Dictionary(Of String, String)

            Public Function GetNTM() As Dictionary(Of String, String)
                Return maxCUN.Valores("NTM", mxCodigo)
            End Function

            Public Function ntmDefVars(cVar As String) As String
                Return maxCUN.Valor(mxValores, cVar)
            End Function
        End Class
    End Class
End Namespace
