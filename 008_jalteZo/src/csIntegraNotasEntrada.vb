' Polls on a timer for incoming notes, stores each new one with its formatted XML in the INE data
' set and marks already stored ones as cancelled, reporting progress on a csPanelService panel
' placed in the owner control. Each tick stops the timer and, while the stored on/off setting is
' true, starts the BackgroundWorker; the worker's completion restarts the timer, so passes never
' overlap. A pass reads a date range from MXINECFI, walks every matching store row and every day
' of that range through Execute_Download, then runs the upload step. The connection and data set
' are created on demand and released by EncerrarProcesso.
Imports maxLib.maxComercial.maxCompras
Imports maxUtilitarios
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Extensoes

Public Class csIntegraNotasEntrada

    ''' <summary>
    ''' Base panel title; " - Ativo" or " - Parado" is appended to show the state.
    ''' </summary>
    Private cHeader As String = "Notou.Me"

    ''' <summary>
    ''' Title of the notifications sent when the active state changes.
    ''' </summary>
    Private cMsgAlerta As String = "Processo 'Notou.Me'"

    ''' <summary>
    ''' Read again at the start of each pass and handed to every oNotas built in that pass.
    ''' </summary>
    Private cToken As String = ""

    Private tmrExecute As Timer
    Private bwExecute As ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Bound to mxConn under the alias "INE"; the two are created together and disposed together.
    ''' </summary>
    Private dsINE As Componentes.BancoDados.maxDataSet
    Private mxConn As Componentes.BancoDados.maxConexao
    ''' <summary>
    ''' Reset by each Execute_Download call; any non-empty value means that call failed and stops
    ''' the download loops.
    ''' </summary>
    Private cErro As String
    ''' <summary>
    ''' Replaced for each store row in bwExecute_DoWork and read by Execute_Download, so that
    ''' function only works after DoWork has set it.
    ''' </summary>
    Private oNotas As maxLib.maxComercial.maxCompras.maxTECNOSPEED
    Private oNE As csPanelService

    ''' <summary>
    ''' Value of the on/off setting at the end of the last tick, used so notifications go out only
    ''' when the state changes.
    ''' </summary>
    Private lProcessoAtivo As Boolean

    Public ReadOnly Property mxEnabled As Boolean
        Get
            Return Componentes.Configuracoes.maxSTD.mxIntegraNotouMe_Ativo
        End Get
    End Property


    ''' <summary>
    ''' The timer is created here but not started; it is started and the worker's handlers are
    ''' attached only by IniciarProcesso.
    ''' </summary>
    Public Sub New(Owner As Control)

        Owner.Margin = New Padding(10, 10, 0, 0)

        oNE = New csPanelService

        tmrExecute = New Timer

        With oNE
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            .btConfig.Visible = False
            .btService.Visible = False

            ' btService decides by this caption rather than by the setting, so the caption must
            ' match the setting.
            If Componentes.Configuracoes.maxSTD.mxIntegraNotouMe_Ativo Then
                .btService.Text = "Parar"
            Else
                .btService.Text = "Ativar"
            End If

        End With

        Utilitarios.maxUtility.TimerAlerta("NotouMe")

        AddHandler oNE.btService.Click, AddressOf btService

        Owner.Controls.Add(oNE)

    End Sub

    ''' <summary>
    ''' "Parar" stops and saves the setting as off; any other caption starts the timer without
    ''' writing the setting, which the tick then checks.
    ''' </summary>
    Private Sub btService(sender As Object, e As EventArgs)
        If oNE.btService.Text.Equals("Parar") Then
            EncerrarProcesso(Me, True)
        Else
            IniciarProcesso()
        End If

    End Sub

    Public Sub IniciarProcesso()

        If Componentes.Configuracoes.maxSTD.mxIntegraNotouMe_Ativo Then
            oNE.mxHeader = cHeader & " - Ativo"
            oNE.pnService.TitleStyle.ForeColor.Color = Color.Black
        Else
            oNE.mxHeader = cHeader & " - Parado"
            oNE.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        End If

        If mxConn Is Nothing Then
            mxConn = New Componentes.BancoDados.maxConexao(, NameOf(csIntegraNotasEntrada))
            dsINE = New maxUtilitarios.Componentes.BancoDados.maxDataSet(mxConn, , "INE")
        End If

        oNE.TextBox1.Text = ""
        oNE.btService.Text = "Parar"
        ' Creating the worker only once keeps repeated starts from attaching the Tick handler
        ' again, which would run the tick several times per interval.
        If bwExecute Is Nothing Then
            bwExecute = New ComponentModel.BackgroundWorker
            AddHandler tmrExecute.Tick, AddressOf tmrExecuta_Elapsed
            AddHandler bwExecute.DoWork, AddressOf bwExecute_DoWork
            AddHandler bwExecute.RunWorkerCompleted, AddressOf bwExecute_RunWorkerCompleted
        End If

        ' The first tick fires 10 s after starting; because completion restarts the timer, later
        ' passes also begin about 10 s after the previous one ends.
        tmrExecute.Interval = 10000
        tmrExecute.Start()

    End Sub

    Public Sub EncerrarProcesso(ByVal sender As Object, Optional lGrava As Boolean = False)

        ' The status text is shown only when the main form calls and the setting is still on.
        If sender Is My.Forms.m_frmMain AndAlso Componentes.Configuracoes.maxSTD.mxIntegraNotouMe_Ativo Then
            oNE.ToolStripStatusLabel1.Text = "Encerrando processo ..."
            Application.DoEvents()
        End If

        If lGrava Then
            Componentes.Configuracoes.maxSTD.mxIntegraNotouMe_Ativo = False
        End If

        oNE.mxHeader = cHeader & " - Parado"

        oNE.btService.Text = "Ativar"
        oNE.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        ' Waits for a running pass, because it uses mxConn and dsINE, which are disposed below;
        ' DoEvents lets RunWorkerCompleted run on the UI thread.
        Do While bwExecute IsNot Nothing AndAlso bwExecute.IsBusy
            Application.DoEvents()
            Extensoes.mxSleep(1)
        Loop
        ' Stopped after the wait, since the completion handler has just restarted the timer.
        tmrExecute.Stop()

        If dsINE IsNot Nothing Then
            dsINE.mxClose()
            dsINE.Dispose()
            dsINE = Nothing
        End If

        If mxConn IsNot Nothing Then
            mxConn.mxClose()
            mxConn.Dispose()
            mxConn = Nothing
        End If

        ' Notifies only if the last tick saw the process active.
        If lProcessoAtivo Then
            Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oNE.mxHeader)
        End If

    End Sub

    Private Sub tmrExecuta_Elapsed(sender As System.Object, e As System.EventArgs)

        ' Stopped first so no new tick arrives while this pass is being prepared or run.
        tmrExecute.Stop()

        If Componentes.Configuracoes.maxSTD.mxIntegraNotouMe_Ativo Then

            oNE.ToolStripStatusLabel1.Text = "Processando dados ...."
            oNE.btService.Text = "Parar"
            oNE.mxHeader = cHeader & " - Ativo"
            oNE.pnService.TitleStyle.ForeColor.Color = Color.Black

            Do While bwExecute.IsBusy
                Application.DoEvents()
                Extensoes.mxSleep(1)
            Loop

            ' EncerrarProcesso may have released the connection, so it is recreated before the
            ' worker uses it.
            If mxConn Is Nothing Then
                mxConn = New Componentes.BancoDados.maxConexao(, NameOf(csIntegraNotasEntrada))
                dsINE = New maxUtilitarios.Componentes.BancoDados.maxDataSet(mxConn, , "INE")
            End If

            bwExecute.RunWorkerAsync(oNE)

            ' Notifies only on the change from inactive to active.
            If Not lProcessoAtivo Then
                Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oNE.mxHeader)
            End If

        Else

            ' While the setting is off, resources are released on every tick; the timer keeps
            ' running so a later change of the setting is seen.
            EncerrarProcesso(Me)

            tmrExecute.Start()

        End If

        lProcessoAtivo = Componentes.Configuracoes.maxSTD.mxIntegraNotouMe_Ativo
    End Sub

    Private Sub bwExecute_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs)

        Dim aDadosLog As DataRow = Nothing

        ' One row: row count, latest stored emission date (now when there is none), and now as the
        ' end date.
        mxConn.ExecuteSQL("SELECT COUNT(*) AS QTD, COALESCE(MAX(CFIDTEINE),NOW()) As DATINI, NOW() As DATFIM FROM MXINECFI", aDadosLog)

        Dim dDatIni As String = ""
        Dim dDatFim As String = ""
        ' With rows, the range starts on the latest stored emission day, so that day is listed
        ' again and mxSeek skips notes already stored; with an empty table, QTD is 0 and the range
        ' starts 90 days before now.
        If aDadosLog("QTD") > 0 Then
            dDatIni = CType(aDadosLog("DATINI"), Date).DToS("-")
            dDatFim = CType(aDadosLog("DATFIM"), Date).DToS("-")
        Else
            dDatIni = DateAdd(DateInterval.Day, -90, Now).DToS("-")
            dDatFim = CType(aDadosLog("DATFIM"), Date).DToS("-")
        End If

        Dim aDadosPanel As DataTable = Nothing
        Dim lDatErro1 As Boolean = False
        Dim dDatSis As String

        ' Only store rows whose uppercased value matches the constant take part, ordered by the
        ' first column.
        mxConn.ExecuteSQL(String.Format("SELECT CFINLJCUN, CFIVALCUN FROM MXCUNCFI WHERE CFIMODCUN = 'NTM' AND CFIVARCUN = 'API' AND UPPER(CFIVALCUN) = '{0}' ORDER BY 1", "SIE"), aDadosPanel)

        If aDadosPanel.ContemDados Then

            cToken = Componentes.Configuracoes.maxLojAux.mxWebControlInfo("TOKEN_NOTOU.ME")

            For A As Integer = 0 To aDadosPanel.Rows.Count - 1

                ' A fresh object per store: the store code selects its configuration, and user and
                ' password come from that configuration.
                oNotas = New maxLib.maxComercial.maxCompras.maxTECNOSPEED

                oNotas.cToken = cToken

                oNotas.oCfgNTM.mxCodigo = aDadosPanel(A)("CFINLJCUN")
                oNotas.oCfgNTM.mxValores = oNotas.oCfgNTM.GetNTM

                oNotas.cUser = Trim(oNotas.oCfgNTM.ntmDefVars("USU"))
                oNotas.cPass = Trim(oNotas.oCfgNTM.ntmDefVars("SEN"))

                ' Each call covers a single day, start and end both dDatSis. For a range over
                ' three calendar days, Execute_Download runs three times, then dDatSis passes
                ' dDatFim and the loop ends.
                dDatSis = dDatIni

                Do While True

                    If Not Execute_Download({dDatSis, dDatSis, aDadosPanel(A)}) Then
                        lDatErro1 = True
                        Exit Do
                    End If

                    ' The day string is turned back into a date, advanced one day and reformatted;
                    ' the end test compares both strings with the separators removed.
                    dDatSis = DateAdd(DateInterval.Day, 1, dDatSis.Replace("-", "").StoD).DToS("-")
                    If dDatSis.Replace("-", "") > dDatFim.Replace("-", "") Then Exit Do

                Loop

                ' The first failed day stops this store and skips all remaining stores.
                If lDatErro1 Then Exit For

            Next

            ' Runs whenever store rows exist, even after a failed download.
            UploadNotouMe.Execute_UploadNotouMe()
        End If


    End Sub

    ''' <summary>
    ''' aParams holds the start day, the end day and the store row. Notes already stored are only
    ''' updated when now cancelled; new notes need a non-empty, error-free XML detail, otherwise
    ''' they are skipped without failing. Returns True when no insert failed.
    ''' </summary>
    Private Function Execute_Download(aParams As Object()) As Boolean

        Dim nPos As Integer

        Dim aNotas As List(Of maxTECNOSPEED.Invoice) = oNotas.mxListaNotas(aParams(0), aParams(1))

        Dim oDetalheNota As maxTECNOSPEED.XmlNota = Nothing

        cErro = ""

        If Not aNotas.Empty Then

            For nPos = 0 To aNotas.Count - 1

                ' On a match dsINE is positioned on that row, which mxLockReplace then changes.
                If dsINE.mxSeek({"CFINIDINE"}, {aNotas(nPos).id}) Then

                    If aNotas(nPos).situation = "CANCELADA" Then
                        dsINE.mxLockReplace("ImportacaoNotasEntrada", "CFISTSINE", "C")
                        oNE.AddMsg("Nota " & aNotas(nPos).number.ToString() & " cancelada.")
                    End If

                Else

                    Dim xKey As String = aNotas(nPos).key

                    oDetalheNota = oNotas.mxXmlNota(xKey)

                    If Not oDetalheNota.Empty AndAlso Not oDetalheNota._error Then

                        Try

                            ' The named transaction is ended in Finally, so it is closed after
                            ' both a successful insert and a failed one.
                            mxConn.mxBeginTrans("ImportacaoNotasEntrada", {"INE"})

                            dsINE.mxAppend()

                            dsINE.mxReplace("CFINIDINE", aNotas(nPos).id, True)
                            dsINE.mxReplace("CFIKEYINE", aNotas(nPos).key, True)
                            dsINE.mxReplace("CFINOTINE", aNotas(nPos).number, True)
                            dsINE.mxReplace("CFISERINE", aNotas(nPos).serie, True)
                            dsINE.mxReplace("CFICNPINE", aNotas(nPos).cnpj_emitter, True)
                            dsINE.mxReplace("CFIRAZINE", aNotas(nPos).razao_social.ToUpper, True)
                            dsINE.mxReplace("CFIDTEINE", aNotas(nPos).date_emission, True)
                            dsINE.mxReplace("CFIVALINE", aNotas(nPos).value, True)
                            dsINE.mxReplace("CFIXMLINE", Extensoes.FormatXml(oDetalheNota.data.xml), True)
                            dsINE.mxReplace("CFISTAINE", "Digit", True)
                            dsINE.mxReplace("CFIDCAINE", Now.Date, True)
                            dsINE.mxReplace("CFINLJINE", aParams(2)("CFINLJCUN"), True)

                            ' Status column: "C" for cancelled notes, "A" for all others.
                            If aNotas(nPos).situation = "CANCELADA" Then
                                dsINE.mxReplace("CFISTSINE", "C", True)
                            Else
                                dsINE.mxReplace("CFISTSINE", "A", True)
                            End If

                            dsINE.mxUnlock()

                            oNE.AddMsg($"Nota {aNotas(nPos).number} importada.")

                        Catch oErr As Exception

                            ' The error is recorded on the connection and cErro set; the check
                            ' below then stops the remaining notes of this day and the function
                            ' returns False.
                            mxConn.mxSetErro(oErr)

                            cErro = "Falha na importação das notas"

                        Finally

                            mxConn.mxSendError = Componentes.BancoDados.maxConexao.eSendError.NoSend
                            mxConn.mxEndTrans("ImportacaoNotasEntrada")

                        End Try

                    End If

                    If Not Empty(cErro) Then Exit For

                End If

            Next

        End If

        Return Empty(cErro)

    End Function

    ''' <summary>
    ''' Runs on the UI thread after each pass: shows an error or clears the status, then restarts
    ''' the timer for the next pass.
    ''' </summary>
    Private Sub bwExecute_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Error IsNot Nothing Then
            oNE.AddMsg(e.Error.Message)
            oNE.ToolStripStatusLabel1.Text = e.Error.Message
        Else
            oNE.ToolStripStatusLabel1.Text = ""
        End If
        tmrExecute.Start()
    End Sub

End Class
