' Stand-in helper (no outside type): the folder of an outside web service's stand-in. The INI
' setting [Servicos] <service> names it (default: servicos/<service> beside the program); the
' stand-ins read the service's answers from JSON/XML files there and write what the code sends
' into its "enviados" subfolder.
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace maxUtilitarios
    Public NotInheritable Class maxServicoWeb
        Private Shared nSeq As Integer

        Public Shared Function Pasta(cServico As String) As String
            Dim c As String = Componentes.Configuracoes.maxLojAux.maxCFGINI.HB_IniGetVar("Servicos", cServico, "")
            If c.Trim = "" Then c = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "servicos", cServico.ToLower)
            Directory.CreateDirectory(c)
            Return c
        End Function

        ''' <summary>The text of the service's file, Nothing when there is none.</summary>
        Public Shared Function Texto(cServico As String, cArquivo As String) As String
            Dim c As String = Path.Combine(Pasta(cServico), cArquivo)
            Return If(File.Exists(c), File.ReadAllText(c), Nothing)
        End Function

        ''' <summary>The service's answer kept in the file, or Nothing when there is none.</summary>
        Public Shared Function Ler(Of T)(cServico As String, cArquivo As String) As T
            Dim c As String = Texto(cServico, cArquivo)
            Return If(c Is Nothing, Nothing, JsonConvert.DeserializeObject(Of T)(c))
        End Function

        ''' <summary>Writes what the code sends, one file per call; returns its path.</summary>
        Public Shared Function Gravar(cServico As String, cNome As String, oDado As Object, Optional cExt As String = "json") As String
            Dim cDir As String = Path.Combine(Pasta(cServico), "enviados")
            Directory.CreateDirectory(cDir)
            Dim cArq As String = Path.Combine(cDir, String.Format("{0:yyyyMMdd_HHmmss_fff}_{1:0000}_{2}.{3}", Now, Threading.Interlocked.Increment(nSeq) Mod 10000, cNome, cExt))
            File.WriteAllText(cArq, If(TypeOf oDado Is String, CStr(oDado), JsonConvert.SerializeObject(oDado, Formatting.Indented)))
            Return cArq
        End Function

        ''' <summary>The service's refusal of an operation: the text of erros/<operacao>.txt, "" when absent.</summary>
        Public Shared Function Erro(cServico As String, cOperacao As String) As String
            Return If(Texto(cServico, Path.Combine("erros", cOperacao & ".txt")), "").Trim
        End Function

        ''' <summary>Sends oDado as operation cOperacao unless the service refuses it; returns the refusal, "" when sent.</summary>
        Public Shared Function Enviar(cServico As String, cOperacao As String, oDado As Object) As String
            Dim cErro As String = Erro(cServico, cOperacao)
            If cErro = "" Then Gravar(cServico, cOperacao, oDado)
            Return cErro
        End Function

        ''' <summary>The names of what was sent under cNome (e.g. acknowledged ids), oldest first.</summary>
        Public Shared Function Enviados(cServico As String, cNome As String) As String()
            Dim cDir As String = Path.Combine(Pasta(cServico), "enviados")
            If Not Directory.Exists(cDir) Then Return {}
            Return Directory.GetFiles(cDir, "*_" & cNome & ".*").OrderBy(Function(x) x).ToArray
        End Function

        ''' <summary>The first value (e.g. the id) of each object sent under cNome, one object or a list of them per file.</summary>
        Public Shared Function IdsEnviados(cServico As String, cNome As String) As HashSet(Of String)
            Dim hIds As New HashSet(Of String)
            For Each cArq In Enviados(cServico, cNome)
                Dim o = JToken.Parse(File.ReadAllText(cArq))
                For Each x As JObject In If(TypeOf o Is JArray, o, New JArray(o))
                    hIds.Add(x.Properties.First.Value.ToString)
                Next
            Next
            Return hIds
        End Function
    End Class
End Namespace
