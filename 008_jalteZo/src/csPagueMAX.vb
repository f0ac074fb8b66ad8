' Runs a periodic update pass through maxPagueMax on a BackgroundWorker while a stored on/off
' setting is true, reporting its state on a csPanelService panel in the owner control. The
' constructor builds the panel, a one-second timer and the worker, and loads configuration through
' the shared connection; IniciarProcesso starts the timer. Each tick stops the timer and launches
' a pass when enabled, and the worker's completion restarts it; when disabled, the tick calls
' EncerrarProcesso and restarts the timer so the setting keeps being checked. Exceptions in a pass
' go to the event log.
Imports maxUtilitarios
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Extensoes
Imports maxLib.maxComercial

Public Class csPagueMAX

    Const cHeader As String = "pagueMAX"

    Const cMsgAlerta As String = "Processo 'PagueMAX'"

    Private tmrExecute As Timer
    Private bwExecute As ComponentModel.BackgroundWorker
    Private oPagueMax As maxLib.maxComercial.maxPagueMax
    Private oConexao As Componentes.BancoDados.maxConexao
    ''' <summary>
    ''' Every read may create a connection: none exists, or the old one was disposed or flagged with
    ''' an error and is replaced.
    ''' </summary>
    Private ReadOnly Property mxConexao As Componentes.BancoDados.maxConexao
        Get
            Dim lInit As Boolean = False
            If oConexao Is Nothing Then
                lInit = True
            ElseIf oConexao.IsDisposed OrElse oConexao.mxErro Then
                oConexao.Dispose()
                oConexao = Nothing
                lInit = True
            End If

            If lInit Then
                oConexao = New Componentes.BancoDados.maxConexao(, "csPagueMAX")
            End If

            Return oConexao

        End Get
    End Property
    Private oPS As csPanelService
    Private oCfgPGM As maxPagueMax.maxPagueMaxConfig

    ''' <summary>
    ''' Setting value at the end of the last tick, used to notify only on changes of state.
    ''' </summary>
    Private lProcessoAtivo As Boolean

    Public ReadOnly Property mxEnabled As Boolean
        Get
            Return Componentes.Configuracoes.maxSTD.mxIntegraPagueMax_Ativo
        End Get
    End Property

    Public Sub New(ByVal Owner As Control)

        Owner.Margin = New Padding(10, 10, 0, 0)

        oPS = New csPanelService

        With oPS
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            .btService.Visible = False
            .btConfig.Visible = False
            If Componentes.Configuracoes.maxSTD.mxIntegraPagueMax_Ativo Then
                .btService.Text = "Parar"
            Else
                .btService.Text = "Ativar"
            End If
        End With

        Utilitarios.maxUtility.TimerAlerta("PagueMax")

        Owner.Controls.Add(oPS)

        ' Created but not started here; IniciarProcesso starts it.
        tmrExecute = New Timer With {
            .Interval = 1000
        }

        bwExecute = New ComponentModel.BackgroundWorker

        AddHandler tmrExecute.Tick, AddressOf Tick_PagueMax
        AddHandler bwExecute.DoWork, AddressOf bwPagueMax_DoWork
        AddHandler bwExecute.RunWorkerCompleted, AddressOf bwPagueMax_RunWorkerCompleted
        AddHandler oPS.btService.Click, AddressOf btService_Click

        ' Configuration is loaded once here; Execute reads its values on every pass.
        oCfgPGM = New maxPagueMax.maxPagueMaxConfig With {.mxConn = mxConexao}
        oCfgPGM.mxValores = oCfgPGM.GetPGM()

    End Sub

    Private Sub bwPagueMax_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs)
        Execute(e.Argument)
    End Sub

    ''' <summary>
    ''' Restarts the timer after every pass, so the next one starts about 1 s after the last ends.
    ''' </summary>
    Private Sub bwPagueMax_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        oPS.ToolStripStatusLabel1.Text = ""
        If e.Error IsNot Nothing Then oPS.AddMsg(e.Error.Message)
        tmrExecute.Start()
    End Sub

    Private Sub Tick_PagueMax(ByVal source As Object, ByVal e As System.EventArgs)

        tmrExecute.Stop()

        ' While the setting is on, the tick waits for any running pass and starts a new one with
        ' the panel as argument.
        If Componentes.Configuracoes.maxSTD.mxIntegraPagueMax_Ativo Then

            oPS.ToolStripStatusLabel1.Text = "Processando dados ...."
            oPS.btService.Text = "Parar"
            oPS.mxHeader = "pagueMAX - Ativo"
            oPS.pnService.TitleStyle.ForeColor.Color = Color.Black
            Do While bwExecute.IsBusy
                Application.DoEvents()
                Extensoes.mxSleep(1)
            Loop

            bwExecute.RunWorkerAsync(oPS)

            If Not lProcessoAtivo Then
                Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oPS.mxHeader)
            End If

        Else

            EncerrarProcesso(Me)
            tmrExecute.Start()

        End If

        lProcessoAtivo = Componentes.Configuracoes.maxSTD.mxIntegraPagueMax_Ativo
    End Sub

    ''' <summary>
    ''' The caption is switched here before the call; starting does not write the setting, which the
    ''' tick checks.
    ''' </summary>
    Private Sub btService_Click(sender As Object, e As EventArgs)
        If oPS.btService.Text.Equals("Parar") Then
            oPS.btService.Text = "Ativar"
            EncerrarProcesso(Me, True)
        Else
            oPS.btService.Text = "Parar"
            IniciarProcesso()
        End If
    End Sub

    Public Sub IniciarProcesso()

        If Componentes.Configuracoes.maxSTD.mxIntegraPagueMax_Ativo Then
            oPS.mxHeader = "pagueMAX - Ativo"
            oPS.pnService.TitleStyle.ForeColor.Color = Color.Black
        Else
            oPS.mxHeader = "pagueMAX - Parado"
            oPS.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        End If

        oPS.btService.Text = "Parar"
        oPS.TextBox1.Text = ""
        tmrExecute.Start()

    End Sub

    Public Sub EncerrarProcesso(ByVal sender As Object, Optional lGrava As Boolean = False)

        ' Status text only when the main form calls and the setting is still on.
        If sender Is My.Forms.m_frmMain AndAlso Componentes.Configuracoes.maxSTD.mxIntegraPagueMax_Ativo Then
            oPS.ToolStripStatusLabel1.Text = "Encerrando processo ..."
            Application.DoEvents()
        End If

        If lGrava Then
            Componentes.Configuracoes.maxSTD.mxIntegraPagueMax_Ativo = False
        End If

        oPS.mxHeader = "pagueMAX - Parado"

        oPS.btService.Text = "Ativar"
        oPS.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        ' Reading mxConexao creates a connection if none exists. Only a connected one is closed, and
        ' not while a pass uses it: the next tick closes it then.
        If Not bwExecute.IsBusy AndAlso mxConexao IsNot Nothing AndAlso mxConexao.mxIsConnected Then
            mxConexao.mxClose()
        End If

        ' Notifies only if the last tick saw the process active.
        If lProcessoAtivo Then
            Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oPS.mxHeader)
        End If

    End Sub

    ''' <summary>
    ''' The start date is the stored processing date, defaulting to today, shifted by the configured
    ''' day count; the end is today. Val gives 0 for empty or non-numeric configuration text.
    ''' </summary>
    Private Sub Execute(oAux As csPanelService)

        oPagueMax = New maxLib.maxComercial.maxPagueMax(mxConexao)

        Try

            Dim cDatIni As String = Componentes.Utilitarios.maxUtility.csUtiDefinir("PagueMax", "DatProc", "D", 20, Short.MinValue, Now.Date).DToS
            cDatIni = DateAdd(DateInterval.Day, Extensoes.maxConv.Negativa(Val(oCfgPGM.pgmDefVars("VFA"))), cDatIni.StoD).DToS()
            oPagueMax.AtualizarDados(cDatIni, Now.Date.DToS)

        Catch oErr As Exception

            ' Exceptions are logged and not rethrown, so RunWorkerCompleted sees no error and the
            ' panel shows nothing for them.
            GravaLOG(oErr.ToString)

        End Try

        ' Outside the Try, so the object is disposed after both a successful and a failed pass.
        oPagueMax.Dispose()

    End Sub

    ''' <summary>
    ''' Empty text is ignored; entries are written as errors with the class name as source.
    ''' </summary>
    Private Sub GravaLOG(ByVal cText As String)

        If cText <> "" Then
            With New EventLog
                .Source = NameOf(csPagueMAX)
                .WriteEntry(cText, EventLogEntryType.Error)
            End With
        End If

    End Sub

End Class
