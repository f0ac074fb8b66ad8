' Runs only on the database server as a tray app that drains a print queue table, prints each
' queued job and periodically checks for print errors. When configured, it also prints customer
' bills for RPA records that are waiting to be printed. It also answers every TCP connection on
' port 4040 with a fixed HTML status page. Form1_Load must succeed first: it confirms the
' configured host is a local address, binds the socket and then starts the timers. Every timer
' except tmImprimir stops itself and hands off to a BackgroundWorker whose completion restarts it,
' so at most one run of each is active.
Option Compare Text

Imports maxUtilitarios
Imports maxUtilitarios.Extensoes
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports maxLib.maxRestaurante

Public Class Form1
    ''' <summary>
    ''' Backing field for mxConn, created on first use and rebuilt when it is disposed or its mxErro
    ''' flag is set.
    ''' </summary>
    Private _oConn As maxConexao

    ''' <summary>
    ''' On a broken connection it disposes the old one and waits 3000 ms before creating a new one,
    ''' so repeated failures reconnect at most once every three seconds per access.
    ''' </summary>
    Private ReadOnly Property mxConn() As maxConexao
        Get
            Dim lNovaConn As Boolean = False
            If _oConn Is Nothing Then
                lNovaConn = True
            Else
                If _oConn.IsDisposed OrElse _oConn.mxErro Then
                    _oConn.Dispose()
                    _oConn = Nothing
                    lNovaConn = True
                    maxSist.mxSleep(3000)
                End If
            End If

            If lNovaConn Then
                _oConn = New maxConexao(, "csPrintServerCysania")
            End If

            Return _oConn
        End Get
    End Property

    Private _oConn2 As maxConexao

    ''' <summary>
    ''' Same rebuild-on-error pattern as mxConn, under its own connection name so the two never
    ''' share one instance.
    ''' </summary>
    Private ReadOnly Property mxConn2() As maxConexao
        Get
            Dim lNovaConn As Boolean = False
            If _oConn2 Is Nothing Then
                lNovaConn = True
            Else
                If _oConn2.IsDisposed OrElse _oConn2.mxErro Then
                    _oConn2.Dispose()
                    _oConn2 = Nothing
                    lNovaConn = True
                    maxSist.mxSleep(3000)
                End If
            End If

            If lNovaConn Then
                _oConn2 = New maxConexao(, "csPrintServerCysania_2")
            End If

            Return _oConn2
        End Get
    End Property

    Private _oConn3 As maxConexao

    ''' <summary>
    ''' Connection used by the bill-printing worker. It is rebuilt with the same 3000 ms pause when
    ''' broken.
    ''' </summary>
    Private ReadOnly Property mxConn3() As maxConexao
        Get
            Dim lNovaConn As Boolean = False
            If _oConn3 Is Nothing Then
                lNovaConn = True
            Else
                If _oConn3.IsDisposed OrElse _oConn3.mxErro Then
                    _oConn3.Dispose()
                    _oConn3 = Nothing
                    lNovaConn = True
                    maxSist.mxSleep(3000)
                End If
            End If

            If lNovaConn Then
                _oConn3 = New maxConexao(, "csPrintServerCysania_3")
            End If

            Return _oConn3
        End Get
    End Property

    Private mxCFG As maxCFG
    ''' <summary>
    ''' Gate for FormClosing: closing is refused until Ctrl+Q sets this to True.
    ''' </summary>
    Private lClose As Boolean

    ''' <summary>
    ''' sr_recno values already claimed by a print worker. Print workers can overlap, so every
    ''' access is inside SyncLock to keep one row from printing twice.
    ''' </summary>
    Private aImpressos As List(Of Long)

    'html
    Dim html As String = "<html><head><title>Web Server Test</title></head><body><h1>csPrinterServer Ativo</h1></body></html>"
    ''' <summary>
    ''' Content-Length uses html.Length, which equals the byte count only because the page is ASCII
    ''' and is sent as ASCII bytes.
    ''' </summary>
    Dim htmlHeader As String = "HTTP/1.0 200 OK" & vbCrLf &
                                     "Server: WebServer 1.0" & vbCrLf &
                                     "Content-Length: " & html.Length & vbCrLf &
                                     "Content-Type: text/html" &
                                     vbCrLf & vbCrLf

    ''' <summary>
    ''' Encoded once and reused for every connection bwSocket serves.
    ''' </summary>
    Dim headerByte As Byte() = Encoding.ASCII.GetBytes(htmlHeader)
    Dim htmlByte As Byte() = Encoding.ASCII.GetBytes(html)

    Dim clientSocket As Socket
    Dim serverSocket As Socket

    Private lUsaTrans As Boolean

    ''' <summary>
    ''' These three parts are combined by VersaoCysania into the version printed on bills.
    ''' </summary>
    Private cNumVer As String = "10"
    Private cRlsVer As String = "18"
    Private cObrVer As String = "S"


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.aImpressos = New List(Of Long)
        lClose = False

        ' Loads the INI first because the HB_IniGetVar calls further down read from it.
        maxCFGINI.StartReadINI()

        Dim cDefaultServerIP As String = maxWinReg.csGetValue("UnidadePadrao")
        Dim cDefaultServerBD As String = maxWinReg.csGetValue("BDPadrao")

        cDefaultServerIP = cDefaultServerIP.vDef("127.0.0.1")
        cDefaultServerBD = cDefaultServerBD.vDef("cs_cardapio")

        Dim lEhServer = False
        Dim cThisIP As String = ""
        Dim aIPs As Object() = maxSist.GetIpInterno
        If maxSTD.lModoTeste Then
            aIPs.aAdd("127.0.0.1")
            aIPs.aAdd("localhost")
        End If

        With DirectCast(maxConexaoParametros.Values(0), maxConexaoParametros.Loja)
            .Host = If(cDefaultServerIP.Contains("="), cDefaultServerIP.Split("=")(1), cDefaultServerIP)
            .Database = If(cDefaultServerBD.Contains("="), cDefaultServerBD.Split("=")(1), cDefaultServerBD)

            If .Host.StartsWith("\\") Then
                .Host = .Host.Substring(2)
                If .Host.Contains("\") Then
                    .Host = .Host.Split("\")(0)
                End If
            End If

            For index = 0 To aIPs.Length - 1
                ' This is an exact match against every local IP. In test mode the loopback
                ' names are added so a local database also counts as the server.
                If .Host = aIPs(index).ToString Then
                    cThisIP = If(aIPs(index).ToString = "localhost", "127.0.0.1", aIPs(index).ToString)
                    lEhServer = True
                    Exit For
                End If
            Next
        End With

        ' If no local address matches, the process is killed right after the message, so nothing
        ' below runs on a non-server machine.
        If Not lEhServer Then
            MsgBox("Este módulo deve ser executado exclusivamente no servidor.")
            Process.GetCurrentProcess.Kill()
            Exit Sub
        End If

        mxCFG = New maxCFG
        mxCFG.StartCFG()

        maxConexaoUtilit.DefineConnectionLocaWEB()

        ' Strips '*' so IPAddress.Parse receives a plain address.
        criaServerSocket(cThisIP.Replace("*", ""))

        ' Timers start only after the socket is bound, so bwSocket always has a listening socket
        ' to accept on.
        tmImprimir.Start()
        tmSocket.Start()
        tmChecaImpressao.Start()
        ' Option Compare Text makes this = comparison case-insensitive, so "s" also enables
        ' automatic bill printing.
        If maxCFGINI.HB_IniGetVar("ModoSistema", "ImprimeContaAuto", "N") = "S" Then
            Me.tmImpressaoConta.Start()
        End If

        lUsaTrans = maxCFGINI.HB_IniGetVar("ModoSistema", "PrintServerUsaTrans", "N") = "S"
    End Sub


    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            ' Minimizing hides the window entirely. The NotifyIcon double-click is the way to
            ' bring it back.
            Me.Hide()
        End If
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Any close that did not come through Ctrl+Q is cancelled, including user attempts from
        ' the title bar.
        If Not lClose Then
            e.Cancel = True
            MsgBox("Não é permitido fechar este aplicativo" & vbCrLf & "pois sem ele os pedidos não serão impressos.")
        End If
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Of the processes with this name, only the one whose Id matches the current process is
        ' killed.
        For Each cProc As Process In Process.GetProcessesByName("csPrintServerCysania")
            If cProc.Id = Process.GetCurrentProcess.Id Then cProc.Kill()
        Next

        If _oConn IsNot Nothing Then
            _oConn.Dispose()
        End If

        If _oConn2 IsNot Nothing Then
            _oConn2.Dispose()
        End If

    End Sub

    Private Sub Form1_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Ctrl+Q is the only path in this form that sets lClose, so it is the only way to close
        ' it.
        If e.KeyCode = Keys.Q AndAlso e.Control Then
            lClose = True
            Me.Close()
        End If
    End Sub

    Private Sub NotifyIcon1_DoubleClick(sender As Object, e As EventArgs) Handles NotifyIcon1.DoubleClick
        Show()
        Me.WindowState = FormWindowState.Normal
        Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Serves exactly one connection per run. Accept blocks until a client connects, the fixed
    ''' header and page are sent whatever the request was, and any exception is swallowed so
    ''' completion still restarts tmSocket.
    ''' </summary>
    Private Sub bwSocket_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwSocket.DoWork
        Try
            clientSocket = serverSocket.Accept()
            clientSocket.Send(headerByte, headerByte.Length, SocketFlags.None)
            clientSocket.Send(htmlByte, 0, htmlByte.Length, SocketFlags.None)
            clientSocket.Shutdown(SocketShutdown.Both)

        Catch ex As Exception

        Finally
            If clientSocket IsNot Nothing Then
                clientSocket.Close()
            End If
        End Try
    End Sub

    Private Sub bwSocket_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwSocket.RunWorkerCompleted
        ' Restarting here, with tmSocket_Tick disabling the timer, keeps only one Accept pending
        ' at a time.
        tmSocket.Start()
        Application.DoEvents()
    End Sub

    Private Sub tmImprimir_Tick(sender As Object, e As EventArgs) Handles tmImprimir.Tick
        ' Each tick builds a new worker and connection, and the timer is never stopped. Runs can
        ' therefore overlap, which is why claims go through aImpressos.
        Dim oPrnc As New ComponentModel.BackgroundWorker
        Dim oConn2 As maxConexao = Nothing

        ' oConn2 is captured by both lambdas. The connection is created inside DoWork and closed
        ' and disposed here when the worker finishes.
        AddHandler oPrnc.RunWorkerCompleted,
            Sub()
                oConn2.mxClose()
                oConn2.Dispose()
            End Sub

        AddHandler oPrnc.DoWork,
            Sub()
                oConn2 = New maxConexao(, "csPrintServerCysania_tmImprimir")

                Dim lDados As DataTable = Nothing
                ' Takes a single row, the lowest sr_recno, so the queue drains one job per run in
                ' insertion order.
                oConn2.ExecuteSQL("select cfitxtfil, sr_recno from mxfilcfi order by sr_recno limit 1;", lDados)

                Dim lNovo As Boolean = False
                If lDados.ContemDados Then
                    SyncLock Me.aImpressos
                        If Not Me.aImpressos.Contains(lDados.Rows(0).Item("sr_recno")) Then
                            Me.aImpressos.Add(lDados.Rows(0).Item("sr_recno"))
                            lNovo = True
                        End If
                    End SyncLock
                End If

                ' The row is deleted before printing, so a job whose printing then fails is not
                ' printed again from the queue.
                If lNovo Then

                    Dim cTexto As String = lDados.Rows(0).Item("cfitxtfil").ToString
                    Dim lRecnoDado As Int64
                    Int64.TryParse(lDados.Rows(0).Item("sr_recno").ToString, lRecnoDado)

                    'se usa transação, endentador supõe que dá para remover o dado depois de inserido
                    If Me.lUsaTrans Then
                        oConn2.ExecuteSQL("begin transaction;delete from mxfilcfi where sr_recno = " & lRecnoDado.ToString & ";commit;")
                    Else
                        oConn2.ExecuteSQL("delete from mxfilcfi where sr_recno = " & lRecnoDado.ToString)
                    End If

                    ' Converts "¨" and Chr(19) into apostrophes, "//" into commas, and the
                    ' embedded time subquery into a quoted literal of the current time. The
                    ' printer payload is the text before the first '|'.
                    Dim cPrinter As String = cTexto.Replace("¨", "'").Replace(Chr(19), "'")
                    cPrinter = cPrinter.Replace("//", ",")
                    cPrinter = cPrinter.Replace("(select to_char(now(), 'HH24:MI:SS'))", maxStr.QuotedStr(Now.ToLongTimeString))
                    cPrinter = cPrinter.Substring(0, cPrinter.IndexOf("|"))

                    ' The order code is the third '|' field. For example, "DATA|X|123|..." gives
                    ' cPrinter "DATA" and cCodPed "123".
                    Dim cCodPed As String = cTexto.Split("|")(2)

                    Using oAlfImp As New maxCysaniaImpressao
                        oAlfImp.mxConn = oConn2
                        ' This "fiscal" comparison is also case-insensitive because of Option
                        ' Compare Text.
                        oAlfImp.lImprimeContaNaFiscal = maxCFGINI.HB_IniGetVar("ModoSistema", "ImpressoraCaixa1", "não fiscal") = "fiscal"
                        oAlfImp.AndroidCardapio_ImprimeTicket(cPrinter.Replace("azьl", "'"), "", , cCodPed)
                    End Using

                Else

                    'utilizado para excluir item com lixo (sem dados ou string vazia)
                    If lDados.ContemDados Then
                        ' Also reached when another worker has already claimed this sr_recno in
                        ' aImpressos. The row is then deleted again without printing.
                        Dim lRecnoDado As Int64
                        Int64.TryParse(lDados.Rows(0).Item("sr_recno").ToString, lRecnoDado)

                        If Me.lUsaTrans Then
                            oConn2.ExecuteSQL("begin transaction;delete from mxfilcfi where sr_recno = " & lRecnoDado.ToString & ";commit;")
                        Else
                            oConn2.ExecuteSQL("delete from mxfilcfi where sr_recno = " & lRecnoDado.ToString)
                        End If
                    End If
                End If
            End Sub

        oPrnc.RunWorkerAsync()
    End Sub

    Private Sub tmSocket_Tick(sender As Object, e As EventArgs) Handles tmSocket.Tick
        ' The timer is disabled before starting the worker because RunWorkerAsync throws if
        ' bwSocket is still busy.
        tmSocket.Enabled = False
        bwSocket.RunWorkerAsync()
    End Sub

    Private Sub tmChecaImpressao_Tick(sender As Object, e As EventArgs) Handles tmChecaImpressao.Tick
        ' Stops the timer while the check runs. bwChecaImpressao_RunWorkerCompleted restarts it.
        tmChecaImpressao.Stop()
        bwChecaImpressao.RunWorkerAsync()
    End Sub

    Private Sub bwChecaImpressao_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles bwChecaImpressao.DoWork
        ' A new printing object is created and disposed on each check.
        Using oPrn As New maxCysaniaImpressao
            oPrn.VerificaErroImpressao()
        End Using
    End Sub

    Private Sub bwChecaImpressao_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles bwChecaImpressao.RunWorkerCompleted
        tmChecaImpressao.Start()
    End Sub

    Private Sub tmImpressaoConta_Tick(sender As Object, e As EventArgs) Handles tmImpressaoConta.Tick
        tmImpressaoConta.Stop()
        bwImpressaoConta.RunWorkerAsync()
    End Sub

    Private Sub bwImpressaoConta_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwImpressaoConta.DoWork

        Dim lDadosRP As DataTable = Nothing

        ' Selects RPA records whose status equals the numeric value of eStatusRPA.Imprimir.
        mxConn3.ExecuteSQL("SELECT * FROM MXRPACFI WHERE CFISTARPA = " & maxCysania.eStatusRPA.Imprimir.EnumToInt.ToString, lDadosRP)

        If lDadosRP.ContemDados Then
            For nPos As Integer = 0 To lDadosRP.Rows.Count - 1
                ' For the RPA code, takes the highest CFICODPED among orders that are not
                ' CFIORIPED 'C' and not CFITPVPED '4', with a status in any of the three listed
                ' spellings.
                Dim lCodPed As Long = mxConn3.mxGetField("PED", "CFICODPED", String.Format("CFIORIPED<>'{0}' AND CFITPVPED<>'{1}' AND {2} AND CFIRPAPED={3} ORDER BY CFICODPED DESC", "C", "4", "CFISTAPED IN ('Orçam','Or‡am','Orcam')", lDadosRP.Rows(nPos).Item("CFICODRPA")))

                If lCodPed > 0 Then
                    Dim lTHF As DataRow = Nothing

                    ' DOW counts Sunday as 0, so +1 yields 1 to 7. For example, a Monday (DOW 1)
                    ' selects CFIDIATHF = 2.
                    mxConn3.ExecuteSQL("SELECT CFIAA1THF,CFIAC1THF,CFIJA1THF,CFIJC1THF,CFIPFUTHF,CFIAA2THF,CFIAC2THF,CFIJA2THF,CFIJC2THF,CFIAA3THF,CFIAC3THF,CFIJA3THF,CFIJC3THF FROM MXTHFCFI WHERE CFIDIATHF=(EXTRACT(DOW FROM current_date) + 1)", lTHF)

                    Try
                        Dim oImpCta As New maxCysaniaImpressao.ImprimeConta(mxConn3)
                        oImpCta.mxNomeSistema = "Cysania Menu"
                        oImpCta.mxVersaoSistema = maxCysaniaFuncoes.VersaoCysania(Me.cNumVer, Me.cRlsVer, Me.cObrVer)

                        oImpCta.mxQrCodePIX = ""
                        ' The PIX QR code is generated only when QrCodePIX is "S". Otherwise it
                        ' stays an empty string.
                        If maxCFGINI.HB_IniGetVar("ModoSistema", "QrCodePIX", "N") = "S" Then
                            oImpCta.mxQrCodePIX = maxCysaniaFuncoes.RetQrCodePIX(maxConv.NumToStr(lCodPed), mxConn3)
                        End If

                        oImpCta.ImprimeConta(lTHF, maxConv.NumToStr(lCodPed), False)
                        oImpCta = Nothing
                    Finally
                        ' Runs in Finally, so even when printing throws the record moves to
                        ' Interno and is not reselected. Records already marked ErroEnvio keep
                        ' that status.
                        mxConn3.ExecuteSQL("UPDATE MXRPACFI SET CFISTARPA = " & maxCysania.eStatusRPA.Interno.EnumToInt.ToString & " WHERE CFISTARPA <> " & maxCysania.eStatusRPA.ErroEnvio.EnumToInt.ToString & " AND CFICODRPA = " & lDadosRP.Rows(nPos).Item("CFICODRPA").ToString)
                    End Try

                    ' At most one bill is printed per run. Any other pending RPA records wait for
                    ' the next tick.
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub bwImpressaoConta_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwImpressaoConta.RunWorkerCompleted
        ' Restarting the timer only after the worker finishes keeps bill runs from overlapping.
        Me.tmImpressaoConta.Start()
        Application.DoEvents()
    End Sub

    Private Sub criaServerSocket(ByVal cIP As String)
        serverSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        ' Listens on port 4040 of the matched local address, with a backlog of 100 pending
        ' connections.
        serverSocket.Bind(New IPEndPoint(IPAddress.Parse(cIP), 4040))
        serverSocket.Listen(100)

        serverSocket.ReceiveTimeout = 5000
        serverSocket.SendTimeout = 5000

        ' Shows the bound address and port in the window caption.
        Me.Text = "Web Server Started ...[" & cIP & ":4040]"
    End Sub
End Class
