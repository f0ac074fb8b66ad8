' Stand-in for maxUtilitarios.Extensoes.maxSist (the maker's framework): system helpers.
Namespace maxUtilitarios.Extensoes
    Public Module maxSist

        ''' <summary>Waits nMs milliseconds, keeping the window responsive when lDoEvents is set.</summary>
        Public Sub mxSleep(Optional nMs As Integer = 1000, Optional lDoEvents As Boolean = True)
            If lDoEvents Then Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(nMs)
            If lDoEvents Then Windows.Forms.Application.DoEvents()
        End Sub

        ''' <summary>The Windows event log: here, maxLog's file.</summary>
        Public Sub SetWinLog(cSource As String, cMsg As String, nType As EventLogEntryType)
            Componentes.maxLog.mxErrorLog($"{cSource} [{nType}]", cMsg)
        End Sub

        ''' <summary>This machine's IPv4 addresses.</summary>
        Public Function GetIpInterno() As Object()
            Return Net.Dns.GetHostAddresses(Net.Dns.GetHostName()).
                Where(Function(a) a.AddressFamily = Net.Sockets.AddressFamily.InterNetwork).
                Select(Function(a) CObj(a.ToString)).ToArray()
        End Function

        ''' <summary>The program's version.</summary>
        ''' <summary>The time of day as "HH:mm:ss".</summary>
        Public Function Time() As String
            Return Now.ToString("HH:mm:ss")
        End Function

        ''' <summary>An XML text indented; other text as it is.</summary>
        Public Function FormatXml(cXml As String) As String
            Try
                Return Xml.Linq.XDocument.Parse(cXml).ToString()
            Catch ex As Xml.XmlException
                Return cXml
            End Try
        End Function

        Public Function mxDadosVersao() As String
            Dim asm = If(Reflection.Assembly.GetEntryAssembly(), Reflection.Assembly.GetExecutingAssembly())
            Return asm.GetName().Version.ToString()
        End Function
    End Module
End Namespace
