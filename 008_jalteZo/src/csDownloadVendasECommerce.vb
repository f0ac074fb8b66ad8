''' <summary>
''' Downloads sales from a Magento shop into the local system on a repeating cycle, shown and
''' controlled through a csPanelService panel. IniciarProcesso arms a 10-second Windows Forms timer.
''' Each tick checks the saved enabled flag and hands the panel to a BackgroundWorker, whose Execute
''' opens the shop connection, reads the pending sales, inserts them with mxIncluirVenda and, on an
''' OK result, updates their status on the shop. RunWorkerCompleted rearms the timer unless
''' EncerrarProcesso has written "Parado" into the header, so a stop takes effect after the cycle in
''' progress. Cycle results go to the Windows event log, and counts go to the panel.
''' </summary>
Public Class csDownloadVendasECommerce
    Private Const cHeader As String = "Download Vendas csECommerce"
    Private Const cMsgAlerta As String = "Processo 'Download de vendas e-commerce'"

    ''' <summary>
    ''' Created anew by each Execute run on the worker thread, which closes it at the end of the
    ''' cycle; EncerrarProcesso also closes it, but only when no cycle is running.
    ''' </summary>
    Dim wsMagento As maxLib.maxECommerce.maxMagento
    ''' <summary>
    ''' Stopped while a cycle runs and restarted from RunWorkerCompleted, so cycles never overlap
    ''' and each starts about 10 seconds after the previous one finished.
    ''' </summary>
    Dim tmrExecute As Timer
    Dim bwExecute As System.ComponentModel.BackgroundWorker
    Dim oVE As csPanelService
    ''' <summary>
    ''' Holds the enabled flag as read at the end of the previous tick, and decides whether a
    ''' notification is sent; a tick that finds the flag on while this is still False notifies, then
    ''' sets it True so later ticks stay quiet.
    ''' </summary>
    Dim lProcessoAtivo As Boolean

#Region "Properties"
    ''' <summary>
    ''' Reports the saved configuration flag, not whether the timer is running, so it can be True
    ''' before IniciarProcesso has started anything.
    ''' </summary>
    Public ReadOnly Property mxEnabled As Boolean
        Get
            Return maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadECommerce_Ativo
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Builds the panel and adds it to Owner; the button caption follows the saved flag, but no
    ''' timer runs until IniciarProcesso is called.
    ''' </summary>
    Public Sub New(Owner As Control)
        Owner.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)

        oVE = New csPanelService
        tmrExecute = New Timer

        With oVE
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            .btConfig.Visible = False
            If maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadECommerce_Ativo Then
                .btService.Text = "Parar"
            Else
                .btService.Text = "Ativar"
            End If
        End With


        maxUtilitarios.Componentes.Utilitarios.maxUtility.TimerAlerta("MagentoDownload")
        ' The click handler chooses start or stop from the button caption, so the captions set
        ' here and in the other methods are part of the state.
        AddHandler oVE.btService.Click, AddressOf btService

        Owner.Controls.Add(oVE)
    End Sub

    ''' <summary>
    ''' Runs on a pool thread; the panel passed to RunWorkerAsync arrives as e.Argument and goes to
    ''' Execute through an implicit conversion to csPanelService.
    ''' </summary>
    Private Sub bwExecute_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Execute(e.Argument)
    End Sub

    ''' <summary>
    ''' Runs after every cycle, including one that threw; the exception goes to the event log and
    ''' not to the panel. The timer is rearmed unless the header already contains PARADO, which
    ''' EncerrarProcesso puts there.
    ''' </summary>
    Private Sub bwExecute_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs)
        oVE.ToolStripStatusLabel1.Text = ""
        If e.Error IsNot Nothing Then
            maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", e.Error.ToString, EventLogEntryType.Error)
        End If
        If oVE.mxHeader.ToUpper.Contains("PARADO") Then
        Else
            'método que executam o processo
            tmrExecute.Start()
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped first so that neither a long cycle nor the wait below lets another tick
    ''' re-enter. When the flag is off, the timer is still restarted, so the panel keeps polling and
    ''' starts cycles again once the flag is switched back on.
    ''' </summary>
    Private Sub tmrExecuta_Elapsed(sender As Object, e As EventArgs)
        tmrExecute.Stop()
        If maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadECommerce_Ativo Then

            oVE.ToolStripStatusLabel1.Text = "Processando dados ...."
            oVE.btService.Text = "Parar"
            oVE.mxHeader = "Download Vendas csECommerce - Ativo"
            oVE.pnService.TitleStyle.ForeColor.Color = Color.Black

            ' Waits for any earlier cycle while keeping the UI responsive, because RunWorkerAsync
            ' throws InvalidOperationException on a busy worker.
            Do While bwExecute.IsBusy
                Windows.Forms.Application.DoEvents()
                maxUtilitarios.Extensoes.maxSist.mxSleep(1, False)
            Loop

            bwExecute.RunWorkerAsync(oVE)
            ' Notifies only when the previous tick saw the flag off, or on the first tick after
            ' construction.
            If Not lProcessoAtivo Then maxUtilitarios.Componentes.Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oVE.mxHeader)
        Else
            EncerrarProcesso(Me, False)
            tmrExecute.Start()
        End If

        lProcessoAtivo = maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadECommerce_Ativo

    End Sub

    Private Sub btService(sender As Object, e As EventArgs)
        If oVE.btService.Text.Equals("Parar") Then
            EncerrarProcesso(Me, True)
        Else
            ' Saves the enabled flag before starting, because every tick reads it back from the
            ' configuration.
            maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadECommerce_Ativo = True
            IniciarProcesso()
        End If
    End Sub

    ''' <summary>
    ''' Can be called again on a running instance. It creates a fresh worker with its own handlers,
    ''' re-registers the tick handler and restarts the timer. The caption is forced to "Parar" even
    ''' when the header says stopped; the first tick then applies the state that matches the flag.
    ''' </summary>
    Public Sub IniciarProcesso()
        If maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadECommerce_Ativo Then
            oVE.mxHeader = "Download Vendas csECommerce - Ativo"
            oVE.pnService.TitleStyle.ForeColor.Color = Color.Black

        Else
            oVE.mxHeader = "Download Vendas csECommerce - Parado"
            oVE.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        End If

        oVE.TextBox1.Text = ""

        oVE.btService.Text = "Parar"

        bwExecute = New System.ComponentModel.BackgroundWorker
        'tmrExecute
        RemoveHandler tmrExecute.Tick, AddressOf tmrExecuta_Elapsed
        AddHandler tmrExecute.Tick, AddressOf tmrExecuta_Elapsed

        'bwExecute                
        AddHandler bwExecute.DoWork, AddressOf bwExecute_DoWork
        AddHandler bwExecute.RunWorkerCompleted, AddressOf bwExecute_RunWorkerCompleted

        ' The interval is 10000 ms, so the first cycle starts one interval after this call, not
        ' immediately.
        tmrExecute.Interval = 10000
        tmrExecute.Start()

    End Sub

    ''' <summary>
    ''' With lGrava True (the user's stop), the saved flag is also cleared; with False (from a
    ''' tick), only the panel changes. The "Parado" header set below is what keeps
    ''' RunWorkerCompleted from rearming the timer.
    ''' </summary>
    Public Sub EncerrarProcesso(sender As Object, Optional lGrava As Boolean = False)
        ' The status text is shown only when the main form is the caller, and DoEvents lets it
        ' paint before the remaining steps.
        If sender Is My.Forms.frmMain Then
            If maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadECommerce_Ativo Then
                oVE.ToolStripStatusLabel1.Text = "Encerrando processo ..."
                Windows.Forms.Application.DoEvents()
            End If
        End If
        If lGrava Then
            maxUtilitarios.Componentes.Configuracoes.maxSTD.mxIntegraDownLoadECommerce_Ativo = False
        End If

        oVE.mxHeader = "Download Vendas csECommerce - Parado"
        oVE.btService.Text = "Ativar"
        oVE.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        ' The shop connection is closed here only when no worker exists or none is busy; a running
        ' cycle closes its own connection when it ends.
        If Not wsMagento Is Nothing AndAlso (bwExecute Is Nothing OrElse Not bwExecute.IsBusy) Then
            wsMagento.mxCloseMagento()
        End If

        If lProcessoAtivo Then
            maxUtilitarios.Componentes.Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oVE.mxHeader)
        End If

    End Sub

    ''' <summary>
    ''' Runs one cycle on the worker thread: load the configuration, open the shop, read the sales,
    ''' insert them and mark them on the shop. Every outcome is logged under "csVendasECommerce".
    ''' </summary>
    Private Sub Execute(oCtrl As csPanelService)
        Dim xVendas As New DataSet
        Dim cErro As String = ""
        Dim cVersao As String = Nothing
        Dim oErro As Exception = Nothing

        ' The loop body always ends on its first pass, by Exit Do after a successful connection or
        ' by Exit Sub on any failure.
        Do
            Try
                ' An empty INI table means the configuration was not loaded; the message is thrown
                ' below so that it and construction errors share one Catch.
                If maxUtilitarios.Componentes.Configuracoes.maxLojAux.maxCFGINI.hIniFile.Count <= 0 Then
                    cErro = String.Format("O arquivo MXCFGCFI.INI não foi encontrado." & vbNewLine &
                                          "Entre em contato com o administrador do sistema.", vbNewLine)
                Else
                    maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "Arquivo de configurações carregado", EventLogEntryType.Information)
                    maxUtilitarios.Componentes.Configuracoes.maxLojAux.maxCFGINI.StartReadINI()
                    maxUtilitarios.Componentes.BancoDados.maxConexaoUtilit.DefineConnectionLocaWEB()
                End If

                If Not maxUtilitarios.Extensoes.maxValid.Empty(cErro) Then
                    Throw New Exception("Problemas na inicialização do sistema." & vbNewLine & cErro)
                End If

                wsMagento = New maxLib.maxECommerce.maxMagento

            Catch ex As Exception
                maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "mxMagentoUrl erro " & ex.ToString, EventLogEntryType.Error)
                tmrExecute.Stop()
                Exit Sub
            End Try

            ' Without a web-service address, no connection is attempted and the cycle ends.
            If maxUtilitarios.Extensoes.maxValid.Empty(maxLib.maxECommerce.maxECommerce.Parametros.mxEnderecoWebService) Then
                maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "URL do site ecommerce não configurado", EventLogEntryType.Error)
                tmrExecute.Stop()
                Exit Sub
            Else
                If wsMagento.mxOpenMagento(cVersao, oErro) Then
                    maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "Conexão com o magento efetuada com sucesso", EventLogEntryType.Information)
                    Exit Do
                Else
                    maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "ERRO conexão magento" & vbNewLine & maxLib.maxECommerce.maxECommerce.Parametros.mxEnderecoWebService & vbNewLine & cVersao, EventLogEntryType.Error)
                    Exit Sub
                End If
            End If
        Loop

        Try
            cErro = ""
            maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "Carregando lista de vendas", EventLogEntryType.Information)
            ' A failed read leaves xVendas as Nothing with the exception text in cErro, which
            ' selects the logging branch further down.
            xVendas = wsMagento.mxMagentoListaVendas()
        Catch ex As Exception
            xVendas = Nothing
            cErro = ex.ToString
        End Try

        If Not xVendas Is Nothing Then

            Try
                maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "Iniciando inclusão de vendas no sistema " & maxUtilitarios.Componentes.Configuracoes.maxSTD.SISTEMA, EventLogEntryType.Information)
                ' Execute returns a status string; any exception is turned into cErro, so the
                ' check below treats it as a failure.
                cErro = New maxLib.maxECommerce.mxIncluirVenda().Execute(xVendas)
            Catch ex As Exception
                cErro = ex.ToString
            End Try

            ' Success needs a leading OK, and the count is the text after the first hyphen once
            ' spaces are removed. "OK - 5" becomes "OK-5", Split gives "5", and Val gives 5, so
            ' the panel shows 5 included. "OK-0" shows nothing, and any other OK text is shown
            ' whole.
            If cErro.Trim.Substring(0, 2) = "OK" Then
                If Val(cErro.Replace(" ", "").Split("-")(1)) > 0 Then
                    oCtrl.AddMsg(cErro.Replace(" ", "").Split("-")(1) & " operações incluídas com sucesso.")
                ElseIf cErro.Replace(" ", "") = "OK-0" Then
                    'Operação causou um erro na inclusão
                Else
                    oCtrl.AddMsg(cErro)
                End If

                ' mxMagentoUpdStatus is called only on this OK branch, after the insert has
                ' reported success.
                wsMagento.mxMagentoUpdStatus(xVendas)
                maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "Processo concluído com sucesso", EventLogEntryType.Information)
                wsMagento.mxCloseMagento()
            Else
                oCtrl.AddMsg("Falha na inclusão das operações.")
                maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "ERRO inclusão operações" & vbNewLine & maxLib.maxECommerce.maxECommerce.Parametros.mxEnderecoWebService & vbNewLine & cErro, EventLogEntryType.Error)
                wsMagento.mxCloseMagento()
            End If
            ' Both branches above have already closed the connection, so the code after this block
            ' runs only when no sales list was obtained.
            Exit Sub
        End If

        ' A read error is logged together with the shop address; a Nothing list without an error
        ' just closes the connection.
        If Not maxUtilitarios.Extensoes.maxValid.Empty(cErro) Then
            maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", "ERRO leitura operações magento" & vbNewLine & maxLib.maxECommerce.maxECommerce.Parametros.mxEnderecoWebService & vbNewLine & cErro, EventLogEntryType.Error)
            wsMagento.mxCloseMagento()
            Exit Sub
        End If

        wsMagento.mxCloseMagento()

    End Sub

    ''' <summary>
    ''' Matches the Application.ThreadException signature. It logs the full exception and then
    ''' restarts the whole application.
    ''' </summary>
    Private Sub TrataErros(ByVal sender As Object,
                           ByVal e As System.Threading.ThreadExceptionEventArgs)

        Dim errorMsg As String = e.Exception.ToString
        maxUtilitarios.Extensoes.maxSist.SetWinLog("csVendasECommerce", errorMsg, EventLogEntryType.Error)
        Application.Restart()

    End Sub

End Class
