' Copies changes recorded in the local PostgreSQL log table MXRPLCFI to a remote PostgreSQL
' database, driven from a panel hosted in a WinForms control. A one-second timer raises Tick,
' which stops the timer and starts a BackgroundWorker that runs Execute. The worker's completion
' handler restarts the timer, so only one run is active at a time. Each run opens fresh local and
' remote connections, checks the remote schema, and then either recreates triggers or sends
' pending log rows as batched SQL inside one transaction per batch. The field nQtdProc carries the
' batch size from one run to the next. Config recreates triggers on a second worker.
Imports maxUtilitarios
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Extensoes
Imports maxUtilitarios.Componentes.BancoDados
Imports System.Text
Imports DevComponents.DotNetBar
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Componentes.Utilitarios
Imports maxUtilitarios.Extensoes.maxSist

Public Class csReplicacaoDados

  ''' <summary>
  ''' Reads the global flag on every access; the class keeps no copy of its own.
  ''' </summary>
  Public ReadOnly Property mxEnabled As Boolean
    Get
      Return maxSTD.mxIntegraReplicacao_Ativo
    End Get
  End Property

    ''' <summary>
    ''' Operation codes found in CFIOPERPL; Execute compares against the same letters written as
    ''' literals.
    ''' </summary>
    Private Structure OPERPL
        Public Const Insert = "I"
        Public Const Update = "U"
        Public Const Delete = "D"
    End Structure

    ''' <summary>
    ''' Status codes written to CFISTARPL; a log row with any other status counts as pending.
    ''' </summary>
    Private Structure STARPL
        Public Const Processado = "P"
        Public Const Falha = "F"
    End Structure

  Private cMsgAlerta As String = "Processo 'replicação de dados'"

    ''' <summary>
    ''' nQtdEnviar is the normal batch size. nQtdProc is both the query LIMIT and the flush size. It
    ''' drops to 1 after any failure, so the next run sends a single row and can isolate the one
    ''' that fails. It returns to nQtdEnviar after a successful batch.
    ''' </summary>
    Private Const nQtdEnviar As Integer = 100
    Private nQtdProc As Integer = nQtdEnviar
  Private cHeader As String = "Replicação de dados"

  ''' <summary>
  ''' The local and remote connections are created at the start of each Execute and closed and set
  ''' to Nothing at its end.
  ''' </summary>
  Private oConnLocal As maxConexao
  Private oConnRepli As maxConexao
  Private oConnTrigger As maxConexao
  Private oRP As csPanelService
  Private tmrExecute As Timer
  Private bwExecute As System.ComponentModel.BackgroundWorker
  Private bwAux As System.ComponentModel.BackgroundWorker
  ''' <summary>
  ''' Makes sure the startup log entry naming both databases is written only once per instance.
  ''' </summary>
  Private lIniciado As Boolean

  Private nIntervalo As Integer
  ''' <summary>
  ''' Holds the flag value seen at the previous tick, so notifications are sent only when the state
  ''' changes between active and inactive.
  ''' </summary>
  Private lProcessoAtivo As Boolean

  ''' <summary>
  ''' Runs on the worker thread; its argument is the panel passed by Tick.
  ''' </summary>
  Private Sub BackgroundWorker1_DoWork(ByVal sender As Object,
     ByVal e As System.ComponentModel.DoWorkEventArgs)

    Execute(CType(e.Argument, csPanelService))

  End Sub

  ''' <summary>
  ''' Exceptions that escape Execute arrive here in e.Error. Restarting the timer at the end is what
  ''' keeps the polling cycle going after Tick stopped it.
  ''' </summary>
  Private Sub BackgroundWorker1_RunWorkerCompleted(
   ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

    If e.Error IsNot Nothing Then
      oRP.AddMsg(e.Error.Message)
      SetWinLog("csReplicaService", String.Format("csReplicação - {0}", e.Error.ToString), EventLogEntryType.Error)
    End If

    oRP.ToolStripStatusLabel1.Text = ""

    tmrExecute.Start()

  End Sub

  Private Sub Tick(ByVal source As Object, e As EventArgs)

    ' Stopping the timer first prevents another tick from starting a run while this one is being
    ' handled.
    tmrExecute.Stop()

    If maxSTD.mxIntegraReplicacao_Ativo Then

      oRP.ToolStripStatusLabel1.Text = "Processando dados ...."
      oRP.btService.Text = "Parar"
      oRP.mxHeader = String.Format("{0} - Ativo", cHeader)
      oRP.pnService.TitleStyle.ForeColor.Color = Color.Black

      ' RunWorkerAsync throws while the worker is still busy, so this waits for any earlier run to
      ' finish and keeps pumping UI messages meanwhile.
      Do While bwExecute.IsBusy = True
        Application.DoEvents()
        mxSleep()
      Loop

      bwExecute.RunWorkerAsync(oRP)

      ' Notifies only when the flag has just switched on, meaning it was off at the previous tick.
      If lProcessoAtivo = False Then

        EnviarNotificacao(cMsgAlerta, oRP.mxHeader)

      End If

    Else
      ' While inactive, the timer keeps ticking, so turning the flag on later is picked up without
      ' calling IniciarProcesso again.
      EncerrarProcesso(Me)
      tmrExecute.Start()
    End If

    ' Recorded after both branches so the next tick, and EncerrarProcesso, can detect a
    ' transition.
    lProcessoAtivo = maxSTD.mxIntegraReplicacao_Ativo

  End Sub

  ''' <summary>
  ''' Builds the status panel, wires the timer, worker and config handlers, and adds the panel to
  ''' Owner. The timer is not started here; IniciarProcesso must be called afterwards.
  ''' </summary>
  Public Sub New(Owner As Control)

    Owner.Margin = New Padding(10, 10, 0, 0)

    oRP = New csPanelService
    tmrExecute = New Timer
    bwExecute = New System.ComponentModel.BackgroundWorker

    With oRP

      .Dock = DockStyle.Fill
      .mxHeader = String.Format("{0} - Parado", cHeader)
      .mxToolBarVisible = True

      .btConfig.Visible = True
      .btService.Visible = False

      .pnService.TitleStyle.ForeColor.Color = Color.DarkRed
      .btService.Text = If(maxSTD.mxIntegraReplicacao_Ativo, "Parar", "Ativar")

    End With

    TimerAlerta("Replicacao")

    AddHandler tmrExecute.Tick, AddressOf Tick
    AddHandler bwExecute.DoWork, AddressOf BackgroundWorker1_DoWork
    AddHandler bwExecute.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
    AddHandler oRP.mxConfig, AddressOf Config
    Owner.Controls.Add(oRP)

  End Sub

  ''' <summary>
  ''' Sets the header from the current flag, loads the remote connection parameters and starts
  ''' polling every second.
  ''' </summary>
  Public Sub IniciarProcesso()

    If maxSTD.mxIntegraReplicacao_Ativo Then
      oRP.mxHeader = String.Format("{0} - Ativo", cHeader)
      oRP.pnService.TitleStyle.ForeColor.Color = Color.Black
    Else
      oRP.mxHeader = String.Format("{0} - Parado", cHeader)
      oRP.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
    End If

    ' Must run before the first tick, because Execute builds oConnRepli from the Replicacao_repli
    ' parameters set here.
    DefineConnectionReplica()

    oRP.TextBox1.Text = ""

    tmrExecute.Interval = 1000
    tmrExecute.Start()

  End Sub

  ''' <summary>
  ''' Called on every inactive tick and also from outside. lGrava = True also switches the global
  ''' flag off, so Tick will keep the process stopped.
  ''' </summary>
  Public Sub EncerrarProcesso(sender As Object, Optional lGrava As Boolean = False)


    ' The status text is shown only when the main form asks for the stop while replication is
    ' still on.
    If sender Is m_frmMain AndAlso
      maxSTD.mxIntegraReplicacao_Ativo Then
      oRP.ToolStripStatusLabel1.Text = "Encerrando processo ..."
      Application.DoEvents()
    End If


    If lGrava Then maxSTD.mxIntegraReplicacao_Ativo = False

    oRP.btService.Text = "Ativar"
    oRP.mxHeader = String.Format("{0} - Parado", cHeader)
    oRP.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

    ' Connections are closed here only when no run is in progress; otherwise Execute closes them
    ' in its own cleanup at Exiting.
    If Not bwExecute.IsBusy Then
      If oConnLocal IsNot Nothing AndAlso oConnLocal.mxIsConnected Then oConnLocal.mxClose()
      If oConnRepli IsNot Nothing AndAlso oConnRepli.mxIsConnected Then oConnRepli.mxClose()
    End If

    ' Sends the stop notification only if the process was active at the last tick.
    If lProcessoAtivo Then

      EnviarNotificacao(cMsgAlerta, oRP.mxHeader)

    End If

  End Sub

  ''' <summary>
  ''' Performs one replication cycle. Every early exit jumps to Exiting, which closes and releases
  ''' both connections.
  ''' </summary>
  Private Sub Execute(oAux As csPanelService)

        Dim cFields As String = ""
        Dim hDicFields As New Dictionary(Of String, String)

        oConnLocal = New maxConexao(eConnection.postgres, "Replicacao_local")
        oConnRepli = New maxConexao(eConnection.postgreRemoto, "Replicacao_repli")
        oConnRepli.mxSendError = maxConexao.eSendError.mxLog

        oConnLocal.mxSendError = maxConexao.eSendError.mxLog

        Dim cError As String = String.Format("csReplicação - {0} {1}{2}{3}",
      Now.ToShortDateString,
      Now.ToLongTimeString,
      vbNewLine,
      vbNewLine)

        ' Removes the password text from both connection strings before they go into the startup
        ' log entry.
        cError = cError & "               Banco origem: " & oConnLocal.mxSqlConn.ConnectionString.Replace(maxSTD.CS_SENHA, "") & vbNewLine & vbNewLine
        cError = cError & "               Banco destino: " & oConnRepli.mxSqlConn.ConnectionString.Replace(maxSTD.CS_SENHA, "")

        If lIniciado = False Then
            SetWinLog("csReplicaService", cError, EventLogEntryType.Information)
            lIniciado = True
        End If

        Dim cSQL As String
        Dim oDsLocal, oDslRepli, onDsLocal As maxDataSet

    oDsLocal = New maxDataSet(oConnLocal, eConnection.postgres)
    onDsLocal = New maxDataSet(oConnLocal, eConnection.postgres)
    oDslRepli = New maxDataSet(oConnRepli, eConnection.postgres, , , True)

    Try

      oConnLocal.mxOpen()
      oConnRepli.mxOpen()
      ' Each batch sends its own BEGIN TRANSACTION ... COMMIT, so connection-level transaction
      ' mode is switched off for the remote.
      oConnRepli.mxTransMode = False

      ' Both sessions read dates as day-month-year, so date text is interpreted the same way on
      ' each side.
      oConnLocal.ExecuteSQL("SET datestyle TO ISO, DMY;")
      oConnRepli.ExecuteSQL("SET datestyle TO ISO, DMY;")

      ' Any failure to open, or a missing schema or config table, ends this run; the next tick
      ' tries again.
      If dbSchemaExists("public", , oConnRepli) = False Then
        oRP.AddMsg("Schema não encontrado.")
        GoTo Exiting
      End If

      If dbTableExists("MXCFGCFI", , , oConnRepli) = False Then
        oRP.AddMsg("Uma tabela necessária para o sistema não foi encontrada.")
        GoTo Exiting
      End If

    Catch ex As Exception

      oRP.AddMsg("Banco de dados remoto não encontrado.")
      GoTo Exiting

    End Try

    Try

      ' Reads the remote configuration value stored under CFIURPCFG; a Nothing result ends the
      ' run.
      cSQL = oConnRepli.mxGetField("CFG", "CFIVALCFG", "CFICMPCFG = 'CFIURPCFG'")

    Catch ex As Exception

      oRP.AddMsg(ex.Message)
      GoTo Exiting

    End Try

    If cSQL Is Nothing Then GoTo Exiting

    Try
    ' When the value is "S", it is reset to "N" first and triggers are created on the remote. No
    ' rows are replicated in this run.
    If cSQL = "S" Then

      oConnRepli.ExecuteSQL("UPDATE MXCFGCFI SET CFIVALCFG = 'N' WHERE CFICMPCFG = 'CFIURPCFG'")
      oConnRepli.CriaTriggers()

    Else

      ' Reconnects with user Id maxrpl in place of postgres and appends the password, so the
      ' replicated statements run under that login.
      oConnRepli.mxClose()
      oConnRepli.mxSqlConn.ConnectionString = oConnRepli.mxSqlConn.ConnectionString.Replace(" Id=postgres;", " Id=maxrpl;") & "Password=" & maxSTD.CS_SENHA
      oConnRepli.mxOpen()

      ' Takes rows not yet processed in SR_RECNO order, so changes reach the remote in the order
      ' they were captured. Rows marked as failed are read after the others.
      oDsLocal.mxOpenQuery("RPL", String.Format("SELECT * FROM MXRPLCFI WHERE CFISTARPL <> '{0}' ORDER BY (CFISTARPL = '{2}'), SR_RECNO LIMIT {1}", STARPL.Processado, nQtdProc, STARPL.Falha))

      ' hKeysDim holds the SR_RECNO values of log rows whose statements are waiting in oSB; it is
      ' cleared after each successful batch. lRaise stops the loop after a failure.
      Dim hKeysDim As New List(Of String), lRaise As Boolean = False
            ' The WHERE condition "ID = <key>" for the current log row; aUpdateLls also uses it.
            Dim cKeyLlsCons As String = ""

      If ContemDados(oDsLocal.mxRetTable) Then

        ' CFIESPLIS is passed to Repl_Field in this list. For MXLISCFI, its value is written
        ' instead by aUpdateLls after character conversion.
        Dim cKeyLockedDim As New List(Of String) From {"CFIESPLIS"}
        Dim nLnCount As Long = 0
        Dim cIMA As String = ""
        Dim oSB As New StringBuilder

                Dim cScript As String = ""
                Dim hKeysIMA As New List(Of String)

                lRaise = False

                ' Sends the buffered statements in one transaction. On success, it stamps the
                ' batch's log rows as processed with the current time, clears both buffers,
                ' reports the running total and restores the batch size. On failure, the rows stay
                ' pending and nQtdProc becomes 1. For example, if a batch of 100 fails, the next
                ' run sends only the first pending row. If that single row also fails, it is
                ' marked F and is then sorted after the other pending rows.
                Dim aUpdate As Action = Sub()

                                            If oSB.Length > 0 Then

                                                lRaise = False
                                                Dim cErr As String = ""

                                                Try
                                                    lRaise = Not oConnRepli.ExecuteSQL("BEGIN TRANSACTION;" & oSB.ToString & "COMMIT", cErr)
                                                Catch ex As Exception
                                                    lRaise = True
                                                Finally

                                                    ' Success requires both a True result from
                                                    ' ExecuteSQL and no error flag left on the
                                                    ' connection.
                                                    If lRaise = False AndAlso oConnRepli.mxErro = False Then

                                                        oConnLocal.ExecuteSQL(String.Format("UPDATE MXRPLCFI SET CFISTARPL = '{0}', CFIDTPRPL = TO_CHAR(NOW(),'DD/MM/YYYY HH24:MI:SS') WHERE SR_RECNO IN ({1})",
                      STARPL.Processado,
                      String.Join(",", hKeysDim)))

                                                        hKeysDim.Clear()
                                                        oSB.Clear()

                                                        oAux.AddMsg(String.Format("{0} Registros atualizados.", nLnCount))
                                                        nQtdProc = nQtdEnviar

                                                    Else

                                                        If nQtdProc = 1 Then
                                                            oAux.AddMsg(String.Format("Falha na replicação de dados. {0}", cErr))
                                                            oConnLocal.ExecuteSQL(String.Format("UPDATE MXRPLCFI SET CFISTARPL = '{0}' WHERE SR_RECNO IN ({1})", STARPL.Falha, String.Join(",", hKeysDim)))
                                                        End If

                                                        Dim cMsg As String = String.Format("Falha na replicação de dados. {0}{1}{2}", vbNewLine, vbNewLine, cErr)

                                                        EnviarNotificacao(cMsg)
                                                        nQtdProc = 1
                                                        lRaise = True

                                                    End If

                                                End Try

                                            End If

                                        End Sub

         ' Adds an extra UPDATE to cScript that sets CFIESPLIS from the local row, after character
         ' conversion and with single quotes removed.
         Dim aUpdateLls As Action = Sub()

              Dim cCertif As String = maxStr.ChrDosToWin(onDsLocal.mxFieldValue("CFIESPLIS").ToString).Replace("'", "")
              cScript = cScript & String.Format(";UPDATE MXLISCFI SET CFIESPLIS = '{0}' WHERE {1};", cCertif, cKeyLlsCons)

            End Sub

        Try

        While ((oDsLocal.mxEOF = False) AndAlso (lRaise = False))

                    cScript = ""
                    cIMA = oDsLocal.mxFieldValue("CFITABRPL").ToString

          ' The field list is built once per table per run and then reused from hDicFields.
          If hDicFields.ContainsKey(cIMA) Then
            cFields = hDicFields(cIMA)
          Else
            cFields = dicRetFields(cIMA)
            hDicFields.Add(cIMA, cFields)
          End If

                    cKeyLlsCons = "ID = " & oDsLocal.mxFieldValue("CFIKEYRPL").ToString.Trim
                    cSQL = "SELECT " & cFields & ",ID FROM <MOD> WHERE <KEY>".Replace("<MOD>", cIMA).Replace("<KEY>", cKeyLlsCons)

                    ' The dataset alias is characters 3 to 5 of the table name; for example,
                    ' "MXLISCFI" gives "LIS".
                    onDsLocal.mxOpenQuery(cIMA.Substring(2, 3), cSQL)

                    ' Inserts and updates need the current local row. If that row no longer
                    ' exists, no statement is built, but the log row still joins the batch and is
                    ' marked with it.
                    If {"I", "U"}.Contains(CStr(oDsLocal.mxFieldValue("CFIOPERPL"))) Then

                        If ContemDados(onDsLocal.mxRetTable) Then

                            ' LIMIT 0 loads only the remote table's structure, giving an empty
                            ' table into which the row is copied.
                            oDslRepli.mxOpenQuery(cIMA.Substring(2, 3), "SELECT * FROM <MOD> LIMIT 0".Replace("<MOD>", cIMA))

                            'LLS
                            If cIMA = "MXLISCFI" Then oDslRepli.mxGrava_ESTLIS = True

                            If oDsLocal.mxFieldValue("CFIOPERPL") = "I" Then
                                oDslRepli.Repl_Field(onDsLocal.mxRetRow, True, , cKeyLockedDim)
                                cScript = oDslRepli.mxUnlock()
                                If cIMA = "MXLISCFI" Then aUpdateLls()

                                ' The quotient equals its rounded value only when nLnCount is a
                                ' multiple of nQtdProc. With nQtdProc = 100 and nLnCount = 200,
                                ' 200/100 = 2 = Round(2), so the batch is flushed. The flush
                                ' happens before this row's statement is appended, so this row
                                ' starts the next batch.
                                If nLnCount > 0 Then
                                    If nLnCount / nQtdProc = Math.Round(nLnCount / nQtdProc, 0) Then
                                        aUpdate()
                                        If lRaise Then Exit While
                                    End If
                                End If

                            ElseIf oDsLocal.mxFieldValue("CFIOPERPL") = "U" Then

                                ' An empty row is added so Repl_Field fills a row that mxUnlock
                                ' can turn into a script.
                                oDslRepli.setRow(oDslRepli.mxRetTable.NewRow)
                                oDslRepli.mxRetTable.Rows.Add(oDslRepli.mxRetRow)
                                oDslRepli.Repl_Field(onDsLocal.mxRetRow, , , cKeyLockedDim)
                                cScript = oDslRepli.mxUnlock

                                ' Whatever WHERE clause mxUnlock produced is replaced with the
                                ' logged ID, so the remote row is matched by that ID.
                                cScript = cScript.Substring(0, cScript.LastIndexOf("WHERE")) & " WHERE " & cKeyLlsCons
                                If cIMA = "MXLISCFI" Then aUpdateLls()

                                If nLnCount > 0 Then
                                    If nLnCount / nQtdProc = Math.Round(nLnCount / nQtdProc, 0) Then
                                        aUpdate()
                                        If lRaise Then Exit While
                                    End If
                                End If

                            End If

                        Else
                            ' Only updates reach this log entry; no statement is built for the
                            ' missing row.
                            If oDsLocal.mxFieldValue("CFIOPERPL") <> "I" Then SetWinLog("csReplicaService", String.Format("csReplicação - REGISTRO NÃO ENCONTRADO [{0} / {1}]", cIMA, cKeyLlsCons), EventLogEntryType.Information)
                        End If

                    ElseIf oDsLocal.mxFieldValue("CFIOPERPL") = "D" Then
                        ' Deletes need no local row; the log's table name and key are enough.
                        cScript = "DELETE FROM <MOD> WHERE <KEY>".Replace("<MOD>", cIMA).Replace("<KEY>", cKeyLlsCons)

                        If nLnCount > 0 Then
                            If nLnCount / nQtdProc = Math.Round(nLnCount / nQtdProc, 0) Then
                                aUpdate()
                                If lRaise Then Exit While
                            End If
                        End If

                    End If

                    'Verifica registros de IMA para atualizar o campo CFIBINIMA pelo valor retornando do remoto
                    If cIMA = "MXIMACFI" _
                AndAlso oDsLocal.mxFieldValue("CFIOPERPL") <> "D" _
                AndAlso lRaise = False Then
                        ' Collects non-delete MXIMACFI log rows so CFIBINIMA can be sent again
                        ' after the batch.
                        hKeysIMA.Add(oDsLocal.mxFieldValue("SR_RECNO").ToString)
          End If

                    hKeysDim.Add(oDsLocal.mxFieldValue("SR_RECNO").ToString)
                    oSB.Append(cScript & ";")

                    oDsLocal.mxSkip()
                    nLnCount += 1

        End While

        ' The final flush sends any rows left after the loop; it is skipped when a batch has
        ' already failed.
        If lRaise = False Then

          aUpdate()

          'Atualizada o campo CFIBINIMA de IMA
          If hKeysIMA.Count > 0 Then

            Dim oCur As DataTable = Nothing

            ' The subquery keeps only insert log rows among those collected, and reads CFIBINIMA
            ' as text.
            cSQL = String.Format("SELECT CFIBINIMA::TEXT, ID FROM MXIMACFI WHERE ID IN (SELECT DISTINCT CFIKEYRPL::INTEGER FROM MXRPLCFI WHERE CFIOPERPL IN ('{0}') AND SR_RECNO IN ({1}))", "I", String.Join(",", hKeysIMA))

            oConnLocal.ExecuteSQL(cSQL, oCur)

            If ContemDados(oCur) Then

              oSB.Clear()

              For Each oRow As DataRow In oCur.Rows
                ' Single quotes are doubled so the text can sit inside the SQL literal.
                oSB.Append(String.Format("UPDATE MXIMACFI SET CFIBINIMA = '{0}' WHERE ID={1};", oRow("CFIBINIMA").ToString.Replace("'", "''"), oRow("ID")))
              Next

              oConnRepli.ExecuteSQL(String.Format("BEGIN TRANSACTION;{0}COMMIT", oSB.ToString))

            End If

          End If

        End If

        Catch ex As Exception

          ' A System.Data error number 5 is handed to CriaCampo as a possible missing remote
          ' column. It is logged only when CriaCampo cannot find a field and table name in the
          ' message.
          If Err.Source = "System.Data" AndAlso Err.Number = 5 Then
            If Not CriaCampo(Err.Description) Then
              SetWinLog("csReplicaService", String.Format("csReplicação - Erro nº {0}{1}{2}{3}", Err.Number, vbNewLine, vbNewLine, ex.ToString), EventLogEntryType.Error)
            End If
          Else
            SetWinLog("csReplicaService", String.Format("csReplicação - Erro nº {0}{1}{2}{3}", Err.Number, vbNewLine, vbNewLine, ex.ToString), EventLogEntryType.Error)
          End If

          ' Any exception in the loop also reduces the next run to single-row batches.
          lRaise = True
          nQtdProc = 1

        End Try

      End If

    End If

    Catch ex As Exception
      oRP.AddMsg(ex.Message)
    End Try

    Exiting:

        ' Each connection is closed inside its own Try, so a failure with the first still lets the
        ' second be released.
        For n = 1 To 2
            Try
                If n = 1 Then
                    oConnLocal.mxClose()
                    oConnLocal.Dispose()
                    oConnLocal = Nothing
                Else
                    oConnRepli.mxClose()
                    oConnRepli.Dispose()
                    oConnRepli = Nothing
                End If
            Catch
            End Try
        Next

  End Sub

    ''' <summary>
    ''' Scans the error text, with quotes and dots removed, word by word. A 9-character word
    ''' starting with CFI, such as "CFIESPLIS", becomes the field. An 8-character word starting with
    ''' MX, such as "MXLISCFI", becomes the table; a later match replaces an earlier one. The
    ''' field's type, size and decimals come from MXDICCFI, and the column is added on the remote.
    ''' It returns True whenever both names are found, even if the dictionary has no row or the type
    ''' matches no case.
    ''' </summary>
    Private Function CriaCampo(cMsg As String) As Boolean

        CriaCampo = False

        Dim aArr As String() = cMsg.Replace("'", "").Replace(".", "").Split(" ")
        Dim cCampo As String = "", cAlias As String = "", cTipo As String
        Dim dr As DataRow = Nothing, cWhere As String, n As Integer, cAux As String = ""

        For n = 0 To aArr.Length - 1

            cAux = Trim(aArr(n))

            If cAux.Length = 9 AndAlso Left(cAux, 3).ToUpper = "CFI" Then cCampo = cAux

            cAux = Trim(aArr(n))
            If cAux.Length = 8 AndAlso Left(cAux, 2).ToUpper = "MX" Then cAlias = cAux

        Next

        If Not Empty(cCampo) AndAlso Not Empty(cAlias) Then

            cWhere = String.Format("SELECT CFITIPDIC, CFITAMDIC,CFIDECDIC FROM MXDICCFI WHERE CFISTADIC = '{0}' AND CFINOMDIC = '{1}'", "2", cCampo)

            oConnLocal.ExecuteSQL(cWhere, dr)

            If dr IsNot Nothing Then

                cTipo = dr("CFITIPDIC").ToString.Trim

                Select Case cTipo

                    Case "C"
                        oConnRepli.ExecuteSQL(String.Format("alter table {0} add column {1} varchar({2}) not null default ''", cAlias, cCampo, dr("CFITAMDIC")))

                    Case "N"
                        oConnRepli.ExecuteSQL(String.Format("alter table {0} add column {1} numeric({2},{3}) not null default 0", cAlias, cCampo, dr("CFITAMDIC"), dr("CFIDECDIC")))

                    Case "D"
                        oConnRepli.ExecuteSQL(String.Format("alter table {0} add column {1} date", cAlias, cCampo))

                    Case "M"
                        oConnRepli.ExecuteSQL(String.Format("alter table {0} add column {1} text", cAlias, cCampo))

                    Case "B"
                        oConnRepli.ExecuteSQL(String.Format("alter table {0} add column {1} bytea", cAlias, cCampo))

                End Select

            End If

            CriaCampo = True

        End If

  End Function

  ''' <summary>
  ''' Builds a WHERE condition from a log key. If cFields contains "NLJ" and the key has a "|", then
  ''' MXIMACFI with key "7|2" gives "ID = 7 AND CFINLJIMA = 2". For LLS or LOG, the second part is
  ''' left-padded with spaces to 3 characters and passed through QuotedStr. For COD, a key
  ''' containing "CFI" is compared with CFICMPCOD. All other cases give "ID = &lt;key&gt;".
  ''' </summary>
  Private Function retKey(cMOD As String, cKey As String, cFields As String) As String

    retKey = ""

    If cFields.ToUpper.Contains("NLJ") AndAlso cKey.Split("|").Count > 1 Then


      retKey = "ID = " & cKey.Split("|")(0) & " AND CFINLJ" & cMOD.Substring(2, 3) & " = "

      If {"LLS", "LOG"}.Contains(cMOD.Substring(2, 3).ToUpper) Then
        retKey = retKey & PadL(cKey.Split("|")(1).Trim, 3, " ").QuotedStr
      Else
        retKey = retKey & cKey.Split("|")(1)
      End If

    ElseIf cMOD = "COD" OrElse cMOD = "MXCODCFI" Then
      If cKey.Contains("CFI") Then
        retKey = retKey & "CFICMPCOD = " & cKey.QuotedStr
      Else
        retKey = retKey & "ID = " & cKey
      End If
    Else
      retKey = retKey & "ID = " & cKey
    End If

  End Function

  ''' <summary>
  ''' If the configured host, port or database is empty, the remote parameters fall back to their
  ''' defaults. Otherwise they are set from a pipe-separated string: host, port, database, user
  ''' postgres and the password.
  ''' </summary>
  Private Sub DefineConnectionReplica()

    Dim cHost As String = maxCFG.CFIRENCTR.Trim
    Dim cDbase As String = maxCFG.CFIRBDCTR.Trim
    Dim cPort As String = maxCFG.CFIRPOCTR

    If Empty(cHost) OrElse Empty(cPort) OrElse Empty(cDbase) Then
      maxConexaoParametros.Values(maxConexaoParametros.Mods.Replicacao_repli).SetDefault()

    Else
      maxConexaoParametros.Values(maxConexaoParametros.Mods.Replicacao_repli).Convert(String.Format("{0}|{1}|{2}|postgres|{3}", cHost, cPort, cDbase, maxSTD.CS_SENHA))

    End If

  End Sub

  ''' <summary>
  ''' Opens the configuration dialog modally. On OK, it creates a new worker that recreates
  ''' triggers, so the UI stays responsive.
  ''' </summary>
  Private Sub Config(sender As Object, e As EventArgs)

    Dim oFrm As Form = New frmConfigReplica
    oFrm.ShowDialog()

    If oFrm.DialogResult = Windows.Forms.DialogResult.OK Then
            oRP.ToolStripStatusLabel1.Text = "Aguarde, atualizando triggers..."

            bwAux = New System.ComponentModel.BackgroundWorker

            AddHandler bwAux.DoWork, AddressOf bwAux_DoWork
            AddHandler bwAux.RunWorkerCompleted, AddressOf bwAux_RunWorkerCompleted

      bwAux.RunWorkerAsync()

    End If

  End Sub

  Private Sub bwAux_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)

    ' This worker uses the local connection type, whereas the "S" branch in Execute creates
    ' triggers through the remote connection.
    oConnTrigger = New maxConexao(eConnection.postgres, "csCriaTrigger")
    oConnTrigger.CriaTriggers()

  End Sub

  Private Sub bwAux_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)

    ' The trigger connection is released before any error is reported, even when CriaTriggers
    ' threw.
    If oConnTrigger IsNot Nothing Then
      oConnTrigger.mxClose()
      oConnTrigger.Dispose()
      oConnTrigger = Nothing
    End If
    oRP.ToolStripStatusLabel1.Text = ""

    If e.Error IsNot Nothing Then
      oRP.AddMsg(e.Error.Message)
      Exit Sub
    End If

    ShowMsg("Configuração do processo de replicação concluído." & vbNewLine &
             "Agora faça o backup da sua base de dados e a restaure" & vbNewLine &
             "no servidor remoto indicado." & vbNewLine &
             "Após isso a replicação poderá ser ativada.",
              False)

  End Sub

End Class
