' Periodically uploads the fiscal notes of e-commerce orders to eConnex and marks each uploaded
' note so it is not sent again, showing progress in a csPanelService added to the owner control.
' On each tick the timer stops, checks the maxSTD integration flag and hands the panel to a
' background worker. The worker builds a maxEConnex client, EnviaFatura selects the pending notes,
' and EnviarNotaFiscalEConnex sends each one and updates it inside a transaction. When the worker
' completes, the saved status text is restored and the timer restarts, so runs never overlap. All
' steps share the connection in oConn, which is recreated on demand.
Imports maxUtilitarios.Componentes.BancoDados, maxUtilitarios.Extensoes
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxLib.maxPrincipal, maxLib.maxFinanceiro, maxLib.maxComercial.maxFiscal
Imports maxLib.maxECommerce
Imports System.Collections.Generic, maxUtilitarios.Componentes

Public Class csUploadNotaFiscalEConnex

#Region "[ atributos privados ]"

    ''' <summary>
    ''' Status bar text saved at the start of a run and put back when the worker completes.
    ''' </summary>
    Private cMsgAux As String
    Private cHeader As String = "Upload Notas fiscais eConnex"
    Private oConn As maxConexao
    Private tmUpload As Timer
    Private bwUpload As System.ComponentModel.BackgroundWorker
    Private oNX As csPanelService
    Private wsEConnex As maxEConnex

    ''' <summary>
    ''' Opens the connection lazily and replaces it when it is disposed or flagged with an error. An
    ''' exception recorded with mxSetErro during one run therefore gets a fresh connection on the
    ''' next access.
    ''' </summary>
    Private ReadOnly Property mxConn() As maxConexao
        Get
            Dim lNova As Boolean = False
            If oConn Is Nothing Then
                lNova = True
            ElseIf oConn.IsDisposed OrElse oConn.mxErro Then
                oConn.Dispose()
                oConn = Nothing
                lNova = True
            End If
            If lNova Then
                oConn = New maxConexao(eConnection.Principal, "csUploadNotasFiscaisEConnex", Nothing, True)
            End If
            Return oConn
        End Get
    End Property

#End Region

#Region "[ atributos publicos ]"

    Public ReadOnly Property mxEnabled() As Boolean
        Get
            ' Reports whether the timer is running. The timer built in the constructor is never
            ' started, so this stays False until IniciarProcesso runs.
            Return tmUpload.Enabled
        End Get
    End Property

#End Region

#Region "[ construtores e destrutores ]"
    Sub New(ByVal Owner As Control)

        Owner.Margin = New Padding(10, 10, 0, 0)
        oNX = New csPanelService

        ' Created here only so mxEnabled has a timer to read. It has no Tick handler, and
        ' IniciarProcesso replaces it.
        tmUpload = New Timer
        tmUpload.Interval = 1000
        With oNX
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            ' Both buttons are hidden, but the service button's caption still follows the
            ' integration flag, because btService decides by that caption.
            .btConfig.Visible = False
            .btService.Visible = False
            If maxSTD.mxIntegraUploadNfEConnex_Ativo Then
                .btService.Text = "Parar"
            Else
                .btService.Text = "Ativar"
            End If
        End With

        AddHandler oNX.btService.Click, AddressOf btService

        Owner.Controls.Add(oNX)

    End Sub

    Private Sub btService(ByVal sender As Object, ByVal e As EventArgs)

        ' The caption is the only state consulted: "Parar" means running, and anything else builds
        ' and starts a new timer and worker.
        If oNX.btService.Text.Equals("Parar") Then
            EncerrarProcesso(Me)
        Else
            IniciarProcesso()
        End If

    End Sub

#End Region

#Region "[ funções e sub-rotinas publicas ]"
    Public Sub IniciarProcesso()

        oNX.TextBox1.Text = ""
        oNX.btService.Text = "Parar"

        ' A fresh timer and worker are built on every start and wired to Tick, bwExecute and the
        ' completion handler.
        tmUpload = New Timer
        tmUpload.Interval = 1000
        bwUpload = New System.ComponentModel.BackgroundWorker

        AddHandler tmUpload.Tick, AddressOf Tick
        AddHandler bwUpload.DoWork, AddressOf bwExecute
        AddHandler bwUpload.RunWorkerCompleted, AddressOf bwExecute_RunWorkerCompleted

        tmUpload.Start()

    End Sub

    Public Sub EncerrarProcesso(ByVal sender As Object)

        ' The "Encerrando processo" message appears only when the main form is the caller and the
        ' integration flag is on. DoEvents lets it paint before the stop below.
        If sender Is frmMain AndAlso maxSTD.mxIntegraUploadNfEConnex_Ativo Then
            oNX.ToolStripStatusLabel1.Text = "Encerrando processo ..."
            Application.DoEvents()
        End If

        tmUpload.Stop()
        oNX.mxHeader = cHeader & " - Parado"
        oNX.btService.Text = "Ativar"
        oNX.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        ' Dropping the client here does not affect later runs, because Execute creates a new one
        ' each time.
        If wsEConnex IsNot Nothing Then
            wsEConnex = Nothing
        End If

    End Sub

    Private Sub Tick(ByVal source As Object, ByVal e As EventArgs)
        ' The timer stops at the start of every tick. Only the completion handler or the
        ' disabled-flag branch starts it again.
        tmUpload.Stop()
        If maxSTD.mxIntegraUploadNfEConnex_Ativo Then
            cMsgAux = oNX.ToolStripStatusLabel1.Text
            oNX.ToolStripStatusLabel1.Text = "Verificando notas fiscais..."
            oNX.mxHeader = cHeader & " - Ativo"
            oNX.pnService.TitleStyle.ForeColor.Color = Color.Black
            ' RunWorkerAsync throws on a busy worker, so this loop waits while still pumping UI
            ' messages.
            While bwUpload.IsBusy
                Application.DoEvents()
                maxSist.mxSleep(1)
            End While
            bwUpload.RunWorkerAsync(oNX)
        Else
            ' With the flag off, the panel is set to stopped but the timer is restarted. The flag
            ' is then checked every second, and uploads resume once it is turned on.
            EncerrarProcesso(Me)
            tmUpload.Start()
        End If
    End Sub

    Private Sub bwExecute(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Execute(e.Argument)
    End Sub

    Private Sub bwExecute_RunWorkerCompleted(ByVal sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Runs on the UI thread after the worker finishes, whether or not DoWork raised.
        oNX.ToolStripStatusLabel1.Text = cMsgAux
        tmUpload.Start()
    End Sub

    Private Sub Execute(ByVal oAux As csPanelService)


        ' A new eConnex client is built for each run, over the shared connection and
        ' maxCFG.CFINLJCTR.
        wsEConnex = New maxEConnex(mxConn, maxCFG.CFINLJCTR)
        EnviaFatura(oAux)

    End Sub

    Private Sub EnviaFatura(ByVal oAux As csPanelService)


        Dim aNotas As List(Of Long)
        Dim cRet As String
        Dim dtNota As DataTable = Nothing

        ' Pending notes are those whose order has origin 'X', whose third flag character is S, C,
        ' D or E, whose CFIAECNOT is not 'S', whose status is other than "Cance" and whose
        ' CFIRRMNOT is still 0. They are ordered by SR_RECNO.
        mxConn.ExecuteSQL(String.Format("SELECT 
                                  A.CFINUMNOT, 
                                  A.CFIPEDNOT, 
                                  A.CFINLJNOT, 
                                  B.CFISEUPED, 
                                  A.SR_RECNO
                               FROM 
                                  MXNOTCFI A, 
                                  MXPEDCFI B
                               WHERE 
                                  A.CFIPEDNOT = B.CFICODPED AND 
                                  A.CFINLJNOT = B.CFINLJPED AND 
                                  B.CFIORIPED = 'X' AND 
                                  SUBSTR(A.CFIFLGNOT,3,1) IN ('S','C','D','E') AND 
                                  A.CFIAECNOT <> 'S' AND 
                                  A.CFISTANOT <> '{0}' AND 
                                  A.CFIRRMNOT = 0
                               ORDER 
                                  BY A.SR_RECNO", "Cance"), dtNota)


        If dtNota.ContemDados Then

            aNotas = New List(Of Long)
            For Each oRow As DataRow In dtNota.Rows
                aNotas.Add(oRow("SR_RECNO"))
            Next

            ' The -1 is written into CFIRRMNOT on each successful upload. That note then fails the
            ' CFIRRMNOT = 0 test in both queries on later runs.
            cRet = EnviarNotaFiscalEConnex(mxConn, aNotas, -1)

            ' The sender returns an empty string only when its own query finds none of these
            ' records. Otherwise it returns at least its fallback text.
            If Not Empty(cRet) Then
                oAux.AddMsg(cRet)
            End If

        End If

    End Sub

    Private Function EnviarNotaFiscalEConnex(ByVal oConn As maxConexao, ByVal aNotas As List(Of Long), ByVal nCodUsu As Integer) As String
        Dim cObs As String = ""
        Dim cId As String
        Dim cChave As String
        Dim cXML As String
        Dim cNrNota As String
        Dim cSerie As String
        Dim dtNota As DataTable = Nothing
        Dim dtAtual As Date

        Using oRep As New maxDataSetRepository(oConn)
        With oRep

            ' Re-reads the selected records by SR_RECNO: records 12 and 15, for example, give IN
            ' (12,15). Any record whose CFIRRMNOT changed since the first query is dropped, and
            ' the rows come back ordered by note number.
            oConn.ExecuteSQL(String.Format("SELECT CFICODNOT,CFINUMNOT,CFINLJNOT,CFIPEDNOT FROM MXNOTCFI WHERE SR_RECNO IN ({0}) AND CFIRRMNOT=0 ORDER BY CFINUMNOT", String.Join(",", aNotas.ToArray)), dtNota)

            If dtNota.ContemDados Then

                For Each oRow As DataRow In dtNota.Rows

                    ' A note is sent only when an NFe record exists for the same number and store
                    ' and its CFICHVNFE is not empty. Otherwise the note is skipped without any
                    ' message.
                    If .MXNFECFI.mxSeek({"CFINUMNFE", "CFINLJNFE"}, {oRow("CFINUMNOT"), oRow("CFINLJNOT")}, False) AndAlso
                        Not Empty(.MXNFECFI.mxFieldValue("CFICHVNFE")) Then

                        If .MXPEDCFI.mxSeek({"CFICODPED", "CFINLJPED"}, {oRow("CFIPEDNOT"), oRow("CFINLJNOT")}) Then
                            ' The order's CFISEUPED is the id sent to eConnex and shown in the
                            ' messages; an empty id skips the note.
                            cId = .MXPEDCFI.mxFieldValue("CFISEUPED").ToString.Trim
                            cChave = .MXNFECFI.mxFieldValue("CFICHVNFE")
                            cNrNota = .MXNFECFI.mxFieldValue("CFINUMNFE")
                            cSerie = .MXNFECFI.mxFieldValue("CFISERNFE")
                            ' The stored XML is passed through RemoveCaracterHarbourXmlNFe before
                            ' upload.
                            cXML = maxFiscalFuncoes.RemoveCaracterHarbourXmlNFe(.MXNFECFI.mxFieldValue("CFIXMLNFE"))

                            If Not Empty(cId) Then
                                wsEConnex.mxEnviarNotaFiscal(cId, cChave, cNrNota, cSerie, cXML)

                                ' Only an HTTP 200 status counts as success. Any other status
                                ' reports mxErro from the JSON response.
                                If wsEConnex.mxJson.mxStatusCode = Net.HttpStatusCode.OK Then

                                    ' The timestamp is taken through the connection rather than
                                    ' from the local clock. The date goes to CFIDEMNOT and its
                                    ' time string to CFIHEMNOT.
                                    dtAtual = mxData.DefDateTime(oConn)
                                    .MXNOTCFI.mxSeek({"CFICODNOT", "CFINLJNOT"}, {oRow("CFICODNOT"), oRow("CFINLJNOT")})

                                    Try
                                        oConn.mxBeginTrans("UploadNotaEConnex", {"NOT"})
                                        .MXNOTCFI.mxRecLock()
                                        .MXNOTCFI.mxReplace("CFIDEMNOT", dtAtual)
                                        .MXNOTCFI.mxReplace("CFIHEMNOT", dtAtual.ToLongTimeString)
                                        .MXNOTCFI.mxReplace("CFIRRMNOT", nCodUsu)
                                        .MXNOTCFI.mxReplace("CFIAECNOT", "S")
                                        .MXNOTCFI.mxUnlock()
                                        cObs &= If(Empty(cObs), "", vbCrLf) & String.Format("Nota da operação {0} enviada.", cId)
                                    Catch ex As Exception
                                        ' Recording the error on the connection also makes mxConn
                                        ' replace that connection on its next use.
                                        oConn.mxSetErro(ex)
                                        cObs &= If(Empty(cObs), "", vbCrLf) & String.Format("Envio id {0} - {1}", cId, ex.Message)
                                    Finally
                                        ' The transaction is closed whether or not the update raised.
                                        oConn.mxEndTrans("UploadNotaEConnex")
                                    End Try

                                Else
                                    ' The failure is appended to the messages gathered so far in
                                    ' this batch.
                                    cObs &= If(Empty(cObs), "", vbCrLf) & String.Format("Envio id {0} - {1}", cId, wsEConnex.mxJson.mxErro)
                                End If

                            End If

                        End If

                    End If

                Next

                ' Fallback message for when no note produced a sent or failed message.
                If Empty(cObs) Then
                    cObs = "Atualização concluída."
                End If

            End If

        End With
        End Using

        ' Messages are joined with line breaks, one per sent or failed note.
        Return cObs

    End Function
#End Region

End Class
