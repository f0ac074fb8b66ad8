''' <summary>
''' Downloads sales from eConnex into the local system on a repeating cycle, driven by a Windows
''' Forms timer and a BackgroundWorker that IniciarProcesso wires up. Each tick checks the saved
''' enabled flag and hands the panel to the worker. The worker's Execute reads the sales through the
''' eConnex API, inserts them with mxIncluirVenda and, on an OK result, sends the order identifiers
''' back through UpdateStatusPedido. RunWorkerCompleted rearms the timer unless EncerrarProcesso has
''' marked the header "Parado", so a stop waits for the current cycle. Cycle results and errors are
''' written to the panel's message list.
''' </summary>
Public Class csDownloadVendasEConnex
    Dim wsEconnex As maxLib.maxECommerce.maxEConnex
    Dim tmrExecute As Timer
    Dim bwExecute As System.ComponentModel.BackgroundWorker
    Dim oVX As csPanelService
    Dim cHeader As String = "Download Vendas eConnex"
    Dim cMsgAlerta As String = "Processo 'Download de vendas eConnex'"
    ''' <summary>
    ''' Created on first use by mxConn and kept for the life of the object; EncerrarProcesso does
    ''' not close it.
    ''' </summary>
    Dim oConn As maxUtilitarios.Componentes.BancoDados.maxConexao
    Dim lProcessoAtivo As Boolean

#Region "Properties"
    Public ReadOnly Property mxEnabled As Boolean
        Get
            Return maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadEConnex_Ativo
        End Get
    End Property

    ''' <summary>
    ''' Lazy: the ADO connection object is built the first time Execute asks for it, then the same
    ''' instance is returned on every later call.
    ''' </summary>
    Private ReadOnly Property mxConn() As maxUtilitarios.Componentes.BancoDados.maxConexao
        Get
            If oConn Is Nothing Then
                oConn = New maxUtilitarios.Componentes.BancoDados.maxConexao(maxUtilitarios.Componentes.BancoDados.eConnection.ADO, "csDownloadVendasEConnex", , True)
            End If
            Return oConn
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Runs one cycle on the worker thread. Configuration or client errors stop the timer and are
    ''' shown as messages, while read and insert failures are shown with the exception text
    ''' appended.
    ''' </summary>
    Private Sub Execute(oCtrl As csPanelService)
        Dim lObs As Boolean = True
        Dim xVendas As New DataSet
        Dim cErro As String = ""

        Try
            ' An empty INI table means the configuration was not loaded; the message is thrown so
            ' that it reaches the same Catch as a failure to build the client.
            If maxUtilitarios.Componentes.Configuracoes.maxLojAux.maxCFGINI.hIniFile.Count <= 0 Then
                cErro = String.Format("O arquivo MXCFGCFI.INI não foi encontrado." & vbNewLine &
                                      "Entre em contato com o administrador do sistema.", vbNewLine)
            Else
                maxUtilitarios.Componentes.Configuracoes.maxLojAux.maxCFGINI.StartReadINI
            End If

            If Not maxUtilitarios.Extensoes.maxValid.Empty(cErro) Then
                Throw New Exception("Problemas na inicialização do sistema." & vbNewLine & cErro)
            End If

            ' The client receives the shared connection and the CFINLJCTR setting.
            wsEconnex = New maxLib.maxECommerce.maxEConnex(mxConn, maxUtilitarios.Componentes.Configuracoes.maxCFG.CFINLJCTR)

        Catch ex As Exception
            tmrExecute.Stop()
            oCtrl.AddMsg(ex.Message)
            Exit Sub

        End Try

        Try
            cErro = ""
            ' An API error leaves xVendas as Nothing and puts the exception text in cErro, which
            ' is appended to the failure message further down.
            xVendas = wsEconnex.mxEConnexListaVendasAPI()

        Catch ex As Exception
            xVendas = Nothing
            cErro = ex.ToString
        End Try

        If Not xVendas Is Nothing Then

            Try
                cErro = New maxLib.maxECommerce.mxIncluirVenda().Execute(xVendas)

            Catch ex As Exception
                cErro = ex.ToString

            End Try

            ' Success needs the result to start with OK; the order identifiers are then sent back
            ' before the count is shown.
            If cErro.Trim.Substring(0, 2) = "OK" Then
                ' Builds one dictionary per row of table PED, with key idEnvio. Rows with
                ' CFICODPED 101 and 102 give two entries, idEnvio 101 and idEnvio 102. Table PED
                ' must be present in the returned DataSet.
                Dim listaParams = New List(Of Dictionary(Of String, Object))

                For Each item As DataRow In xVendas.Tables("PED").Rows
                    Dim js = New Dictionary(Of String, Object)
                    js.Add("idEnvio", item("CFICODPED"))
                    listaParams.Add(js)
                Next

                wsEconnex.UpdateStatusPedido(listaParams)

                ' The count is the text after the first hyphen with spaces removed: "OK - 3" gives
                ' 3 and is shown, "OK-0" shows nothing, and any other OK text is shown whole.
                If Val(cErro.Replace(" ", "").Split("-")(1)) > 0 Then
                    oCtrl.AddMsg(cErro.Replace(" ", "").Split("-")(1) & " operações incluídas com sucesso.")
                ElseIf cErro.Replace(" ", "") = "OK-0" Then
                    'Operação causou um erro na inclusão
                Else
                    oCtrl.AddMsg(cErro)
                End If
            Else
                oCtrl.AddMsg("Falha na inclusão das operações." & cErro)
            End If
        Else
            ' Reached when no list came back; cErro then holds the exception text, or is empty if
            ' the API returned Nothing without throwing.
            oCtrl.AddMsg("Falha na inclusão das operações." & cErro)
        End If
    End Sub

    ''' <summary>
    ''' Stops the timer first so a running cycle or the wait below cannot be re-entered. When the
    ''' flag is off, the timer is still restarted, so polling continues and cycles resume once the
    ''' flag is turned back on.
    ''' </summary>
    Private Sub tmrExecuta_Elapsed(sender As Object, e As EventArgs)
        tmrExecute.Stop()
        If maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadEConnex_Ativo Then

            oVX.ToolStripStatusLabel1.Text = "Processando dados ...."
            oVX.btService.Text = "Parar"
            oVX.mxHeader = cHeader & " - Ativo"
            oVX.pnService.TitleStyle.ForeColor.Color = Color.Black

            ' Waits for any earlier cycle with the UI kept responsive, since RunWorkerAsync throws
            ' on a busy worker.
            Do While bwExecute.IsBusy
                Windows.Forms.Application.DoEvents()
                maxUtilitarios.Extensoes.maxSist.mxSleep(1, False)
            Loop

            bwExecute.RunWorkerAsync(oVX)
            If Not lProcessoAtivo Then maxUtilitarios.Componentes.Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oVX.mxHeader)
        Else
            EncerrarProcesso(Me, False)
            tmrExecute.Start()
        End If

        lProcessoAtivo = maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadEConnex_Ativo

    End Sub

    ''' <summary>
    ''' Matches the Application.ThreadException signature. It logs the exception under the
    ''' "csVendasECommerce" source and restarts the application.
    ''' </summary>
    Private Sub TrataErros(ByVal sender As Object,
                           ByVal e As System.Threading.ThreadExceptionEventArgs)

        Dim errorMsg As String = e.Exception.ToString
        maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", errorMsg, EventLogEntryType.Error)
        Application.Restart()

    End Sub

    ''' <summary>
    ''' Builds the panel and adds it to Owner; the caption follows the saved flag, and nothing runs
    ''' until IniciarProcesso.
    ''' </summary>
    Public Sub New(Owner As Control)
        Owner.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)

        oVX = New csPanelService
        tmrExecute = New Timer

        With oVX
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            .btConfig.Visible = False
            If maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadEConnex_Ativo Then
                .btService.Text = "Parar"
            Else
                .btService.Text = "Ativar"
            End If
        End With

        maxUtilitarios.Componentes.Utilitarios.maxUtility.TimerAlerta("EConnexDownload")
        AddHandler oVX.btService.Click, AddressOf btService

        Owner.Controls.Add(oVX)
    End Sub

    ''' <summary>
    ''' The action is chosen from the button caption: "Parar" stops and clears the saved flag, and
    ''' anything else saves the flag as on and starts.
    ''' </summary>
    Private Sub btService(sender As Object, e As EventArgs)
        If oVX.btService.Text.Equals("Parar") Then
            EncerrarProcesso(Me, True)
        Else
            maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadEConnex_Ativo = True
            IniciarProcesso()
        End If
    End Sub

    ''' <summary>
    ''' The worker is created once and reused. Each handler is removed and then added again, so
    ''' repeated starts leave exactly one subscription per event, and the 10000 ms timer restarts.
    ''' </summary>
    Public Sub IniciarProcesso()
        If maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadEConnex_Ativo Then
            oVX.mxHeader = cHeader & " - Ativo"
            oVX.pnService.TitleStyle.ForeColor.Color = Color.Black

        Else
            oVX.mxHeader = cHeader & " - Parado"
            oVX.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        End If

        oVX.TextBox1.Text = ""

        oVX.btService.Text = "Parar"

        If bwExecute Is Nothing Then bwExecute = New System.ComponentModel.BackgroundWorker
        'tmrExecute
        RemoveHandler tmrExecute.Tick, AddressOf tmrExecuta_Elapsed
        AddHandler tmrExecute.Tick, AddressOf tmrExecuta_Elapsed

        'bwExecute                
        RemoveHandler bwExecute.DoWork, AddressOf bwExecute_DoWork
        AddHandler bwExecute.DoWork, AddressOf bwExecute_DoWork
        RemoveHandler bwExecute.RunWorkerCompleted, AddressOf bwExecute_RunWorkerCompleted
        AddHandler bwExecute.RunWorkerCompleted, AddressOf bwExecute_RunWorkerCompleted

        tmrExecute.Interval = 10000
        tmrExecute.Start()

    End Sub

    Private Sub bwExecute_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Execute(e.Argument)
    End Sub

    ''' <summary>
    ''' An exception from the cycle is shown in the panel. The timer is rearmed unless the header
    ''' contains PARADO.
    ''' </summary>
    Private Sub bwExecute_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs)
        oVX.ToolStripStatusLabel1.Text = ""
        If e.Error IsNot Nothing Then oVX.AddMsg(e.Error.ToString)
        If oVX.mxHeader.ToUpper.Contains("PARADO") Then
        Else
            'método que executam o processo
            tmrExecute.Start()
        End If
    End Sub

    ''' <summary>
    ''' With lGrava True, the saved flag is also cleared. The "Parado" header is what keeps
    ''' RunWorkerCompleted from rearming the timer.
    ''' </summary>
    Public Sub EncerrarProcesso(sender As Object, Optional lGrava As Boolean = False)
        If sender Is My.Forms.frmMain Then
            If maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadEConnex_Ativo Then
                oVX.ToolStripStatusLabel1.Text = "Encerrando processo ..."
                Windows.Forms.Application.DoEvents()
            End If
        End If
        If lGrava Then
            maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadEConnex_Ativo = False
        End If

        oVX.mxHeader = cHeader & " - Parado"
        oVX.btService.Text = "Ativar"
        oVX.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        If lProcessoAtivo Then
            maxUtilitarios.Componentes.Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oVX.mxHeader)
        End If

    End Sub

End Class
