' Stand-in for maxLib.maxGerencial.maxRelPropriedades.objImpresso (the maker's framework): what a report
' is printed with (layout, title, sources, export name, e-mail kind, printer) and the callback that
' confirms it was printed, which receives the document's URL.
Imports maxUtilitarios.Componentes.Configuracoes

Namespace maxLib.maxGerencial.maxRelPropriedades
    Public Class objImpresso
        Public Delegate Function mxValidated(cURL As String) As Boolean

        Public Property Titulo As String = ""
        Public Property AliasRelatorio As String = ""
        ''' <summary>Layout file, e.g. "csRelVenImpressaoPedidoProc.rdlc"; "(M)" stands for the dot-matrix variant.</summary>
        Public Property Relatorio As String = ""
        Public Property TipoEmail As maxEmailsFiltrosPadrao.eMod
        Public Property EmailEnvioAutomatico As Boolean
        Public Property NomeArquivoExportacao As String = ""
        Public Property URL As String = ""
        Public Property ImpressoraDireta As String = ""
        Public Property CopiasImpressoraDireta As Integer?
        Public Property Source As New List(Of objSource)
        Public Property mxValidated_Confirmacao As mxValidated
    End Class
End Namespace
