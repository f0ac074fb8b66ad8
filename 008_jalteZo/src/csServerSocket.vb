' Answers status probes over plain HTTP on TCP port 4040. A timer on the UI thread starts a
' background worker, and the worker blocks in Accept for one client, reads one request and looks
' for a service keyword. It then replies with a small HTML page saying whether that service object
' on the main form is enabled. The timer switches itself off in its own tick and comes back on
' only when the worker completes, so at most one Accept runs at a time. The listening socket is
' created once in the constructor and shared by every run.
Imports System.Net, System.Net.Sockets

Public Class csServerSocket

#Region "[ atributos privados ]"
    ''' <summary>
    ''' Main form whose service objects (oPS, oIF, oPL and the rest) are queried for their mxEnabled
    ''' state on each request.
    ''' </summary>
    Private oMain As frmMain

    Private bwPS2 As System.ComponentModel.BackgroundWorker
    Private tmPS2 As Timer

    Private clientSocket As Socket
    Private serverSocket As Socket
    ''' <summary>
    ''' Page template; {0} is replaced by the status text chosen in the worker.
    ''' </summary>
    Private html As String = "<html><head><title>Web Server Test</title></head><body>{0}</body></html>"
    ''' <summary>
    ''' Response header template; {0} is the body length, and the blank line that ends the header is
    ''' already part of the template.
    ''' </summary>
    Private htmlHeader As String = "HTTP/1.0 200 OK" & vbCrLf & "Server: WebServer 1.0" & vbCrLf & "Content-Length: {0}" & vbCrLf &
                            "Content-Type: text/html" & vbCrLf & vbCrLf
    Private htmlByte As Byte() = Nothing
    Private cRet As String = ""

#End Region

#Region "[ BW - PrinterServer ]"

    Private Sub bwPS2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        ' Default reply. It is kept when the keyword is Replica, PagueMax, Account,
        ' DownloadEcommerce, UploadEcommerce or NotouME but that service object is Nothing.
        cRet = "Desativado"

        ' Blocks the worker thread until a client connects, and the UI timer stays disabled
        ' meanwhile.
        clientSocket = serverSocket.Accept()

        Try

            ' New [Byte](1024) gives indices 0 to 1024, so a single Receive reads up to 1025 bytes
            ' of the request and nothing beyond them is examined.
            Dim client As Byte() = New [Byte](1024) {}

            clientSocket.Receive(client, client.Length, System.Net.Sockets.SocketFlags.None)
            Dim dataBuffer As String = ""
            ' The whole buffer is decoded, unused trailing zero bytes included, which does not
            ' change the Contains tests below.
            dataBuffer = System.Text.Encoding.ASCII.GetString(client)

            ' Keywords are searched anywhere in the request text, request line or headers. The
            ' first branch that matches wins, so a request containing both PlomRouter and Account
            ' reports PlomRouter.
            If dataBuffer.Contains("PrintServerCysania") Then
                If oMain.oPS IsNot Nothing AndAlso oMain.oPS.mxEnabled Then
                    cRet = "csPrinterServer Ativo"
                Else
                    cRet = "csPrinterServer Inativo"
                End If

            ElseIf dataBuffer.Contains("IFoodRouter") Then
                If oMain.oIF IsNot Nothing AndAlso oMain.oIF.mxEnabled Then
                    cRet = "IFoodRouter Ativo"
                Else
                    cRet = "IFoodRouter Inativo"
                End If

            ElseIf dataBuffer.Contains("PlomRouter") Then
                If oMain.oPL IsNot Nothing AndAlso oMain.oPL.mxEnabled Then
                    cRet = "PlomRouter Ativo"
                Else
                    cRet = "PlomRouter Inativo"
                End If

                ElseIf dataBuffer.Contains("Replica") Then
                    If oMain.oRP IsNot Nothing Then
                        If Not oMain.oRP.mxEnabled Then
                            cRet = "Replicacao inativa"
                        Else
                            cRet = "Replicacao ativa"
                        End If
                    End If

                ElseIf dataBuffer.Contains("PagueMax") Then
                    If oMain.oPM IsNot Nothing Then
                        If Not oMain.oPM.mxEnabled Then
                            cRet = "PagueMax inativo"
                        Else
                            cRet = "PagueMax ativo"
                        End If
                    End If

                ElseIf dataBuffer.Contains("Account") Then
                    If oMain.oAC IsNot Nothing Then
                        If Not oMain.oAC.mxEnabled Then
                            cRet = "Account inativo"
                        Else
                            cRet = "Account ativo"
                        End If
                    End If

                ElseIf dataBuffer.Contains("DownloadEcommerce") Then
                    If oMain.oVE IsNot Nothing Then
                        If Not oMain.oVE.mxEnabled Then
                            cRet = "DownloadEcommerce inativo"
                        Else
                            cRet = "DownloadEcommerce ativo"
                        End If
                    End If

                ElseIf dataBuffer.Contains("UploadEcommerce") Then
                    If oMain.oUE IsNot Nothing Then
                        If Not oMain.oUE.mxEnabled Then
                            cRet = "UploadEcommerce inativo"
                        Else
                            cRet = "UploadEcommerce ativo"
                        End If
                    End If

                ElseIf dataBuffer.Contains("NotouME") Then
                    If oMain.oNE IsNot Nothing Then
                        If Not oMain.oNE.mxEnabled Then
                            cRet = "NotouME inativo"
                        Else
                            cRet = "NotouME ativo"
                        End If
                    End If

                Else
                    cRet = "Chave invalida."
                End If


        Catch ex As Exception
            ' If the receive fails, the page carries the exception message instead of a status.
            cRet = ex.Message
        End Try

        Dim body As String = " " & String.Format(html, cRet)
        ' Content-Length is the body's character count, which equals its byte count because the
        ' text is encoded as ASCII. For example, an 80-character body gives "Content-Length: 80".
        Dim temp As String = String.Format(htmlHeader, body.Length) & body

        htmlByte = System.Text.Encoding.ASCII.GetBytes(temp)

        clientSocket.Send(htmlByte, 0, htmlByte.Length, System.Net.Sockets.SocketFlags.DontRoute)
        ' Each accepted connection serves one request and one reply, then it is shut down and
        ' released.
        clientSocket.Disconnect(False)
        clientSocket.Close()
        clientSocket = Nothing

    End Sub

    Private Sub bwPS2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' The timer is re-armed here rather than in DoWork, so a new Accept cannot start before
        ' the previous connection is closed.
        tmPS2.Enabled = True
    End Sub

    Private Sub tmPS2_Tick(sender As Object, e As System.EventArgs)
        ' The timer is disabled first so later ticks do not call RunWorkerAsync while the worker
        ' is still busy.
        tmPS2.Enabled = False

        bwPS2.RunWorkerAsync()
    End Sub

#End Region

#Region "[ construtores e destrutores ]"
    ''' <summary>
    ''' If parsing cIP or binding fails, the form title is left as plain "jalteZo".
    ''' </summary>
    Sub New(ByVal cIP As String, ByVal oForm As Form)
        Try
            oMain = oForm

            serverSocket = New System.Net.Sockets.Socket(System.Net.Sockets.AddressFamily.InterNetwork, System.Net.Sockets.SocketType.[Stream], System.Net.Sockets.ProtocolType.Tcp)
            ' Binds to the given IPv4 address on the fixed port 4040. An unparsable cIP or a port
            ' already in use ends up in the Catch.
            serverSocket.Bind(New System.Net.IPEndPoint(IPAddress.Parse(cIP), 4040))
            ' Up to 100 pending connections may queue while the worker serves one.
            serverSocket.Listen(100)
            serverSocket.ReceiveTimeout = 5000
            serverSocket.SendTimeout = 5000

            oForm.Text = "jalteZo - Web Server Started ...[" & cIP & ":4040]"
        Catch ex As Exception
            oForm.Text = "jalteZo"
        End Try

    End Sub

#End Region

#Region "[ funções e sub-rotinas publicas ]"
    Public Sub IniciarProcesso()

        ' The probe server only runs outside the debugger; under a debugger the timer and worker
        ' are never created.
        If Not System.Diagnostics.Debugger.IsAttached Then

            tmPS2 = New Timer
            bwPS2 = New System.ComponentModel.BackgroundWorker

            ' About one second passes between the end of one served connection and the next
            ' Accept.
            tmPS2.Interval = 1000
            AddHandler tmPS2.Tick, AddressOf tmPS2_Tick
            AddHandler bwPS2.DoWork, AddressOf bwPS2_DoWork
            AddHandler bwPS2.RunWorkerCompleted, AddressOf bwPS2_RunWorkerCompleted

            tmPS2.Start()

        End If

    End Sub

#End Region


End Class
