' Polls the Plom integration on a five-second timer and turns the orders it reports into local
' order, customer and item records. The timer tick stops the timer, checks the stored active flag
' and starts a BackgroundWorker. The worker fetches a token and the pending events, checks for
' duplicates through MXPEDCFI, inserts new orders and acknowledges events back to Plom. The
' completion handler reports the result and restarts the timer, so only that path starts the next
' poll while the flag stays on. The service panel shows the status, the log text box and the
' open/close button that starts or stops the timer.
Imports maxLib
Imports maxUtilitarios.Componentes.Utilitarios
Imports System.ComponentModel
Imports maxLib.csCysaniaPlom
Imports maxUtilitarios
Imports maxUtilitarios.Extensoes
Imports Newtonsoft.Json
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Componentes
Imports System.Windows.Forms
Imports maxLib.maxComercial

Public Class csPlom

#Region "Declarações"
    ''' <summary>
    ''' Alert title sent with every status notification; cHeader is the base text for the panel
    ''' header, with " - Ativo" or " - Parado" appended.
    ''' </summary>
    Private cMsgAlerta As String = "Processo 'Plom download'"
    Private cHeader As String = "Plom Download"
    ''' <summary>
    ''' Status label borrowed from the service panel; the tick handler sets it while a poll runs and
    ''' the completion handler clears it.
    ''' </summary>
    Private sbMain As ToolStripStatusLabel
    Private tmPlom As Timer
    Private bwPlom As BackgroundWorker
    Private edPlom As TextBox
    ''' <summary>
    ''' Connection cache read only through mxConn, which rebuilds it after a failure.
    ''' </summary>
    Private oConn As BancoDados.maxConexao
    ''' <summary>
    ''' Plom client created in IniciaProcesso; it holds the credentials, the token and nPedidoId,
    ''' which the worker and the completion handler share.
    ''' </summary>
    Private oPlom As maxLib.csCysaniaPlom
    Private oPedido_Plom As Pedido_Plom
    Private cErro As String = ""
    Private oPL As csPanelService
#End Region

#Region "Rotinas de Uso Interno"

#End Region

#Region "Rotinas Públicas"
    ''' <summary>
    ''' Blocks the calling thread for nSleep milliseconds. mxConn uses it on the worker thread to
    ''' wait before reconnecting.
    ''' </summary>
    Public Sub mxSleep(ByVal nSleep As Integer)
        System.Threading.Thread.Sleep(nSleep)
    End Sub


    ''' <summary>
    ''' Reports the timer's state. The timer only exists after IniciaProcesso, so this is meaningful
    ''' only after that call.
    ''' </summary>
    Public ReadOnly Property mxEnabled() As Boolean
        Get
            Return tmPlom.Enabled
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Builds the service panel inside Owner. The service button caption follows the persisted
    ''' maxSTD.mxIntegraPlom_Ativo flag: "Parar" when active, "Ativar" otherwise. Polling does not
    ''' begin until IniciaProcesso is called.
    ''' </summary>
    Sub New(ByVal Owner As Control)

        MyBase.New()

        Owner.Margin = New Padding(10, 10, 0, 0)
        oPL = New csPanelService
        '
        ' pnImporta
        '
        sbMain = oPL.ToolStripStatusLabel1
        With oPL
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            .btConfig.Visible = False
            If maxSTD.mxIntegraPlom_Ativo = True Then
                .btService.Text = "Parar"
            Else
                .btService.Text = "Ativar"
            End If
        End With
        Owner.Controls.Add(oPL)
        maxUtility.TimerAlerta("PlomDownload")

    End Sub

    ''' <summary>
    ''' Both the user and password settings must be non-empty, or nothing is created and the timer
    ''' never starts.
    ''' </summary>
    Public Sub IniciaProcesso()

        If Empty(maxCFG.CFIPLSCTR) OrElse Empty(maxCFG.CFIPLUCTR) Then
            MsgBox("Configuração para integração com Plom inválida.")
            Exit Sub
        End If

        oPL.TextBox1.Text = ""

        ' The Plom client receives the panel's log text box, which was cleared just above, so each
        ' start begins with an empty log.
        oPlom = New csCysaniaPlom(oPL.TextBox1)
        '
        oPlom.cEmail = maxCFG.CFIPLUCTR.Trim
        oPlom.cSenha = maxCFG.CFIPLSCTR.Trim
        tmPlom = New Timer
        bwPlom = New BackgroundWorker

        ' Five seconds between the end of one poll and the next tick, because each tick stops the
        ' timer and the worker's completion restarts it.
        tmPlom.Interval = 5000

        AddHandler tmPlom.Tick, AddressOf tm_Plom_Tick
        AddHandler bwPlom.DoWork, AddressOf bw_Plom_DoWork
        AddHandler bwPlom.RunWorkerCompleted, AddressOf bw_Plom_RunWorkerCompleted
        ' The panel button toggles between opening and closing the restaurant through
        ' btPlom_Click.
        AddHandler oPL.mxButton.Click, AddressOf btPlom_Click

        tmPlom.Start()

    End Sub

    ''' <summary>
    ''' Marks the panel as stopped and sends a notification. The persisted active flag is cleared
    ''' only when lGrava is True; the tick handler passes False so it keeps the flag as it is.
    ''' </summary>
    Public Sub EncerraProcesso(Optional ByVal lGrava As Boolean = False)

        If lGrava = True Then
            maxSTD.mxIntegraPlom_Ativo = False
        End If
        oPL.mxHeader = cHeader & " - " & "Parado"
        oPL.pnService.TitleStyle.ForeColor.Color = Drawing.Color.DarkRed
        maxUtility.EnviarNotificacao(cMsgAlerta, oPL.mxHeader)
    End Sub

    Private Sub tm_Plom_Tick(ByVal sender As Object, ByVal e As EventArgs)
        ' Stopping first keeps a second tick from calling RunWorkerAsync while the worker is busy.
        tmPlom.Stop()
        If maxSTD.mxIntegraPlom_Ativo = True Then
            sbMain.Text = "Processando dados ...."
            oPL.mxHeader = cHeader & " - " & "Ativo"
            oPL.pnService.TitleStyle.ForeColor.Color = Drawing.Color.Black
            ' Lets the header and status label repaint before the worker starts.
            Application.DoEvents()
            ' The log text box goes to the worker as its argument; DoWork passes it on to
            ' retornaToken and keeps it in edPlom.
            bwPlom.RunWorkerAsync(oPL.TextBox1)
            maxUtility.EnviarNotificacao(cMsgAlerta, oPL.mxHeader)
        Else
            ' With the flag off, the timer still restarts, so the flag is checked again every five
            ' seconds and polling resumes as soon as it turns True.
            EncerraProcesso(False)
            tmPlom.Start()
        End If
    End Sub

    ''' <summary>
    ''' Lazy connection used from the worker thread. A missing connection is created. One that is
    ''' disposed or flagged with mxErro is disposed, the thread waits three seconds, and a new MySql
    ''' connection is opened. Every access goes through this check, so a failed connection is
    ''' replaced at its next use.
    ''' </summary>
    Private ReadOnly Property mxConn As maxConexao
        Get
            Dim lMXConn As Boolean = False
            If oConn Is Nothing Then
                lMXConn = True
            ElseIf oConn.IsDisposed OrElse oConn.mxErro Then
                oConn.Dispose()
                oConn = Nothing
                lMXConn = True
                mxSleep(3000)
            End If
            If lMXConn Then
                oConn = New maxConexao(eConnection.MySql, "csPlomRouter")
            End If
            Return oConn
        End Get
    End Property

    ''' <summary>
    ''' Runs off the UI thread, so it works through the Plom client and the database and leaves the
    ''' panel to the completion handler. It does nothing when no token comes back.
    ''' </summary>
    Private Sub bw_Plom_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)

        oPlom.cToken = oPlom.retornaToken(e.Argument)
        '
        If Not Empty(oPlom.cToken) Then
            edPlom = e.Argument
            '
            Dim oPollings As New List(Of RetornoPolling)
            Dim dtPed As DataTable = Nothing
            '
            'Id dos eventos plom que serão buscados
            '1 - Plom Ativo
            '2 - Pedido solicitado
            '3 - Pedido confirmado pelo Plom
            '4 - Pedido cancelado pelo Plom
            oPollings = oPlom.retornaPolling(1)
            '
            If oPollings IsNot Nothing AndAlso oPollings.Count > 0 Then
                For i As Integer = 0 To oPollings.Count - 1
                    '
                    If {3, 2}.Contains(oPollings.Item(i).etapasId) Then
                        Dim oPedido As Pedido_Plom = oPlom.retornaPedido(oPollings.Item(i).pedidosId, 1)
                        If oPedido IsNot Nothing Then
                            ' Duplicate check: an order imported from Plom has origin 'P' and the
                            ' Plom order id in CFISEUPED. The id's quotes are doubled for the SQL
                            ' literal.
                            mxConn.ExecuteSQL("SELECT CFICODPED FROM MXPEDCFI WHERE CFIORIPED = 'P' AND CFISEUPED = '" & (oPedido.id & "").Replace("'", "''") & "'", dtPed)
                            If ContemDados(dtPed) Then
                                ' The order is already stored, so the event is only acknowledged.
                                ' This stops a repeated event from creating a second order.
                                oPlom.plomReconhecimento(oPollings.Item(i).id)
                            Else
                                ' The event is acknowledged only when the insert succeeds. A
                                ' failed insert leaves the event unacknowledged, and the duplicate
                                ' check above prevents a double insert if the event is seen again.
                                If InserirPedido(oPedido, cErro) Then
                                    ' Kept for the completion message. With several orders in one
                                    ' poll, only the last inserted id is reported.
                                    oPlom.nPedidoId = oPollings.Item(i).pedidosId
                                    oPlom.plomReconhecimento(oPollings.Item(i).id)
                                End If
                            End If
                        End If
                    Else
                        '
                        'Enviando um reconhecimento para 
                        'o plom para ele parar de enviar
                        oPlom.plomReconhecimento(oPollings.Item(i).id)
                        '
                    End If
                Next
            End If
            '
        End If

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after each poll. It logs any exception from DoWork and the received
    ''' order id, then resets nPedidoId so the next poll reports only its own orders.
    ''' </summary>
    Private Sub bw_Plom_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Error IsNot Nothing Then oPL.AddMsg(e.Error.Message, Nothing)

        If oPlom.nPedidoId <> 0 Then
            Dim cMsg As String = "Pedido recebido " & oPlom.nPedidoId.ToString
            oPL.AddMsg(cMsg, Nothing)
        End If

        oPlom.nPedidoId = 0
        sbMain.Text = ""
        Application.DoEvents()
        ' The only place that restarts polling after a worker run, whether or not the run failed.
        tmPlom.Start()
    End Sub

    ''' <summary>
    ''' Writes one Plom order inside a named transaction: customer or delivery address, email, order
    ''' header, then item lines. It returns False and plays the error sound if any step throws. The
    ''' order code is reserved before the transaction starts.
    ''' </summary>
    Private Function InserirPedido(ByVal pedido As Pedido_Plom, ByVal cErro As String) As Boolean

        Dim lInserir As Boolean = True
        Dim oPedWeb As New csCysaniaIfood(oPL.TextBox1)
        '
        Dim nPED_COD As Integer = BancoDados.maxNet.mxGetSeqCodigo("PED", , False, True, mxConn)
        Dim cPED_RECEBIMENTO As String = ""
        Dim cPED_TROCO As String = ""
        '
        Using oRep As New maxPrincipal.maxDataSetRepository(mxConn)
            With oRep
                Try
                    ' The table list names the tables this transaction covers: orders, items,
                    ' customers, emails and customer addresses.
                    mxConn.mxBeginTrans("Pedidos_Plom", {"PED", "ITE", "CLI", "EML", "CLE"})

                    Dim cCELULAR As String
                    Dim cCGC As String
                    Dim lInsereCliente As Boolean
                    '
                    cCELULAR = ""
                    cCGC = oPedWeb.ValorCampo(pedido.usuario.cpf).Trim
                    lInsereCliente = True
                    'TELEFONE
                    cCELULAR = oPedWeb.ValorCampo(pedido.usuario.telefones).Trim
                    If Empty(cCELULAR) Then
                        If pedido.usuario.contatos IsNot Nothing AndAlso pedido.usuario.contatos.Count > 0 Then
                            cCELULAR = oPedWeb.ValorCampo(pedido.usuario.contatos.Item(0).ddd & pedido.usuario.contatos.Item(0).numero).Trim
                        End If
                    End If
                    '
                    'CNPJ
                    cCGC = TiraMascara(cCGC).Replace(" ", "")
                    '+CNPJ
                    If cCGC <> "" AndAlso .MXCLICFI.mxSeek("CFICPICLI LIKE '%" & cCGC.Replace("'", "''") & "%'") Then
                        lInsereCliente = False
                        .MXCLECFI.mxAppend()
                        .MXCLECFI.mxReplace("CFINOMCLE", oPedWeb.ValorCampo(pedido.usuario.nome))
                        .MXCLECFI.mxReplace("CFIENDCLE", oPedWeb.ValorCampo(pedido.endereco.logradouro))
                        .MXCLECFI.mxReplace("CFINENCLE", oPedWeb.ValorCampo(pedido.endereco.numero))
                        .MXCLECFI.mxReplace("CFICPLCLE", oPedWeb.ValorCampo(pedido.endereco.complemento))
                        .MXCLECFI.mxReplace("CFIBAICLE", oPedWeb.ValorCampo(pedido.endereco.bairro))
                        .MXCLECFI.mxReplace("CFICIDCLE", oPedWeb.ValorCampo(pedido.endereco.cidade))
                        .MXCLECFI.mxReplace("CFIESTCLE", oPedWeb.ValorCampo(pedido.endereco.estado))
                        .MXCLECFI.mxReplace("CFICEPCLE", oPedWeb.ValorCampo(pedido.endereco.cep))
                        .MXCLECFI.mxReplace("CFITELCLE", "0" & cCELULAR)
                        .MXCLECFI.mxUnlock()
                    Else
                        ' New customer code from the table's sequence with 999999999999 as the
                        ' upper bound. The seek after mxUnlock moves the cursor back to this row
                        ' so the email and order below read its code.
                        Dim nCliCod As Integer = .MXCLICFI.codSequencia("CFICODCLI", 999999999999, True)
                        'CLI
                        .MXCLICFI.mxAppend()
                        .MXCLICFI.mxReplace("CFICODCLI", nCliCod)
                        .MXCLICFI.mxReplace("CFIFANCLI", "CONSUMIDOR")
                        .MXCLICFI.mxReplace("CFINOMCLI", oPedWeb.ValorCampo(pedido.usuario.nome))
                        .MXCLICFI.mxReplace("CFIEN1CLI", oPedWeb.ValorCampo(pedido.endereco.logradouro))
                        .MXCLICFI.mxReplace("CFINE1CLI", oPedWeb.ValorCampo(pedido.endereco.numero))
                        .MXCLICFI.mxReplace("CFICP1CLI", oPedWeb.ValorCampo(pedido.endereco.complemento))
                        .MXCLICFI.mxReplace("CFIBA1CLI", oPedWeb.ValorCampo(pedido.endereco.bairro))
                        .MXCLICFI.mxReplace("CFICI1CLI", oPedWeb.ValorCampo(pedido.endereco.cidade))
                        .MXCLICFI.mxReplace("CFIUF1CLI", oPedWeb.ValorCampo(pedido.endereco.estado))
                        .MXCLICFI.mxReplace("CFICE1CLI", oPedWeb.ValorCampo(pedido.endereco.cep))
                        .MXCLICFI.mxReplace("CFICPFCLF", oPedWeb.ValorCampo(pedido.usuario.cpf))
                        .MXCLICFI.mxReplace("CFICPICLI", cCGC)
                        .MXCLICFI.mxReplace("CFIFO1CLI", "0" & cCELULAR)
                        .MXCLICFI.mxUnlock()
                        .MXCLICFI.mxSeek(New Object() {"CFICODCLI"}, New Object() {nCliCod})
                    End If
                    Using piEml As New maxDefEmail(mxConn)
                        piEml.mxArq = "CLI"
                        piEml.mxCod = .MXCLICFI.mxFieldValue("CFICODCLI")
                        piEml.Grava(oPedWeb.ValorCampo(pedido.usuario.email))
                    End Using

                    cPED_RECEBIMENTO = cPED_RECEBIMENTO & oPedWeb.ValorCampo(pedido.formaPagamento.nome.Trim) & ","
                    'TROCO
                    If oPedWeb.ValorCampo(pedido.troco) <> "" AndAlso oPedWeb.ValorCampo(pedido.troco) <> "0" AndAlso oPedWeb.ValorCampo(pedido.troco) <> oPedWeb.ValorCampo(pedido.valor) AndAlso cPED_TROCO = "" Then
                        cPED_TROCO = cPED_TROCO & "Troco para R$ " & oPedWeb.ValorCampo(pedido.troco)
                    End If

                    If Empty(cPED_RECEBIMENTO) = False Then cPED_RECEBIMENTO = cPED_RECEBIMENTO.Substring(0, cPED_RECEBIMENTO.Length - 1)
                    'PED
                    .MXPEDCFI.mxAppend()
                    .MXPEDCFI.mxReplace("CFINLJPED", maxCFG.CFINLJCTR)
                    .MXPEDCFI.mxReplace("CFICODPED", nPED_COD)
                    ' entrada is split at the first space into a date part and a time part. A
                    ' value without a space makes index 1 throw, and the Catch turns that into a
                    ' failed insert.
                    .MXPEDCFI.mxReplace("CFIDTEPED", oPedWeb.ValorCampo(pedido.etapa.entrada.Split(" "c)(0)))
                    .MXPEDCFI.mxReplace("CFIHORPED", oPedWeb.ValorCampo(pedido.etapa.entrada.Split(" "c)(1)))
                    ' A newly created customer is linked by its code. When an existing customer
                    ' was matched by document, the order gets customer code 1 and carries the name
                    ' and address in its own fields.
                    If lInsereCliente Then
                        .MXPEDCFI.mxReplace("CFICLIPED", .MXCLICFI.mxFieldValue("CFICODCLI"))
                    Else
                        .MXPEDCFI.mxReplace("CFICLIPED", 1)
                    End If
                    ' The short name is the first 15 characters of the customer name, in upper
                    ' case.
                    .MXPEDCFI.mxReplace("CFIFANPED", maxStr.Subs(oPedWeb.ValorCampo(pedido.usuario.nome), 1, 15).ToUpper)
                    .MXPEDCFI.mxReplace("CFINCLPED", oPedWeb.ValorCampo(pedido.usuario.nome))
                    .MXPEDCFI.mxReplace("CFIENDPED", oPedWeb.ValorCampo(pedido.endereco.logradouro))
                    .MXPEDCFI.mxReplace("CFINENPED", oPedWeb.ValorCampo(pedido.endereco.numero))
                    .MXPEDCFI.mxReplace("CFICPLPED", oPedWeb.ValorCampo(pedido.endereco.complemento))
                    .MXPEDCFI.mxReplace("CFIBAIPED", oPedWeb.ValorCampo(pedido.endereco.bairro))
                    .MXPEDCFI.mxReplace("CFICIDPED", oPedWeb.ValorCampo(pedido.endereco.cidade))
                    .MXPEDCFI.mxReplace("CFIESTPED", oPedWeb.ValorCampo(pedido.endereco.estado))
                    .MXPEDCFI.mxReplace("CFICEPPED", oPedWeb.ValorCampo(pedido.endereco.cep))
                    .MXPEDCFI.mxReplace("CFIFREPED", oPedWeb.ValorCampo(pedido.taxaEntrega))
                    .MXPEDCFI.mxReplace("CFICPFPED", oPedWeb.ValorCampo(pedido.usuario.cpf))
                    .MXPEDCFI.mxReplace("CFICPIPED", oPedWeb.ValorCampo(pedido.usuario.cpf))
                    .MXPEDCFI.mxReplace("CFIFONPED", "0" & cCELULAR)
                    .MXPEDCFI.mxReplace("CFITPVPED", "4")
                    .MXPEDCFI.mxReplace("CFISEUPED", oPedWeb.ValorCampo(pedido.id))
                    .MXPEDCFI.mxReplace("CFISTAPED", "Orçam")
                    ' Origin 'P' and CFISEUPED, set two lines up, are the pair the duplicate check
                    ' in DoWork searches for.
                    .MXPEDCFI.mxReplace("CFIORIPED", "P")
                    If pedido.valorVoucher > 0 Then .MXPEDCFI.mxReplace("CFIDSCPED", oPedWeb.ValorCampo(pedido.valorVoucher))
                    ' Total equals value minus voucher plus delivery fee. For example, 40 − 5 + 7
                    ' gives 42.
                    .MXPEDCFI.mxReplace("CFIVALPED", CDbl(oPedWeb.ValorCampo(pedido.valor)) - CDbl(oPedWeb.ValorCampo(pedido.valorVoucher)) + CDbl(oPedWeb.ValorCampo(pedido.taxaEntrega)))
                    If Empty(cPED_TROCO) Then
                        ' With no change note, the payment name is stored and " - PLOM ONLINE" is
                        ' appended when the payment type is "Online".
                        .MXPEDCFI.mxReplace("CFIFPDPED", cPED_RECEBIMENTO & If(pedido.formaPagamento.tipo.nome = "Online", " - PLOM ONLINE", ""))
                    Else
                        .MXPEDCFI.mxReplace("CFIFPDPED", cPED_TROCO)
                    End If
                    .MXPEDCFI.mxUnlock()
                    'ITE
                    Dim cnomeitem As String = ""
                    ' Running line number for the order's items. Each written line, main or
                    ' additional, takes the next value.
                    Dim nITECod As Integer = 1
                    Dim oInsertITE As New maxOperacoesComerciais.TInsertITE
                    '
                    For i As Integer = 0 To pedido.produtos.Count - 1
                        Dim drLis As DataRow = Nothing
                        ' A product without a reference, or whose reformatted code is not in
                        ' MXLISCFI, falls back to the generic code "99.99.999" and keeps the Plom
                        ' product name.
                        Dim cPO1_CODLIS As String = oPedWeb.ValorCampo(pedido.produtos.Item(i).referencia).Replace(".", "")
                        If Empty(cPO1_CODLIS) Then
                            cPO1_CODLIS = "99.99.999"
                            cnomeitem = oPedWeb.ValorCampo(pedido.produtos.Item(i).nome).Trim
                        Else
                            ' This expects seven digits after the dots are removed. For example,
                            ' "0102003" becomes "01.02.003". A shorter one is not found.
                            cPO1_CODLIS = Left(cPO1_CODLIS, 2) & "." & Mid(cPO1_CODLIS, 3, 2) & "." & Right(cPO1_CODLIS, 3)
                            mxConn.ExecuteSQL(String.Format("SELECT CFIDESLIS FROM MXLISCFI WHERE CFICODLIS = '{0}' LIMIT 1", cPO1_CODLIS.Replace("'", "''")), drLis)
                            If ContemDados(drLis) Then
                                cnomeitem = drLis.Item("CFIDESLIS").ToString.Trim
                            Else
                                cPO1_CODLIS = "99.99.999"
                                cnomeitem = oPedWeb.ValorCampo(pedido.produtos.Item(i).nome).Trim
                            End If
                        End If
                        '
                        Dim cObservacao As String = ""
                        ' Starts from the product's own price. Complements without a reference add
                        ' to it below.
                        Dim nPreco As Double = oPedWeb.ValorCampo(pedido.produtos.Item(i).preco)
                        '
                        If pedido.produtos.Item(i).complementos IsNot Nothing Then
                            Dim cDescricaoItem As String = ""
                            Dim nQuantidadeItem As Integer = 0
                            Dim aItensAdicionais As New List(Of Object())
                            ' Complements with a reference become separate additional lines. Their
                            ' numbers are taken before the main line is written, so two such
                            ' complements get 1 and 2 and the main line gets 3. Their codes are
                            ' reformatted only when exactly seven digits remain.
                            For iC As Integer = 0 To pedido.produtos.Item(i).complementos.Count - 1
                                Dim cCodigoItem As String = oPedWeb.ValorCampo(pedido.produtos.Item(i).complementos.Item(iC).referencia)
                                If Not Empty(cCodigoItem) Then
                                    cCodigoItem = cCodigoItem.Replace(".", "")
                                    If cCodigoItem.Length = 7 Then
                                        cCodigoItem = Left(cCodigoItem, 2) & "." & cCodigoItem.Substring(2, 2) & "." & Right(cCodigoItem, 3)
                                    End If
                                    '
                                    mxConn.ExecuteSQL(String.Format("SELECT CFIDESLIS FROM MXLISCFI WHERE CFICODLIS = '{0}' LIMIT 1", cCodigoItem.Replace("'", "''")), drLis)
                                    '
                                    If ContemDados(drLis) Then
                                        cDescricaoItem = drLis.Item("CFIDESLIS").ToString.Trim
                                    Else
                                        cCodigoItem = "99.99.999"
                                        cDescricaoItem = oPedWeb.ValorCampo(pedido.produtos.Item(i).complementos.Item(iC).nome).Trim
                                        ' For an unknown complement under a zero-price product,
                                        ' the description becomes the product name plus the
                                        ' complement name with that product name removed, so the
                                        ' name does not appear twice.
                                        If oPedWeb.ValorCampo(pedido.produtos.Item(i).preco) = 0 Then
                                            cDescricaoItem = cnomeitem & " " & cDescricaoItem.Replace(cnomeitem, "")
                                        End If
                                    End If

                                    ' The additional quantity is the complement quantity times the
                                    ' product quantity, for example 2 × 3 gives 6.
                                    nQuantidadeItem = oPedWeb.ValorCampo(pedido.produtos.Item(i).complementos.Item(iC).quantidade) * oPedWeb.ValorCampo(pedido.produtos.Item(i).quantidade)

                                    aItensAdicionais.Add(New Object() {nPED_COD, cCodigoItem, oPedWeb.ValorCampo(pedido.produtos.Item(i).complementos.Item(iC).preco), "*** Adicional ***", cDescricaoItem, nQuantidadeItem, nITECod})
                                    nITECod += 1
                                Else
                                    'item complemento
                                    cObservacao = cObservacao & " " & oPedWeb.ValorCampo(pedido.produtos.Item(i).complementos.Item(iC).quantidade).ToString & " " & oPedWeb.ValorCampo(pedido.produtos.Item(i).complementos.Item(iC).nome) & ","
                                    ' A complement without a reference is written only as text in
                                    ' the observation, and its price times its quantity is added
                                    ' to the main price, for example 20 + 1.5 × 2 gives 23.
                                    nPreco = nPreco + oPedWeb.ValorCampo(pedido.produtos.Item(i).complementos.Item(iC).preco * pedido.produtos.Item(i).complementos.Item(iC).quantidade)
                                End If
                            Next
                            '
                            If nPreco > 0 Then 'se 0 principal enviar adicional
                                'Item principal
                                cObservacao = cObservacao & oPedWeb.ValorCampo(pedido.produtos.Item(i).observacao).Trim
                                oInsertITE.GravaItemDownload(oRep, nPED_COD, cPO1_CODLIS, nPreco, cObservacao, cnomeitem, oPedWeb.ValorCampo(pedido.produtos.Item(i).quantidade), nITECod)
                                nITECod += 1
                            End If

                            ' Additional lines are written after the main line, using the values
                            ' stored in the same order as GravaItemDownload's parameters.
                            If aItensAdicionais.Count > 0 Then
                                'Itens adicionais
                                For Each itemAdicional As Object() In aItensAdicionais
                                    'GRAVO ITE
                                    oInsertITE.GravaItemDownload(oRep, itemAdicional(0), itemAdicional(1), itemAdicional(2), itemAdicional(3), itemAdicional(4), itemAdicional(5), itemAdicional(6))
                                Next
                            End If
                        Else
                            'Item principal
                            If nPreco > 0 Then
                                cObservacao = cObservacao & oPedWeb.ValorCampo(pedido.produtos.Item(i).observacao).Trim
                                oInsertITE.GravaItemDownload(oRep, nPED_COD, cPO1_CODLIS, nPreco, cObservacao, cnomeitem, oPedWeb.ValorCampo(pedido.produtos.Item(i).quantidade), nITECod)
                                nITECod += 1
                            End If
                        End If
                    Next
                Catch Ex As Exception
                    ' The error is recorded on the connection and flagged to be sent by email. The
                    ' cErro assigned here is only the local parameter.
                    mxConn.mxSendError = BancoDados.maxConexao.eSendError.sendEmail
                    mxConn.mxSetErro(Ex)
                    cErro = "Falha na confirmação do pedido."
                    lInserir = False
                Finally
                    ' The transaction opened under the same name is ended on both the success and
                    ' the failure path.
                    mxConn.mxEndTrans("Pedidos_Plom")
                End Try
            End With
        End Using

        If Not lInserir Then
            My.Computer.Audio.Play(My.Resources.erro, AudioPlayMode.Background)
        End If

        Return lInserir

    End Function

    ''' <summary>
    ''' Refuses to act when the client's credentials are empty. Otherwise the button caption decides
    ''' the action: "Abrir restaurante" opens and any other caption closes.
    ''' </summary>
    Private Sub btPlom_Click(sender As Object, e As EventArgs)
        If Empty(oPlom.cEmail) OrElse Empty(oPlom.cSenha) Then
            MsgBox("Configuração para integração com Plom inválida.")
            Exit Sub
        End If
        If oPL.mxButton.Text = "Abrir restaurante" Then
            AbrirRestaurante()
        Else
            FecharRestaurante()
        End If
    End Sub

    ''' <summary>
    ''' Clears the panel grid, flips the caption to the close action and restarts the timer. The
    ''' tick still requires the persisted active flag before polling.
    ''' </summary>
    Private Sub AbrirRestaurante()

        oPL.mxGrid.Rows.Clear()
        oPL.mxHeader = cHeader & " - Ativo"
        oPL.mxButton.Text = "Fechar restaurante"
        tmPlom.Start()
    End Sub

    ''' <summary>
    ''' Stops the timer and shows the stopped header. The persisted active flag is not changed here.
    ''' </summary>
    Private Sub FecharRestaurante()

        oPL.mxButton.Text = "Abrir restaurante"
        oPL.mxHeader = cHeader & " - Parado"
        oPL.pnService.TitleStyle.ForeColor.Color = Drawing.Color.DarkRed
        tmPlom.Stop()

    End Sub

End Class
