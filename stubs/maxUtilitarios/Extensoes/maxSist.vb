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

        ''' <summary>The program's version.</summary>
        Public Function mxDadosVersao() As String
            Dim asm = If(Reflection.Assembly.GetEntryAssembly(), Reflection.Assembly.GetExecutingAssembly())
            Return asm.GetName().Version.ToString()
        End Function

        ''' <summary>Command-line parameter nPos (1 = the first after the program); cDefault when there is none.</summary>
        Public Function csParametro(nPos As Integer, Optional cDefault As String = Nothing) As String
            Dim aArgs = Environment.GetCommandLineArgs()
            Return If(nPos < aArgs.Length, aArgs(nPos), cDefault)
        End Function

        ''' <summary>True when the command line holds cParam (case ignored); with no cParam, when it has a parameter nPos.</summary>
        Public Function csConfParametro(cParam As String, Optional nPos As Integer = 0) As Boolean
            Dim aArgs = Environment.GetCommandLineArgs()
            If cParam Is Nothing Then Return nPos < aArgs.Length
            Return aArgs.Skip(1).Any(Function(c) String.Equals(c, cParam, StringComparison.OrdinalIgnoreCase))
        End Function

        Private nLockedWindow As IntPtr

        ''' <summary>
        ''' Stand-in for user32's LockWindowUpdate (not to be had here): one window at a time may be
        ''' locked; 0 unlocks it. Drawing is not held back.
        ''' </summary>
        Public Function LockWindowUpdate(hWnd As IntPtr) As Boolean
            If hWnd <> IntPtr.Zero AndAlso nLockedWindow <> IntPtr.Zero Then Return False
            nLockedWindow = hWnd
            Return True
        End Function
    End Module
End Namespace
