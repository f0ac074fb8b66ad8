' Stand-in for maxLib.maxGerencial.wsRelVendas (the maker's sales report web service). Its answers are
' wsDsVendas payloads (DataSet XML, with or without schema) kept in the service's folder (INI [Servicos]
' wsRelVendas, see maxServicoWeb): csRel_ImpressaoReserva.xml; each request is written to "enviados".
Imports maxUtilitarios

Namespace maxLib.maxGerencial
    Public Class wsRelVendas

        ''' <summary>The order print tables for the request sRange; an empty DataSet when there is no answer file.</summary>
        Public Function csRel_ImpressaoReserva(sRange As String) As DataSet
            maxServicoWeb.Gravar(NameOf(wsRelVendas), NameOf(csRel_ImpressaoReserva), sRange, "txt")
            Dim cArq = IO.Path.Combine(maxServicoWeb.Pasta(NameOf(wsRelVendas)), NameOf(csRel_ImpressaoReserva) & ".xml")
            Dim ds As New DataSet("wsDsVendas")
            If IO.File.Exists(cArq) Then ds.ReadXml(cArq)
            Return ds
        End Function
    End Class
End Namespace
