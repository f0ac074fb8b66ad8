Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Extensoes
Imports maxUtilitarios.Componentes


''' <summary>
''' Sends queued WhatsApp messages. Every 3 seconds a tick starts a worker that reads the MXMWHCFI
''' rows still lacking a send date, builds each text from a template, sends it and stamps the row.
''' IniciaProcesso must run before any tick or EncerrarProcesso, because it creates the timer and
''' worker they use.
''' </summary>
Public Class csEnviarWhatsApp
    Private Const TXT_HEADER As String = "Mensagens WhatsApp"

    Dim cErro As String = ""
    Dim oConexao As maxConexao
    Dim bwMWH As System.ComponentModel.BackgroundWorker
    Dim tmMWH As Timer
    Dim oMWH As csPanelService
    Dim sbMain As ToolStripStatusLabel
    ''' <summary>
    ''' Filled with the pending rows at the start of each cycle and read only by the worker.
    ''' </summary>
    Dim dtMWH As DataTable

    Public Sub New(Owner As Control)
        Owner.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)

        oMWH = New csPanelService()
        ' Created once for the panel and shared by the worker's queries, its updates and
        ' EncerrarProcesso.
        oConexao = New maxConexao(maxUtilitarios.Componentes.BancoDados.eConnection.ADO, "csEnviarWhatsApp", , True)
        sbMain = oMWH.ToolStripStatusLabel1

        With oMWH
            .Dock = DockStyle.Fill
            .mxHeader = TXT_HEADER
            .mxToolBarVisible = False
            .btConfig.Visible = False
            If maxSTD.mxWhatsApp_Ativo Then
                .btService.Text = "Parar"
            Else
                .btService.Text = "Ativar"
            End If
        End With

        Owner.Controls.Add(oMWH)
    End Sub

    Private Sub bw_MWH_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        ' Rows whose CFIDAEMWH is null are the unsent ones, taken in SR_RECNO order.
        oConexao.ExecuteSQL("SELECT * FROM MXMWHCFI WHERE CFIDAEMWH IS NULL ORDER BY SR_RECNO", dtMWH)

        If ContemDados(dtMWH) Then
            Dim oResultado As maxFuncoes.WhatsAppMsg
            Dim cTexto As String = ""
            Dim nSystVal As Long = 0

            Dim d = New maxDataSet(oConexao, maxUtilitarios.Componentes.BancoDados.eConnection.ADO)
            d.mxOpen("MWH")

            For Each item As DataRow In dtMWH.Rows
                ' The template text comes from MSE, matched on the row's CFIOPEMWH.
                cTexto = oConexao.mxGetField("MSE", "CFITXTMSE", $"CFIOPEMSE='{item("CFIOPEMWH")}'", "")

                ' The source record is looked up in the table named by CFIORIMWH. Origin PED with
                ' document " 123 " gives table PED and filter CFICODPED=123; a result of 0 means
                ' not found.
                nSystVal = oConexao.mxGetField(item("CFIORIMWH"), "SR_RECNO", $"CFICOD{item("CFIORIMWH")}={item("CFIDOCMWH").ToString.Trim}", 0, )

                ' Rows with no template or no source record are skipped and stay pending, so they
                ' are read again on every cycle.
                If Not Empty(cTexto) AndAlso nSystVal > 0 Then

                    cTexto = ChrDosToWin(cTexto)
                    ' Both spellings of the BR tag become line breaks before AnalisaHTML receives
                    ' the text, the origin and the record number.
                    cTexto = cTexto.Replace("<BR>", vbNewLine).Replace("<br>", vbNewLine)
                    AnalisaHTML(cTexto, item("CFIORIMWH"), nSystVal)

                    oResultado = New maxFuncoes.WhatsAppMsg

                    oResultado.Send(item("CFIFONMWH").ToString.Trim, cTexto)

                    ' The outcome is read only after mxIsBusy clears.
                    Do While oResultado.mxIsBusy
                        mxSleep()
                    Loop

                    If oResultado.isValido Then
                        oMWH.AddMsg($"Mensagem enviada - Modulo {item("CFIORIMWH")} Ctrl. {item("CFIDOCMWH").ToString.Trim}")

                        ' The queue row is found by code and store. Writing the send date and time
                        ' takes it out of the pending query, so it is not sent again.
                        If d.mxSeek({"CFICODMWH", "CFINLJMWH"}, {item("CFICODMWH"), item("CFINLJMWH")}) Then
                            Try
                                Dim nDatIns As Date = DefDateTime(oConexao)
                                oConexao.mxBeginTrans("csEnviarWhatsApp", {"MWH"})
                                d.mxRecLock()
                                d.mxReplace("CFIDAEMWH", nDatIns)
                                d.mxReplace("CFIHOEMWH", nDatIns.ToLongTimeString)
                                d.mxUnlock()

                            Catch ex As Exception
                                ' An error during the update is recorded on the connection, and
                                ' mxEndTrans still runs from Finally.
                                oConexao.mxSetErro(ex)

                            Finally
                                oConexao.mxEndTrans("csEnviarWhatsApp", )

                            End Try
                        End If
                    Else
                        ' A failed send is reported, and the row keeps its null date, so it is
                        ' tried again on the next cycle.
                        oMWH.AddMsg(oResultado.mxMsgErro)
                    End If

                    oResultado = Nothing
                End If
            Next
            d.mxClose()

        End If


    End Sub

    ''' <summary>
    ''' The timer is rearmed after every cycle without checking the header; stopping depends on the
    ''' tick finding the flag off.
    ''' </summary>
    Private Sub bw_MWH_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs)
        cErro = ""
        If e.Error IsNot Nothing Then
            cErro = e.Error.Message
            oMWH.AddMsg(cErro)
        End If
        sbMain.Text = ""
        tmMWH.Start()
    End Sub

    ''' <summary>
    ''' When the flag is off, it calls EncerrarProcesso and rearms, so polling continues every 3
    ''' seconds and sending resumes once the flag is on again.
    ''' </summary>
    Private Sub tm_MWH_Tick(sender As Object, e As EventArgs)
        tmMWH.Stop()
        If maxSTD.mxWhatsApp_Ativo Then
            sbMain.Text = "Processando dados ...."
            oMWH.btService.Text = "Parar"
            oMWH.mxHeader = $"{TXT_HEADER} - Ativo"
            oMWH.pnService.TitleStyle.ForeColor.Color = Color.Black

            Do While bwMWH.IsBusy
                mxSleep()
            Loop

            bwMWH.RunWorkerAsync(oMWH)
        Else
            EncerrarProcesso()
            tmMWH.Start()
        End If

    End Sub

    ''' <summary>
    ''' lGrava True also clears the saved flag. The connection is closed only when no cycle is
    ''' running, which needs bwMWH to have been created.
    ''' </summary>
    Public Sub EncerrarProcesso(Optional lGrava As Boolean = False)
        If lGrava Then
            maxSTD.mxWhatsApp_Ativo = False
        End If

        oMWH.btService.Text = "Ativar"
        oMWH.mxHeader = $"{TXT_HEADER} - Parado"
        oMWH.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        If Not oConexao Is Nothing AndAlso Not bwMWH.IsBusy Then
            If oConexao.mxIsConnected Then oConexao.mxClose()
        End If
    End Sub

    ''' <summary>
    ''' Each call creates a new timer and worker with their own handlers; the first cycle starts
    ''' after 3000 ms.
    ''' </summary>
    Public Sub IniciaProcesso()
        If maxSTD.mxWhatsApp_Ativo Then
            oMWH.mxHeader = $"{TXT_HEADER} - Ativo"
            oMWH.pnService.TitleStyle.ForeColor.Color = Color.Black

        Else
            oMWH.mxHeader = $"{TXT_HEADER} - Parado"
            oMWH.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        End If

        oMWH.TextBox1.Text = ""

        tmMWH = New Timer()
        bwMWH = New System.ComponentModel.BackgroundWorker()

        tmMWH.Interval = 3000
        AddHandler tmMWH.Tick, AddressOf tm_MWH_Tick

        AddHandler bwMWH.DoWork, AddressOf bw_MWH_DoWork
        AddHandler bwMWH.RunWorkerCompleted, AddressOf bw_MWH_RunWorkerCompleted

        tmMWH.Start()
    End Sub

    ''' <summary>
    ''' Stops the timer and shows the stopped state, leaving the saved flag unchanged.
    ''' </summary>
    Private Sub PararServico()
        oMWH.mxHeader = $"{TXT_HEADER} - Parado"
        oMWH.btService.Text = "Ativar"
        oMWH.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        Application.DoEvents()
        tmMWH.Stop()
    End Sub

    ''' <summary>
    ''' Clears the panel grid and restarts the timer, also leaving the saved flag unchanged.
    ''' </summary>
    Private Sub AtivarServico()
        oMWH.mxHeader = $"{TXT_HEADER} - Ativo"
        oMWH.btService.Text = "Parar"
        oMWH.pnService.TitleStyle.ForeColor.Color = Color.Black
        oMWH.mxGrid.Rows.Clear()
        Application.DoEvents()
        tmMWH.Start()
    End Sub

End Class
