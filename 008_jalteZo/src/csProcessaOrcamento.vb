' Periodically converts quotation orders into reservations: it selects orders in MXPEDCFI with
' status "Orçam" and changes each to "Reser" through a maxInsertPED instance. IniciarProcesso
' starts a one-second timer. Each tick stops the timer and, if the setting is active, starts the
' BackgroundWorker that runs Processar; the completion handler restarts the timer, so runs never
' overlap. When the setting is off, the tick calls EncerrarProcesso and restarts the timer, which
' keeps polling the setting. Orders rejected for machine-produced items or a failed alteration
' check are tagged in CFIAUXPED, and the selection query leaves them out on later runs.
Imports maxUtilitarios.Componentes.BancoDados
Imports maxLib.maxComercial
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Extensoes

Public Class csProcessaOrcamento
  Private Const cHeader As String = "Converte orçamentos em reservas"
  Private Const cMsgAlerta As String = "Processo 'conversão de orçamentos'"
  Private oConexao As maxConexao
  Private oPO As csPanelService
  Private tmrExecute As New Timer
  Private bwExecute As New ComponentModel.BackgroundWorker
  ''' <summary>
  ''' Holds the setting's value as of the previous tick, so the start and stop notifications fire
  ''' only when the state changes.
  ''' </summary>
  Private lProcessoAtivo As Boolean
  Private lOk As Boolean

#Region "Properties"
  Public ReadOnly Property mxEnabled As Boolean
    Get
      Return Configuracoes.maxSTD.mxProcessaOrcamento_Ativo
    End Get
  End Property

  Private _mxInsertPED As maxInsertPED
  Public ReadOnly Property mxInsertPED As maxInsertPED
    Get
      ' Built on first use. Processar sets the backing field to Nothing before each order, so
      ' every conversion gets a new instance and a new dataset repository on the shared
      ' connection.
      If _mxInsertPED Is Nothing Then
        _mxInsertPED = New maxInsertPED With {.mxConn = oConexao}
        _mxInsertPED.oDS = New maxLib.maxPrincipal.maxDataSetRepository(oConexao)
      End If

      Return _mxInsertPED
    End Get
  End Property
#End Region

  ''' <summary>
  ''' Builds the status panel in its stopped look and adds it to Owner. Nothing runs until
  ''' IniciarProcesso starts the timer.
  ''' </summary>
  Public Sub New(Owner As Control)
    Owner.Margin = New Padding(10, 10, 0, 0)

    oPO = New csPanelService
    With oPO
      .Dock = DockStyle.Fill
      .mxHeader = String.Concat(cHeader, " - Parado")
      .mxToolBarVisible = False

      .btConfig.Visible = True
      .btService.Visible = False

      .pnService.TitleStyle.ForeColor.Color = Color.DarkRed
    End With

    Utilitarios.maxUtility.TimerAlerta("Orcamentos")
    oConexao = New maxConexao(eConnection.cdbDefault, "csProcessaOrcamento")

    AddHandler tmrExecute.Tick, AddressOf tmrExecute_Tick
    AddHandler bwExecute.DoWork, AddressOf bwExecute_DoWork
    AddHandler bwExecute.RunWorkerCompleted, AddressOf bwExecute_RunWorkerCompleted

    Owner.Controls.Add(oPO)

  End Sub

  ''' <summary>
  ''' Only sets the header to match the setting. The first tick, about one second later, decides
  ''' whether a run actually starts.
  ''' </summary>
  Public Sub IniciarProcesso()
    If Configuracoes.maxSTD.mxProcessaOrcamento_Ativo Then
      oPO.mxHeader = String.Concat(cHeader, " - Ativo")
      oPO.pnService.TitleStyle.ForeColor.Color = Color.Black
    Else
      oPO.mxHeader = String.Concat(cHeader, " - Parado")
      oPO.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
    End If

    oPO.TextBox1.Text = ""

    tmrExecute.Interval = 1000
    tmrExecute.Start()
  End Sub

  ''' <summary>
  ''' The tick calls this with sender Me each time the setting is off. The status text appears only
  ''' when the main form calls it while the setting is still on, and lGrava also turns the setting
  ''' off.
  ''' </summary>
  Public Sub EncerrarProcesso(sender As Object, Optional lGrava As Boolean = False)
    If sender Is m_frmMain AndAlso Configuracoes.maxSTD.mxProcessaOrcamento_Ativo Then
      oPO.ToolStripStatusLabel1.Text = "Encerrando processo ..."
      Application.DoEvents()
    End If

    If lGrava Then
      Configuracoes.maxSTD.mxProcessaOrcamento_Ativo = False
    End If

    oPO.mxHeader = String.Concat(cHeader, " - Parado")
    oPO.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

    ' Leaves the connection open while the worker is busy, because Processar uses the same
    ' connection.
    If Not bwExecute.IsBusy AndAlso oConexao IsNot Nothing AndAlso oConexao.mxIsConnected Then
      oConexao.mxClose()
    End If

    ' True only when the previous tick saw the setting active, so the stop notification is sent
    ' once per transition.
    If lProcessoAtivo Then
      Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oPO.mxHeader)
    End If

  End Sub

#Region "Private Methods"
  ''' <summary>
  ''' Sets the status on the original row, which also changes the row in the caller's table. It then
  ''' copies that row into a one-row clone of the table and loads the order's items, keyed by order
  ''' code and store number, into tempITE.
  ''' </summary>
  Private Sub PreparaORC(drPED As DataRow)
    Dim tbPED As DataTable = drPED.Table.Clone
    Dim tbITE As DataTable = Nothing

    drPED.Item("CFISTAPED") = "Reser"
    tbPED.ImportRow(drPED)

    With mxInsertPED
      .tempPED = New maxDataSet(oConexao, eConnection.cdbDefault, "PED")
      .tempPED.LoadTable(tbPED, False)

      oConexao.ExecuteSQL(String.Format("SELECT * FROM MXITECFI WHERE CFIPEDITE = {0} AND CFINLJITE = {1}",
                                        drPED.Item("CFICODPED"),
                                        drPED.Item("CFINLJPED")), tbITE)

      .tempITE = New maxDataSet(oConexao, eConnection.cdbDefault, "ITE")
      .tempITE.LoadTable(tbITE, False)
    End With
  End Sub

  Private Sub Processar()
    Dim tbORC As DataTable = Nothing
    Dim oOpcPED As maxOperacoesComerciais.TipoPED = maxOperacoesComerciais.TipoPED.nTipoVenda
    ' Start date as a DToS string, defaulting to today. Orders are selected when CFIDTEPED
    ' compares greater than or equal to it.
    Dim cProcOrcamentoIni As String = CType(Utilitarios.maxUtility.csUtiDefinir("Orcamentos",
                                                                                "ProOrcIni",
                                                                                "C",
                                                                                8,
                                                                                Short.MinValue,
                                                                                Now.Date.DToS), String)

    ' Three S/N flags that enable origin groups. The default "NNN" enables none.
    Dim cProOrcProcOrigens As String = CType(Utilitarios.maxUtility.csUtiDefinir("Orcamentos",
                                                                                 "Provenien",
                                                                                 "C",
                                                                                 8,
                                                                                 Short.MinValue,
                                                                                 "NNN"), String)

    Dim cOpPED As String = "ALT"
    Dim cError As String = ""
    Dim aIniOrg As String() = {}
    ' Flag 1 adds "X", flag 2 adds "E", and flag 3 adds both "W" and "Y". For example, "SNS" gives
    ' X, W, Y.
    maxArray.aAdd(aIniOrg, "X", cProOrcProcOrigens.Subs(1, 1) = "S")
    maxArray.aAdd(aIniOrg, "E", cProOrcProcOrigens.Subs(2, 1) = "S")
    maxArray.aAppend(aIniOrg, New Object() {"W", "Y"}, cProOrcProcOrigens.Subs(3, 1) = "S")

    ' When no origin is enabled, GetNoEmpty inserts '#' so the IN list still has a value. The
    ' CFIAUXPED condition leaves out orders tagged by earlier rejections.
    Dim cSQL As String = String.Format("SELECT *
                  FROM MXPEDCFI
                 WHERE CFIDTEPED >= '{0}'
                   AND CFIORIPED NOT IN ('{1}','{2}')
                   AND CFIORIPED IN ({3})
                   AND CFISTAPED = '{4}'
                   AND CFIAUXPED <> 'csProcessaOrcamento'
                 ORDER BY CFICODPED",
                                       cProcOrcamentoIni,
                                       " ",
                                       "S",
                                       maxConv.GetNoEmpty(maxStr.strJoin(aIniOrg, ",", False, True, True), "'#'"),
                                       "Orçam")

    oConexao.ExecuteSQL(cSQL, tbORC)

    If tbORC.ContemDados Then

      ' Rows are processed in order-code order. A rejection skips only that order.
      For Each drPED As DataRow In tbORC.Rows
        _mxInsertPED = Nothing
        With mxInsertPED
          ' Skips the order if the repository cannot position on it by code and store number.
          If Not .oDS.MXPEDCFI.mxSeek(New Object() {"CFICODPED", "CFINLJPED"},
                                      {drPED.Item("CFICODPED"), drPED.Item("CFINLJPED")}) Then
            Continue For
          End If

          PreparaORC(drPED)

          ' Any item flagged CFIMAQITE = 'S' blocks the conversion. The order is then tagged in
          ' CFIAUXPED so later runs leave it out.
          If .tempITE.mxRetTable.Select("CFIMAQITE = 'S'").Count > 0 Then
            oPO.AddMsg(("Operação possui itens produzidos na máquina.").ChrWinToDos,
                       New csPanelService.Operacao With {.nPED = CInt(drPED.Item("CFICODPED")),
                                                         .nNLJ = CShort(drPED.Item("CFINLJPED"))})
            .oDS.MXPEDCFI.mxLockReplace("csProcessaOrcamento", "CFIAUXPED", "csProcessaOrcamento")
            Utilitarios.maxUtility.EnviarNotificacao("Não foi possível converter o orçamento." & vbCrLf & vbCrLf & "Operação possui itens produzidos na máquina")
            Continue For
          End If

          ' Starts with empty machine lists. The stock check below receives aMqFrmST.
          .aMqCorST = New List(Of maxLib.maxProdutos.maxMaquinas.sCOV)
          .aMqFrmST = New List(Of maxLib.maxProdutos.maxMaquinas.sFCV)

          ' Positions the payment condition. Its index, reference, description and instalment
          ' count are copied into the order.
          .oDS.MXCPGCFI.mxSeek({"CFICODCPG"}, {.tempPED.mxFieldValue("CFICPGPED")})
          .mxNotVars.PERCEN = maxLib.maxCadastros.maxCondicoesPagamento.cpgIndice(CInt(.tempPED.mxFieldValue("CFIDIAPED")),
                                                                                  CInt(.oDS.MXCPGCFI.mxFieldValue("CFICODCPG")),
                                                                                  CDec(.oDS.MXCPGCFI.mxFieldValue("CFIINDCPG")))
          .mxNotVars.OPCPED = oOpcPED
          .mxNotVars.CODPED = CType(.tempPED.mxFieldValue("CFICODPED"), Long)
          .oDS.MXCLICFI.mxSeek({"CFICODCLI"}, {.tempPED.mxFieldValue("CFICLIPED")})
          .mxNotVars.CODCLI = CType(.oDS.MXCLICFI.mxFieldValue("CFICODCLI"), Integer)
          .mxNotVars.NOMCLI = CStr(maxConv.GetNoEmpty(.tempPED.mxFieldValue("CFINCLPED"), .oDS.MXCLICFI.mxFieldValue("CFINOMCLI")))
          .mxNotVars.FANCLI = CStr(maxConv.GetNoEmpty(.tempPED.mxFieldValue("CFIFANPED"), .oDS.MXCLICFI.mxFieldValue("CFIFANCLI"))).PadR(15)
          .mxNotVars.RECPED = CType(.tempPED.mxFieldValue("CFIRECPED"), String)

          .tempPED.mxReplace("CFIREFPED", .oDS.MXCPGCFI.mxFieldValue("CFIREFCPG"))
          .tempPED.mxReplace("CFIDESPED", maxLib.maxCadastros.maxCondicoesPagamento.cpgDescricao(.oDS.MXCPGCFI))
          .tempPED.mxReplace("CFIPARPED", maxLib.maxCadastros.maxCondicoesPagamento.cpgQtdParcelas(.oDS.MXCPGCFI))

          .cPrioridade = Nothing
          .TOTPED = CType(drPED.Item("CFIVALPED"), Decimal)

          ' Keeps the CFICLBPED code only when pinLocaliza finds it. Otherwise the field is blank,
          ' 18 spaces.
          If maxLib.maxCadastros.maxCadastrosFuncoes.pinLocaliza(CStr(drPED.Item("CFICLBPED"))) Then
            .cPintor = CStr(drPED.Item("CFICLBPED"))
          Else
            .cPintor = Space(18)
          End If

          ' cOpPED is always "ALT", so this validation always runs. A failure tags the order like
          ' the machine case, but sends no notification.
          If cOpPED = "ALT" Then
            Dim oRetAlteraOper As maxInput.Retorno
            oRetAlteraOper = maxLib.maxComercial.InsertPED_Funcoes.vldAlteraOper(.oDS, .tempPED.mxRetRow)
            If Not oRetAlteraOper.mxValido Then
              oPO.AddMsg(oRetAlteraOper.mxMensagem,
                         New csPanelService.Operacao With {.nPED = CInt(drPED.Item("CFICODPED")),
                                                           .nNLJ = CShort(drPED.Item("CFINLJPED"))})
              .oDS.MXPEDCFI.mxLockReplace("csProcessaOrcamento", "CFIAUXPED", "csProcessaOrcamento")
              Continue For
            End If
          End If

          ' oOpcPED is nTipoVenda and cError stays empty, so the stock check always runs. A stock
          ' failure does not tag the order, so the next run selects it again.
          If oOpcPED <> maxOperacoesComerciais.TipoPED.nOrcamento AndAlso Empty(cError) Then
            Dim aCheck As New List(Of maxLib.maxProdutos.maxEstoque.sCheck)
            Dim oRet As maxInput.Retorno = .V_Estoq_Geral_Cpl("PED", .tempITE, .aMqFrmST, True, aCheck)

            If Not oRet.mxValido Then
              oRet.mxMensagem = "Não foi possível converter o orçamento, insuficiencia de estoque."
              oPO.AddMsg(oRet.mxMensagem,
                       New csPanelService.Operacao With {.nPED = CInt(drPED.Item("CFICODPED")),
                                                         .nNLJ = CShort(drPED.Item("CFINLJPED"))})
              Utilitarios.maxUtility.EnviarNotificacao(String.Concat(oRet.mxMensagem2, vbCrLf, vbCrLf, oRet.mxMensagem))
              Continue For
            End If

            ' With cOpPED fixed at "ALT", this reduces to Not .lModoCaixa.
            If cOpPED <> "ALT" OrElse Not .lModoCaixa Then
              ' Items that need delivery set CFIROTPED to "A", and the priority is taken from
              ' tempPET when one exists. Otherwise the field is set to a blank.
              If maxPedidosEntrega.petChkEntrega(.tempITE.mxRetTable) Then
                .tempPED.mxReplace("CFIROTPED", "A")
                If .tempPET IsNot Nothing Then .cPrioridade = CStr(.tempPET.mxFieldValue("CFIPRIPET"))
              Else
                .tempPED.mxReplace("CFIROTPED", " ")
              End If
            End If
          End If

          ' Sets the reporting mode before Execute. The result is then read from mxErro and
          ' mxErroMsg instead of an exception.
          .mxConn.mxSendError = maxConexao.eSendError.sdMsg
          .Execute("ALT", oOpcPED, "")

          If .mxConn.mxErro Then
            Dim cMsg As String = "Falha na conversão do orçamento." & vbCrLf & vbCrLf & .mxConn.mxErroMsg
            oPO.AddMsg(cMsg, Nothing)
            Utilitarios.maxUtility.EnviarNotificacao(cMsg)
          Else
            oPO.AddMsg(String.Format("Orçamento {0} convertido em reserva.", drPED.Item("CFICODPED")), Nothing)
          End If
        End With

      Next
      ' Drops the last instance so the next run builds a new one.
      _mxInsertPED = Nothing
    End If

  End Sub
#End Region

  ''' <summary>
  ''' Stops the timer first so no further tick fires during this run. It is restarted by the
  ''' completion handler or by the inactive branch below.
  ''' </summary>
  Private Sub tmrExecute_Tick()
    tmrExecute.Stop()

    If Configuracoes.maxSTD.mxProcessaOrcamento_Ativo Then
      oPO.ToolStripStatusLabel1.Text = "Processando dados ...."
      oPO.mxHeader = String.Concat(cHeader, " - Ativo")
      oPO.pnService.TitleStyle.ForeColor.Color = Color.Black

      ' Pumps messages while a previous run finishes. RunWorkerAsync would throw if the worker
      ' were still busy.
      While bwExecute.IsBusy
        Application.DoEvents()
        mxSleep(1, False)
      End While

      bwExecute.RunWorkerAsync(oPO)

      ' Notifies only when the setting has just turned on.
      If Not lProcessoAtivo Then
        Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oPO.mxHeader)
      End If
    Else
      EncerrarProcesso(Me)
      tmrExecute.Start()
    End If

    lProcessoAtivo = Configuracoes.maxSTD.mxProcessaOrcamento_Ativo

  End Sub

  ''' <summary>
  ''' Runs on the worker thread. The panel passed as the argument is not read here.
  ''' </summary>
  Private Sub bwExecute_DoWork()
    Processar()
  End Sub

  ''' <summary>
  ''' Shows any exception message from Processar, then restarts the timer, so the next run starts
  ''' about a second after this one ends.
  ''' </summary>
  Private Sub bwExecute_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs)
    oPO.ToolStripStatusLabel1.Text = ""
    If e.Error IsNot Nothing Then oPO.AddMsg(e.Error.Message)
    tmrExecute.Start()
  End Sub
End Class
