' Stand-in for maxLib.maxGerencial.maxRelImpressao (the maker's framework): the printing component of the
' report DAOs. It loads the layout named by mxImpresso.Relatorio from the layouts' assembly, checks that
' every dataset of the layout has a source, and instead of printing writes the report, title, printer and
' the rows of each source to <NomeArquivoExportacao>.txt in the folder of INI setting [Sistema]
' PastaRelatorios (default: relatorios/ beside the program); then it calls the confirmation callback.
' "(M)" in a layout name is "M" (dot-matrix layout) when [Sistema] RelatorioMatricial is S, else nothing.
Imports System.Reflection
Imports System.Xml.Linq
Imports maxLib.maxGerencial.maxRelPropriedades
Imports maxUtilitarios.Componentes.Configuracoes

Namespace maxLib.maxGerencial
    Public Class maxRelImpressao
        Public ReadOnly Property mxImpresso As New objImpresso
        Public ReadOnly Property AssemblyRelatorios As Assembly

        Public Sub New(oViewer As Microsoft.Reporting.WinForms.ReportViewer, oAssembly As Assembly)
            AssemblyRelatorios = oAssembly
        End Sub

        Public Shared Function PastaRelatorios() As String
            Dim c As String = maxLojAux.maxCFGINI.HB_IniGetVar("Sistema", "PastaRelatorios", "")
            If c.Trim = "" Then c = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "relatorios")
            IO.Directory.CreateDirectory(c)
            Return c
        End Function

        ''' <summary>The layout's file name, "(M)" resolved.</summary>
        Public ReadOnly Property NomeLayout As String
            Get
                Return mxImpresso.Relatorio.Replace("(M)", If(maxLojAux.maxCFGINI.HB_IniGetVar("Sistema", "RelatorioMatricial", "N") = "S", "M", ""))
            End Get
        End Property

        ''' <summary>Prints the report; returns the file written.</summary>
        Public Function Imprimir() As String
            Dim cRecurso = AssemblyRelatorios.GetName.Name & "." & NomeLayout
            Dim oLayout As XDocument
            Using st = AssemblyRelatorios.GetManifestResourceStream(cRecurso)
                If st Is Nothing Then Throw New IO.FileNotFoundException($"The report layout '{NomeLayout}' was not found.", cRecurso)
                oLayout = XDocument.Load(st)
            End Using
            For Each oDs In oLayout.Descendants(oLayout.Root.Name.Namespace + "DataSet")
                Dim cNome = oDs.Attribute("Name").Value
                If Not mxImpresso.Source.Any(Function(s) s.TableNome = cNome) Then
                    Throw New InvalidOperationException($"A data source instance has not been supplied for the data source '{cNome}'.")
                End If
            Next

            Dim sb As New Text.StringBuilder
            sb.AppendLine($"Relatorio: {NomeLayout}").AppendLine($"Titulo: {mxImpresso.Titulo}")
            sb.AppendLine($"Alias: {mxImpresso.AliasRelatorio}").AppendLine($"URL: {mxImpresso.URL}")
            sb.AppendLine($"Impressora: {mxImpresso.ImpressoraDireta}").AppendLine($"Copias: {mxImpresso.CopiasImpressoraDireta}")
            sb.AppendLine($"Email: {mxImpresso.TipoEmail} automatico={mxImpresso.EmailEnvioAutomatico}")
            For Each oSource In mxImpresso.Source
                Dim aLinhas = Linhas(oSource.SourceDados)
                sb.AppendLine($"[{oSource.TableNome}] {aLinhas.Count} linha(s)")
                aLinhas.ForEach(Sub(c) sb.AppendLine(c))
            Next
            Dim cArq = IO.Path.Combine(PastaRelatorios(), mxImpresso.NomeArquivoExportacao & ".txt")
            IO.File.WriteAllText(cArq, sb.ToString)

            If mxImpresso.mxValidated_Confirmacao IsNot Nothing Then mxImpresso.mxValidated_Confirmacao.Invoke(mxImpresso.URL)
            Return cArq
        End Function

        ''' <summary>One line "name=value | ..." per row of a DataTable or per object of a list.</summary>
        Private Shared Function Linhas(oDados As Object) As List(Of String)
            Dim aLinhas As New List(Of String)
            If TypeOf oDados Is DataTable Then
                Dim dt = DirectCast(oDados, DataTable)
                For Each oRow As DataRow In dt.Rows
                    aLinhas.Add(String.Join(" | ", dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName & "=" & Texto(oRow(c)))))
                Next
            ElseIf TypeOf oDados Is IEnumerable Then
                For Each o In DirectCast(oDados, IEnumerable)
                    aLinhas.Add(String.Join(" | ", o.GetType.GetProperties.Select(Function(p) p.Name & "=" & Texto(p.GetValue(o, Nothing)))))
                Next
            End If
            Return aLinhas
        End Function

        Private Shared Function Texto(xValue As Object) As String
            If TypeOf xValue Is Byte() Then Return $"<{DirectCast(xValue, Byte()).Length} bytes>"
            Return maxUtilitarios.Extensoes.maxConv.UtoC(xValue).Replace(vbCr, "").Replace(vbLf, "\n")
        End Function
    End Class
End Namespace
