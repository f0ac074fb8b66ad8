' Two timer-driven background loops keep card payment records in step between local PostgreSQL
' tables and a remote reconciliation service reached through Conciliador. The send loop runs every
' 10 seconds: for each store with a token, it reads at most five pending OCD/OCC rows, then posts,
' updates or cancels them remotely and writes the outcome into the row's status. The settlement
' loop runs every 60 seconds: it pulls settled installments per store, stores date, fee and net
' value on the matching CCD row, appends MCD history rows and reports each result back. Each loop
' owns its own connection, timer and BackgroundWorker, and each tick stops its timer so a loop
' never overlaps itself. The csPanelService panel shows status and messages, and its button stops
' or restarts both loops.
Imports maxUtilitarios
Imports maxUtilitarios.Extensoes
Imports Newtonsoft.Json
Imports System.Data.OleDb
Imports Newtonsoft.Json.Linq

Public Class csAccountCards

    ''' <summary>
    ''' Status codes written into CFICNCOCD; the send query skips only 'C' rows, so rows marked 'F'
    ''' are selected again on later passes, and 'E' is also the status given to every OCC row in
    ''' that query.
    ''' </summary>
    Private Const status_enviado As String = "C"
    Private Const status_enviado_erro As String = "F"
    Private Const status_alterado As String = "A"
    Private Const status_cancelado As String = "E"

    ''' <summary>
    ''' Notification title and panel header text; the header gets " - Ativo" or " - Parado" appended
    ''' as the state changes.
    ''' </summary>
    Private cMsgAlerta As String = "Processo 'Account cards'"
    Private cHeader As String = "Account Cards"

    ''' <summary>
    ''' Connection used only by the send loop, kept apart from the settlement connection so the two
    ''' workers never share one.
    ''' </summary>
    Private oConnEnvio As Componentes.BancoDados.maxConexao
    Private ReadOnly Property mxConnEnvio As Componentes.BancoDados.maxConexao
        Get
            Dim lNew As Boolean = False

            ' The connection is rebuilt when it is missing, disposed or flagged with mxErro, so
            ' setting mxErro after a failure makes the next read of this property replace it.
            If oConnEnvio Is Nothing Then
                lNew = True
            ElseIf oConnEnvio.IsDisposed OrElse oConnEnvio.mxErro Then
                oConnEnvio.Dispose()
                oConnEnvio = Nothing
                lNew = True
            End If

            If lNew Then
                oConnEnvio = New Componentes.BancoDados.maxConexao(Componentes.BancoDados.eConnection.PostgreSql, "csConciliador_Envio", Nothing, True)
            End If

            Return oConnEnvio
        End Get
    End Property

    Private oConnBaixa As Componentes.BancoDados.maxConexao
    Private ReadOnly Property mxConnBaixa As Componentes.BancoDados.maxConexao
        Get
            Dim lNew As Boolean = False

            If oConnBaixa Is Nothing Then
                lNew = True
            ElseIf oConnBaixa.IsDisposed OrElse oConnBaixa.mxErro Then
                oConnBaixa.Dispose()
                oConnBaixa = Nothing
                lNew = True
            End If

            If lNew Then
                oConnBaixa = New Componentes.BancoDados.maxConexao(Componentes.BancoDados.eConnection.PostgreSql, "csConciliador_Baixa", Nothing, True)
            End If

            Return oConnBaixa
        End Get
    End Property

    ''' <summary>
    ''' Datasets and tables shared between methods: dtOCD carries the rows selected by ExecuteEnvio
    ''' into EnviarDados, dsOCD/dsOCC are opened there and used by GravaOCD, and dtLOJ is filled
    ''' only by ExecuteBaixa.
    ''' </summary>
    Private dsOCC As Componentes.BancoDados.maxDataSet
    Private dsOCD As Componentes.BancoDados.maxDataSet
    Private dsCCD As Componentes.BancoDados.maxDataSet
    Private dsMCD As Componentes.BancoDados.maxDataSet
    Private dtOCD As DataTable
    Private dtLOJ As DataTable
    ''' <summary>
    ''' Start date read from the ini file as day/month/year; both loops split it on "/" and reorder
    ''' the parts, e.g. "15/03/2018" becomes "2018-03-15" for settlement and "20180315" for sending.
    ''' </summary>
    Private cDataBase As String = ""
    ''' <summary>
    ''' Reflects only the send timer, which is stopped while a send pass runs, so this reads False
    ''' during a pass even when the service is running.
    ''' </summary>
    Public ReadOnly Property mxEnabled() As Boolean
        Get
            Return tmEnvio.Enabled
        End Get
    End Property
    Private tmEnvio As System.Windows.Forms.Timer
    Private tmBaixa As System.Windows.Forms.Timer
    Private bwEnvio As System.ComponentModel.BackgroundWorker
    Private bwBaixa As System.ComponentModel.BackgroundWorker
    Private oConciliadorEnvio As Conciliador
    Private oConciliadorBaixa As Conciliador
    Private oAC As csPanelService
    ''' <summary>
    ''' Holds the enabled flag seen on the previous send tick, so notifications are sent only when
    ''' that flag changes.
    ''' </summary>
    Private lProcessoAtivo As Boolean
    ''' <summary>
    ''' Set by the Stop button; the completion handlers check it so a pass finishing after Stop does
    ''' not restart its timer.
    ''' </summary>
    Private lParado As Boolean

    Sub New(Owner As Control)
        Owner.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)

        oAC = New csPanelService
        With oAC
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            .btService.Visible = True
            .btConfig.Visible = False
            .btService.Text = "Parar"
        End With
        Componentes.Utilitarios.maxUtility.TimerAlerta("Account")
        Owner.Controls.Add(oAC)

        Dim oIni As New Componentes.maxIni
        cDataBase = oIni.HB_IniGetVar("ModoSistema", "InicioConciliacao", "01/01/2018")

        ' Timers are created here but not started; IniciarProcesso starts them.
        tmEnvio = New System.Windows.Forms.Timer
        tmBaixa = New System.Windows.Forms.Timer
        tmEnvio.Interval = 10000
        tmBaixa.Interval = 60000
        bwEnvio = New System.ComponentModel.BackgroundWorker
        bwBaixa = New System.ComponentModel.BackgroundWorker

        AddHandler tmEnvio.Tick, New EventHandler(AddressOf Tick_Envio)
        AddHandler tmBaixa.Tick, New EventHandler(AddressOf Tick_Baixa)
        AddHandler bwEnvio.DoWork, New System.ComponentModel.DoWorkEventHandler(AddressOf bwEnvio_DoWork)
        AddHandler bwBaixa.DoWork, New System.ComponentModel.DoWorkEventHandler(AddressOf bwBaixa_DoWork)
        AddHandler bwEnvio.RunWorkerCompleted, New System.ComponentModel.RunWorkerCompletedEventHandler(AddressOf bwEnvio_RunWorkerCompleted)
        AddHandler bwBaixa.RunWorkerCompleted, New System.ComponentModel.RunWorkerCompletedEventHandler(AddressOf bwBaixa_RunWorkerCompleted)

        AddHandler oAC.btService.Click, AddressOf btService_Click
    End Sub

    Private Sub bwEnvio_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        ExecuteEnvio(e.Argument)
    End Sub

    ''' <summary>
    ''' Errors escaping ExecuteEnvio arrive here and go to the event log; the timer is restarted
    ''' only now, which keeps one send pass at a time.
    ''' </summary>
    Private Sub bwEnvio_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Error IsNot Nothing Then GravaLOG(e.Error.ToString)
        oAC.ToolStripStatusLabel1.Text = ""
        If Not lParado Then tmEnvio.Start()
    End Sub

    ''' <summary>
    ''' Stopping the timer first means no second tick can start the worker while it is still busy.
    ''' </summary>
    Private Sub Tick_Envio(ByVal source As Object, ByVal e As EventArgs)
        tmEnvio.Stop()

        If Componentes.Configuracoes.maxSTD.mxIntegraAccount_Ativo Then
            oAC.ToolStripStatusLabel1.Text = "Processando dados ...."
            Application.DoEvents()

            oAC.mxHeader = cHeader & " - Ativo"
            oAC.pnService.TitleStyle.ForeColor.Color = Color.Black

            bwEnvio.RunWorkerAsync(oAC)
            ' Notifies only on the first active tick after an inactive one, because lProcessoAtivo
            ' still holds the previous tick's flag at this point.
            If Not lProcessoAtivo Then
                Componentes.Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oAC.mxHeader)
            End If
        Else
            ' When the integration is disabled the loop keeps polling, so turning the flag back on
            ' resumes sending without pressing the button.
            EncerrarProcesso(Me, False)
            tmEnvio.Start()
        End If
        lProcessoAtivo = Componentes.Configuracoes.maxSTD.mxIntegraAccount_Ativo
    End Sub

    Private Sub bwBaixa_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        ExecuteBaixa(e.Argument)
    End Sub

    ''' <summary>
    ''' Unlike the send side, worker errors are not logged here; ExecuteBaixa catches its own
    ''' exceptions.
    ''' </summary>
    Private Sub bwBaixa_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        oAC.ToolStripStatusLabel1.Text = ""
        If Not lParado Then tmBaixa.Start()
    End Sub

    ''' <summary>
    ''' Same stop-then-start pattern as the send tick, but it does not update lProcessoAtivo and
    ''' sends no activation notification.
    ''' </summary>
    Private Sub Tick_Baixa(ByVal source As Object, ByVal e As EventArgs)
        tmBaixa.Stop()

        If Componentes.Configuracoes.maxSTD.mxIntegraAccount_Ativo Then
            oAC.ToolStripStatusLabel1.Text = "Processando dados ...."
            Application.DoEvents()

            oAC.mxHeader = cHeader & " - Ativo"
            oAC.pnService.TitleStyle.ForeColor.Color = Color.Black

            bwBaixa.RunWorkerAsync(oAC)
        Else
            EncerrarProcesso(Me, False)
            tmBaixa.Start()
        End If
    End Sub

    ''' <summary>
    ''' The button caption is the only record of the toggle state, so changing the "Parar" text
    ''' would break this test.
    ''' </summary>
    Private Sub btService_Click(sender As Object, e As EventArgs)
        If oAC.btService.Text.Equals("Parar") Then
            oAC.btService.Text = "Ativar"
            lParado = True
            tmEnvio.Stop()
            tmBaixa.Stop()
            EncerrarProcesso(Me, False)
        Else
            oAC.btService.Text = "Parar"
            IniciarProcesso()
        End If
    End Sub

    ''' <summary>
    ''' Empty text is skipped; any other text is written to the Windows event log as an error under
    ''' the source "csConciliador".
    ''' </summary>
    Private Sub GravaLOG(ByVal cText As String)
        If cText <> "" Then
            Dim oEventLog As New System.Diagnostics.EventLog
            oEventLog.Source = "csConciliador"
            oEventLog.WriteEntry(cText, EventLogEntryType.Error)
        End If
    End Sub

    ''' <summary>
    ''' Formats a value by its dictionary row's CFITIPDIC type: for 'D' an empty value gives "",
    ''' otherwise any midnight time part is removed; for 'N' with CFIDECDIC above zero, FormatNumber
    ''' gives that many decimals in the current culture; without a dictionary row, the value's text
    ''' is used with "00:00:00" removed.
    ''' </summary>
    Private Function FormataCampo(ByVal uVal As Object, Optional drDIC As DataRow = Nothing) As String
        Dim cVal As String = ""

        If Not drDIC Is Nothing AndAlso drDIC("CFITIPDIC").ToString.Trim = "D" Then
            If maxValid.Empty(uVal) Then
                cVal = ""
            Else
                cVal = uVal.ToString
                cVal = cVal.Replace("00:00:00", "").Trim
            End If
        ElseIf drDIC Is Nothing OrElse drDIC("CFITIPDIC").ToString.Trim <> "N" Then
            cVal = uVal.ToString
            cVal = cVal.Replace("00:00:00", "").Trim
        Else
            If drDIC("CFITIPDIC").ToString.Trim = "N" AndAlso drDIC("CFIDECDIC") > 0 Then
                cVal = FormatNumber(uVal, drDIC("CFIDECDIC"))
            Else
                cVal = uVal.ToString
            End If
        End If

        Return cVal
    End Function

    ''' <summary>
    ''' A new Conciliador is created for each settlement pass and disposed at the end, on the
    ''' early-return path as well.
    ''' </summary>
    Private Sub ExecuteBaixa(ByVal oAux As csPanelService)
        Dim cRotina As String = "CSCONCILIADOR_BAIXA"
        Dim lRet As Boolean = False
        oConciliadorBaixa = New Conciliador

        Try
            dsCCD = New Componentes.BancoDados.maxDataSet(mxConnBaixa, Componentes.BancoDados.eConnection.PostgreSql, "CCD", 0, False)
            dsMCD = New Componentes.BancoDados.maxDataSet(mxConnBaixa, Componentes.BancoDados.eConnection.PostgreSql, "MCD", 0, False)

            ' Only stores with a non-empty token and a positive code are processed; with none, the
            ' pass ends here.
            mxConnBaixa.ExecuteSQL("SELECT CFICODLOJ,CFICTKLOJ FROM MXLOJCFI WHERE CFICTKLOJ <> '' AND CFICODLOJ > 0 ORDER BY CFICODLOJ", dtLOJ)

            If dtLOJ Is Nothing OrElse dtLOJ.Rows.Count <= 0 Then
                oConciliadorBaixa.Dispose()
                Return
            End If

            Dim cDataLancInicial As String = cDataBase
            ' The split below assumes the culture's short date pattern is day/month/year with "/"
            ' separators, giving a range such as "2018-01-01" to today's date.
            Dim cDataLancFinal As String = Now.Date.ToShortDateString()
            cDataLancInicial = cDataLancInicial.Split("/")(2) & "-" & cDataLancInicial.Split("/")(1) & "-" & cDataLancInicial.Split("/")(0)
            cDataLancFinal = cDataLancFinal.Split("/")(2) & "-" & cDataLancFinal.Split("/")(1) & "-" & cDataLancFinal.Split("/")(0)

            For nLoja As Integer = 0 To dtLOJ.Rows.Count - 1
                ' The token is requested per store, with a different first argument depending on
                ' lRestaurante.
                If Componentes.Configuracoes.maxSTD.lRestaurante Then
                    oConciliadorBaixa.cToken = oConciliadorBaixa.getToken("alfredmenu", dtLOJ(nLoja)("CFICTKLOJ").ToString.Trim.ToLower)
                Else
                    oConciliadorBaixa.cToken = oConciliadorBaixa.getToken("control-shop", dtLOJ(nLoja)("CFICTKLOJ").ToString.Trim.ToLower)
                End If

                Dim aParcelas As Conciliador.RegistroBaixaPagamentos() = oConciliadorBaixa.getBaixaPagamentos(cDataLancInicial, cDataLancFinal, dtLOJ(nLoja)("cficodloj"))
                If Not aParcelas Is Nothing Then
                    For nParcela As Integer = 0 To aParcelas.Length - 1
                        ' An installment counts only if its referencia is non-empty and matches a
                        ' CCD row by code, installment number and store; with no match it is
                        ' reported back with status 2.
                        If Not Empty(aParcelas(nParcela).referencia) Then
                            If dsCCD.mxSeek({"CFICODCCD", "CFINPCCCD", "CFINLJCCD"}, {aParcelas(nParcela).referencia, aParcelas(nParcela).parcela, aParcelas(nParcela).unidadeNegocioId}, False, Nothing, False, Nothing) Then
                                lRet = False
                                ' The CCD update, the MCD history and the remote status 1 report
                                ' share one transaction: it commits only when the report returns
                                ' "", otherwise it rolls back and the connection is flagged so it
                                ' is replaced on its next property read.
                                Try
                                    oConnBaixa.mxBeginTrans(cRotina, {"CCD", "MCD"}, Nothing, False, True, 120)
                                    ' Names the same three CCD fields (DTC, VLC, TXC) that are
                                    ' replaced just below.
                                    oConnBaixa.sndFOnly("CCD", {"DTC", "VLC", "TXC"}, True)

                                    dsCCD.mxRecLock()
                                    dsCCD.mxReplace("CFIDTCCCD", aParcelas(nParcela).dataRecebimento, True, Nothing)
                                    dsCCD.mxReplace("CFITXCCCD", aParcelas(nParcela).taxa, True, Nothing)
                                    dsCCD.mxReplace("CFIVLCCCD", aParcelas(nParcela).valorLiquido, True, Nothing)
                                    dsCCD.mxUnlock("")

                                    ccdGravaMCD()

                                    lRet = (oConciliadorBaixa.setStatusBaixaPagamentos(aParcelas(nParcela).parcelaId.ToString, 1) = "")
                                Catch ex As Exception
                                    oConnBaixa.mxSetErro(ex)
                                    lRet = False
                                Finally
                                    If lRet Then
                                        oConnBaixa.mxEndTrans(cRotina, False, 0)
                                    Else
                                        oConnBaixa.mxErro = True
                                        oConnBaixa.mxEndTrans(cRotina, True, 0)
                                    End If
                                End Try

                                ' This message is added whether the transaction committed or
                                ' rolled back.
                                oAux.AddMsg(String.Format("Baixa de pagamento - {0} - Id {1} Parcela {2}", aParcelas(nParcela).unidadeNegocioId, aParcelas(nParcela).referencia, aParcelas(nParcela).parcela), Nothing)
                            Else
                                oConciliadorBaixa.setStatusBaixaPagamentos(aParcelas(nParcela).parcelaId.ToString, 2)
                            End If
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            GravaLOG(ex.ToString)
        End Try

        oConciliadorBaixa.Dispose()
    End Sub

    ''' <summary>
    ''' Writes one MCD history row for each of the three settlement fields found among the CCD
    ''' columns, using the values just stored on the current dsCCD row.
    ''' </summary>
    Private Sub ccdGravaMCD()
        Dim cDESC As String
        Dim drDIC As DataRow

        For i As Integer = 0 To dsCCD.mxRetTable.Columns.Count - 1
            Dim cFIELD As String = dsCCD.mxRetTable.Columns(i).ColumnName.ToUpper
            cDESC = ""

            If {"CFIDTCCCD", "CFITXCCCD", "CFIVLCCCD"}.Contains(cFIELD) Then
                drDIC = Componentes.Configuracoes.maxDIC.dicRetValores("CCD", cFIELD)
                ' The old value is always empty, so the description is "<field description>  ->
                ' <new>" and is left blank only when the new value formats to "".
                Dim cOld As String = ""
                Dim cNew As String = FormataCampo(dsCCD.mxFieldValue(cFIELD), drDIC).Trim
                If Not cOld.Equals(cNew) Then
                    cDESC = drDIC("CFIDESDIC").ToString + " " & cOld & " -> " & cNew
                End If

                dsMCD.mxAppend()
                dsMCD.mxReplace("CFICCDMCD", dsCCD.mxFieldValue("CFICODCCD"), True, Nothing)
                dsMCD.mxReplace("CFINLJMCD", dsCCD.mxFieldValue("CFINLJCCD"), True, Nothing)
                ' Sequence numbers restart per CCD code and store: with an existing maximum of 4
                ' the row gets 5, and with no rows it gets 1.
                dsMCD.mxReplace("CFISEQMCD", oConnBaixa.ExecScalar($"SELECT COALESCE(MAX(CFISEQMCD),0) +1 AS CFISEQMCD FROM MXMCDCFI WHERE CFICCDMCD={dsCCD.mxFieldValue("CFICODCCD")} AND CFINLJMCD={dsCCD.mxFieldValue("CFINLJCCD")}"), True, Nothing)
                dsMCD.mxReplace("CFIHISMCD", CByte(3), True, Nothing) 'Outros
                dsMCD.mxReplace("CFICPLMCD", cDESC, True, Nothing)
                dsMCD.mxReplace("CFIDATMCD", Now.Date, True, Nothing)
                dsMCD.mxReplace("CFIVALMCD", 0, True, Nothing)
                dsMCD.mxUnlock("")
            End If
        Next
    End Sub

    Private Sub ExecuteEnvio(ByVal oAux As csPanelService)
        ' This local table hides the dtLOJ field, so the send and settlement loops never share the
        ' store list.
        Dim dtLOJ As DataTable = Nothing
        mxConnEnvio.ExecuteSQL("SELECT CFICODLOJ,CFIFANLOJ,CFICTKLOJ FROM MXLOJCFI WHERE CFICTKLOJ <> '' AND CFICODLOJ > 0 ORDER BY CFICODLOJ", dtLOJ)
        If Not dtLOJ Is Nothing AndAlso dtLOJ.Rows.Count > 0 Then
            For i As Integer = 0 To dtLOJ.Rows.Count - 1
                Dim cDataLanc As String = cDataBase
                cDataLanc = cDataLanc.Split("/")(2) & cDataLanc.Split("/")(1) & cDataLanc.Split("/")(0)

                ' Merges pending OCD rows with OCC rows, whose status is forced to 'E' so they are
                ' sent as cancellations; the sort by status text then SR_RECNO and LIMIT 5 cap
                ' each store at five records per tick.
                Dim cQuery As String = "SELECT * FROM (SELECT CFICODOCD,CFINLJOCD,CFIOCAOCD,CFICACOCD,CFIDTEOCD,SR_RECNO,CFITXPOCD,CFIVLPOCD,CFIPAROCD,CFICNCOCD FROM MXOCDCFI WHERE CFIDTEOCD >= '{0}' AND CFINLJOCD = {1} AND CFICNCOCD NOT IN ('C')
                                                 UNION ALL
                                                 SELECT CFICODOCD,CFINLJOCD,CFIOCAOCD,CFICACOCD,CFIDTEOCD,SR_RECNO,CFITXPOCD,CFIVLPOCD,CFIPAROCD, 'E' AS CFICNCOCD FROM MXOCCCFI WHERE CFIDTEOCD >= '{0}' AND CFINLJOCD = {1} AND CFICNCOCD NOT IN ('C')
                                                 ) AS OCD ORDER BY CFICNCOCD, SR_RECNO LIMIT 5"
                mxConnEnvio.ExecuteSQL(String.Format(cQuery, cDataLanc, dtLOJ(i)("CFICODLOJ")), dtOCD)

                ' A Conciliador and token are created only for stores that have rows; EnviarDados
                ' reads those rows from the dtOCD field.
                If Not dtOCD Is Nothing AndAlso dtOCD.Rows.Count > 0 Then
                    oConciliadorEnvio = New Conciliador
                    If Componentes.Configuracoes.maxSTD.lRestaurante Then
                        oConciliadorEnvio.cToken = oConciliadorEnvio.getToken("alfredmenu", dtLOJ(i)("CFICTKLOJ").ToString.Trim.ToLower)
                    Else
                        oConciliadorEnvio.cToken = oConciliadorEnvio.getToken("control-shop", dtLOJ(i)("CFICTKLOJ").ToString.Trim.ToLower)
                    End If

                    EnviarDados(oAux, , dtLOJ(i)("CFICTKLOJ").ToString.Trim.ToLower, dtLOJ(i)("CFIFANLOJ").ToString.Trim)
                    oConciliadorEnvio.Dispose()
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sends each row of dtOCD and records the result with GravaOCD; any exception ends the whole
    ''' batch, logs it and skips the dataset close.
    ''' </summary>
    Private Sub EnviarDados(oAux As csPanelService, Optional lCAC As Boolean = False, Optional cSerie As String = "", Optional cFantasia As String = "")
        Dim nId As Long = 0

        Try
            dsOCD = New Componentes.BancoDados.maxDataSet(mxConnEnvio, Componentes.BancoDados.eConnection.PostgreSql, "OCD", 0, False)
            dsOCC = New Componentes.BancoDados.maxDataSet(mxConnEnvio, Componentes.BancoDados.eConnection.PostgreSql, "OCC", 0, False)

            Dim aListEnvio As New List(Of Conciliador.RegistroConciliador)
            Dim aListBaixa As New List(Of Conciliador.RegistroConciliador)

            For nReg As Integer = 0 To dtOCD.Rows.Count - 1
                aListEnvio = New List(Of Conciliador.RegistroConciliador)
                Dim cRet As String = ""

                ' Cancellations send the code with no decimals and no grouping, and the reply
                ' passes through GetNoEmpty("<OK>") before the same "<OK>" test used for every
                ' other row.
                If dtOCD(nReg)("CFICNCOCD") = "E" Then
                    cRet = oConciliadorEnvio.Cancel((FormatNumber(dtOCD(nReg)("CFICODOCD"), 0, TriState.False, TriState.False, TriState.False)))
                    cRet = cRet.GetNoEmpty("<OK>")
                Else
                    Dim cData As String = dtOCD(nReg)("CFIDTEOCD")
                    cData = cData.Split("/")(2) & "-" & cData.Split("/")(1) & "-" & cData.Split("/")(0)

                    ' Cost centre and business unit come from the OCA and CAR rows that the record
                    ' points to.
                    Dim nCCU As Integer = mxConnEnvio.mxGetField("OCA", "CFICC1OCA", $"CFICODOCA = {dtOCD(nReg)("CFIOCAOCD")}", Nothing, Nothing) 'CentroCusto
                    Dim nCUN As Integer = mxConnEnvio.mxGetField("CAR", "CFICC1CAR", $"CFICODCAR = {dtOCD(nReg)("CFICACOCD")}", Nothing, Nothing) 'UnidadeNegocio

                    ' Without a cost centre or business unit mapping, the record is marked 'F'
                    ' locally and skipped, with no log entry and no panel message, and is tried
                    ' again on later passes.
                    If nCCU = 0 Then
                        GravaOCD(status_enviado_erro, dtOCD(nReg)("CFICODOCD"), dtOCD(nReg)("CFINLJOCD"), 0, False)
                        Continue For
                    ElseIf nCUN = 0 Then
                        GravaOCD(status_enviado_erro, dtOCD(nReg)("CFICODOCD"), dtOCD(nReg)("CFINLJOCD"), 0, False)
                        Continue For
                    Else
                        Dim dtCCD As New DataTable
                        mxConnEnvio.ExecuteSQL($"SELECT CFICODCCD, CFIHRLCCD FROM MXCCDCFI WHERE CFICODCCD = {dtOCD(nReg)("CFICODOCD")} AND CFINLJCCD = {dtOCD(nReg)("CFINLJOCD")}", dtCCD)

                        Dim cRefConciliador As String = dtOCD(nReg)("CFICODOCD").ToString
                        Dim cHora As String = Now.ToShortTimeString
                        ' The launch time comes from the matching CCD row when one exists,
                        ' otherwise from the current clock.
                        If dtCCD.ContemDados Then cHora = dtCCD(0)("CFIHRLCCD")

                        aListEnvio.Add(New Conciliador.RegistroConciliador() With {.administradoras_id = nCCU, _
                                                                                    .data = cData, _
                                                                                    .taxa = CDbl(dtOCD(nReg)("CFITXPOCD").ToString), _
                                                                                    .taxa_valor = CDbl(CDec(dtOCD(nReg)("CFIVLPOCD") / 100 * dtOCD(nReg)("CFITXPOCD")).mxRound(2).ToString), _
                                                                                    .valor_transacao = CDbl(dtOCD(nReg)("CFIVLPOCD").ToString), _
                                                                                    .produtos_id = nCUN, _
                                                                                    .referencia = cRefConciliador, _
                                                                                    .hora = cHora, _
                                                                                    .serie = cSerie, _
                                                                                    .parcela_quantidade = CInt(dtOCD(nReg)("CFIPAROCD").ToString())})

                        Dim lUpdate As Boolean = False
                        ' A row is updated rather than posted when its status is 'A' or when the
                        ' remote lookup answers anything other than "<404>", so an existing remote
                        ' record is never posted twice.
                        If dtOCD(nReg)("CFICNCOCD") = "A" Then
                            lUpdate = True
                        Else
                            'Regras de Alteração - Começo
                            Dim cRetCons As String = oConciliadorEnvio.Consulta(cRefConciliador)

                            If cRetCons <> "<404>" Then
                                lUpdate = True
                            End If
                        End If

                        If lUpdate Then
                            cRet = oConciliadorEnvio.Update(cRefConciliador, aListEnvio.ToArray)

                            ' An empty reply from Update counts as success.
                            If (cRet = "") Then
                                cRet = "<OK>"
                            End If

                        Else
                            'Regras de Alteração - Fim
                            cRet = oConciliadorEnvio.Enviar(cData, aListEnvio.ToArray, "POST")

                            ' Brackets are stripped so a one-element array reply parses as a
                            ' single object; only a positive id counts as success, and that id is
                            ' stored in CFIIDCOCD.
                            Dim jsonRet As Conciliador.RetornoConciliador = JsonConvert.DeserializeObject(Of Conciliador.RetornoConciliador)(cRet.Replace("[", "").Replace("]", ""))
                            If Not jsonRet Is Nothing AndAlso jsonRet.id > 0 Then
                                cRet = "<OK>"
                                nId = jsonRet.id
                            End If
                        End If
                    End If


                End If

                ' Every other reply is logged and the row is set to 'F', which keeps it selected
                ' for retry on later passes.
                If cRet <> "<OK>" Then
                    GravaLOG(cRet)
                    GravaOCD(status_enviado_erro, dtOCD(nReg)("CFICODOCD"), dtOCD(nReg)("CFINLJOCD"), 0, dtOCD(nReg)("CFICNCOCD") = "E")
                    oAux.AddMsg(String.Format("Falha no envio - {0} - Id {1}", cFantasia, dtOCD(nReg)("CFICODOCD")), Nothing)
                Else
                    GravaOCD(status_enviado, dtOCD(nReg)("CFICODOCD"), dtOCD(nReg)("CFINLJOCD"), nId, dtOCD(nReg)("CFICNCOCD") = "E")
                    oAux.AddMsg(String.Format("Pagamento enviado - {0} - Id {1}", cFantasia, dtOCD(nReg)("CFICODOCD")), Nothing)
                End If
            Next

            dsOCD.mxClose()
        Catch ex As Exception
            GravaLOG(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Status is written to OCC when lOCC is set and to OCD otherwise, found by code and store; if
    ''' the status already matches nothing is written, so a repeated failure leaves the row
    ''' untouched.
    ''' </summary>
    Private Sub GravaOCD(ByVal cStatus As String, ByVal nPED As Long, ByVal nNLJ As Short, Optional ByVal nId As Long = 0, Optional lOCC As Boolean = False)
        Dim dsAux As Componentes.BancoDados.maxDataSet

        If lOCC Then dsAux = dsOCC Else dsAux = dsOCD

        If dsAux.mxSeek({"CFICODOCD", "CFINLJOCD"}, {nPED, nNLJ}, False, Nothing, False, Nothing) Then
            If dsAux.mxFieldValue("CFICNCOCD") <> cStatus Then
                ' The transaction spans both tables and is always ended with a commit; exceptions
                ' are not caught here and reach the handler in EnviarDados.
                mxConnEnvio.mxBeginTrans("csConciliador_Envio", {"OCD", "OCC"}, Nothing, False, True, 120)
                mxConnEnvio.sndFOnly("OCD", {"CNC", "IDC"}, True)

                dsAux.mxRecLock()
                dsAux.mxReplace("CFICNCOCD", cStatus, True, Nothing)
                dsAux.mxReplace("CFIIDCOCD", nId, True, Nothing)
                dsAux.mxUnlock("")

                mxConnEnvio.mxEndTrans("csConciliador_Envio", False, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A timer is not started while its worker is busy; that worker's completion handler restarts
    ''' it, since lParado is now False.
    ''' </summary>
    Public Sub IniciarProcesso()
        If Componentes.Configuracoes.maxSTD.mxIntegraAccount_Ativo Then
            oAC.mxHeader = cHeader & " - Ativo"
            oAC.pnService.TitleStyle.ForeColor.Color = Color.Black
        Else
            oAC.mxHeader = cHeader & " - Parado"
            oAC.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        End If
        oAC.TextBox1.Text = ""

        lParado = False
        If Not bwEnvio.IsBusy Then tmEnvio.Start()
        If Not bwBaixa.IsBusy Then tmBaixa.Start()
    End Sub

    Public Sub EncerrarProcesso(sender As Object, Optional lGrava As Boolean = False)
        ' The closing message is shown only when the call comes from m_frmMain while the
        ' integration is enabled.
        If sender Is m_frmMain Then
            If Componentes.Configuracoes.maxSTD.mxIntegraAccount_Ativo Then
                oAC.ToolStripStatusLabel1.Text = "Encerrando processo ..."
                Application.DoEvents()
            End If
        End If

        ' With lGrava the enabled setting itself is switched off, and the polling ticks then keep
        ' the service stopped.
        If lGrava Then Componentes.Configuracoes.maxSTD.mxIntegraAccount_Ativo = False

        oAC.mxHeader = cHeader & " - Parado"
        oAC.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        ' A connection is closed only when its worker is idle; reading the property builds a
        ' connection when there is none, so the Nothing test always passes.
        If Not bwEnvio.IsBusy AndAlso Not mxConnEnvio Is Nothing Then mxConnEnvio.mxClose()
        If Not bwBaixa.IsBusy AndAlso Not mxConnBaixa Is Nothing Then mxConnBaixa.mxClose()

        ' Called from a disabled tick, this notifies only once, because lProcessoAtivo still holds
        ' the previous tick's flag and is cleared after the call.
        If lProcessoAtivo Then Componentes.Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oAC.mxHeader)
    End Sub

End Class
