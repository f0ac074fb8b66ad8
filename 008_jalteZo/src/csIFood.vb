' Polls the delivery platform for order events every 30 seconds and turns them into local records.
' Placed orders become a client, an order header and its item lines, and cancelled orders change
' the stored order's status. Each timer tick stops the timer and starts a BackgroundWorker. Its
' DoWork gets a token, reads events, handles each one by its code and sends back acknowledgements,
' and RunWorkerCompleted reports the outcomes gathered in aOperacoes and restarts the timer, so
' only one poll runs at a time. IniciaProcesso creates the timer, the worker and the platform
' client and wires every handler, so it must run before anything else here is used. The toolbar
' button then opens or closes the store through a second, short-lived worker.
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Imports maxLib
Imports maxLib.csCysaniaIfood
Imports maxUtilitarios
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.Utilitarios
Imports maxUtilitarios.Extensoes

Public Class csIFood
    ''' <summary>
    ''' Message text passed to EnviarNotificacao on each poll and by EncerraProcesso.
    ''' </summary>
    Dim cMsgAlerta As String = "Processo 'Download ifood'"
    Dim cHeader As String = "IFood router"
    ''' <summary>
    ''' Chooses how clients are matched. When True, the tax-ID field is the key and the phone text
    ''' is split into two parts. When False, phone numbers are the key and the e-mail is stored.
    ''' Nothing in this class assigns it.
    ''' </summary>
    Dim lLeiPrivacidadeDados As Boolean = True

    Dim lPararTeste As Boolean

    Dim _oConnIFood As BancoDados.maxConexao
    ''' <summary>
    ''' Returns the cached connection and builds a new one when none exists or when the old one is
    ''' disposed or reports mxErro. In that case it disposes the old one and calls mxSleep(3000)
    ''' before reconnecting. The check runs on every read, not once per operation.
    ''' </summary>
    Private ReadOnly Property mxConnIFood As BancoDados.maxConexao
        Get
            Dim lRet As Boolean = False
            If _oConnIFood Is Nothing Then
                lRet = True
            ElseIf _oConnIFood.IsDisposed OrElse _oConnIFood.mxErro Then
                _oConnIFood.Dispose()
                _oConnIFood = Nothing
                lRet = True
                mxSleep(3000)
            End If

            If lRet Then
                _oConnIFood = New BancoDados.maxConexao(BancoDados.eConnection.Default, "csIFoodRouter")
            End If
            Return _oConnIFood
        End Get
    End Property

    Dim oIfood As csCysaniaIfood
    ''' <summary>
    ''' The last order fetched by the worker. RunWorkerCompleted treats a non-Nothing value as the
    ''' sign that orders were processed, then clears it.
    ''' </summary>
    Private pedido_IFood As Pedido_V2
    ''' <summary>
    ''' Filled ByRef by ifood_InserirPedido_V2 when an insert fails. It is sent with the rejection,
    ''' kept in aOperacoes and reset after each cycle.
    ''' </summary>
    Dim cErro As String = ""

    ''' <summary>
    ''' Each entry is {shortReference, "Aceito" or "Erro", order} plus the error text for "Erro".
    ''' The list is rebuilt on each poll that returns a non-Nothing event list.
    ''' </summary>
    Dim aOperacoes As List(Of Object())

    Dim bwIFood As BackgroundWorker
    Dim tmIFood As Timer
    ''' <summary>
    ''' tmIFood is created in IniciaProcesso, so this value only means something after that call.
    ''' </summary>
    Public ReadOnly Property mxEnabled As Boolean
        Get
            Return tmIFood.Enabled
        End Get
    End Property
    Dim oIF As csPanelService
    Dim sbMain As ToolStripStatusLabel
    Dim dtIF As DataTable

    ''' <summary>
    ''' Builds the service panel, docks it into Owner and sets the service button caption from the
    ''' stored active flag. Polling does not start here.
    ''' </summary>
    Public Sub New(Owner As Control)
        Owner.Margin = New Padding(10, 10, 0, 0)

        oIF = New csPanelService
        sbMain = oIF.ToolStripStatusLabel1
        With oIF
            .Dock = DockStyle.Fill
            .mxHeader = "IFood Router"
            .mxToolBarVisible = True
            .btConfig.Visible = False

            If Configuracoes.maxSTD.mxIntegraIFood_Ativo Then
                .btService.Text = "Parar"
            Else
                .btService.Text = "Ativar"
            End If
        End With

        Utilitarios.maxUtility.TimerAlerta("IFoodDownload")
        Owner.Controls.Add(oIF)

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. With no token it leaves early, and RunWorkerCompleted still
    ''' restarts the timer, so the next tick tries again.
    ''' </summary>
    Private Sub bw_IFood_DoWork(sender As Object, e As DoWorkEventArgs)

        Dim oTok As Token = oIfood.retornaToken

        If oTok Is Nothing Then
            oIF.AddMsg("Não autorizado.")
            Exit Sub
        End If

        oIfood.AcessToken = oIfood.retornaToken.access_token

        Dim obj As csCysaniaIfood

        Dim oEvent As New List(Of Evento)
        Dim oConfirm As New List(Of Confirmacao)
        obj = oIfood
        ' When the event list is Nothing, nothing is handled or acknowledged on this poll.
        oEvent = oIfood.retornaEventos

        If oEvent IsNot Nothing Then
            aOperacoes = New List(Of Object())
            ' The events handled so far are acknowledged even when a later one throws, so an
            ' order already inserted is not taken again at the next poll.
            Try
                For i As Integer = 0 To oEvent.Count - 1
                    ' A CANCELLED event is acknowledged only when the local cancel succeeds, so a
                    ' failed cancel stays unacknowledged. INTEGRATED and CONFIRMED events only log
                    ' progress. Codes not listed are acknowledged without any other action.
                    If oEvent(i).code.Equals("CANCELLED") Then
                        pedido_IFood = obj.retornaPedido(oEvent(i).correlationId)
                        If ifood_CancelarPedido(pedido_IFood) Then
                            oConfirm.Add(New Confirmacao With {.id = oEvent(i).id.ToString})
                            bwIFood.ReportProgress(1, pedido_IFood.shortReference.ToString & " CANCELADO")
                        End If

                    ElseIf oEvent(i).code.Equals("INTEGRATED") Then
                        pedido_IFood = obj.retornaPedido(oEvent(i).correlationId)
                        oConfirm.Add(New Confirmacao With {.id = oEvent(i).id.ToString})
                        bwIFood.ReportProgress(1, pedido_IFood.shortReference.ToString & " integrado")

                    ElseIf oEvent(i).code.Equals("PLACED") Then
                        pedido_IFood = obj.retornaPedido(oEvent(i).correlationId)
                        ' A successful insert confirms integration with the platform and is
                        ' recorded as "Aceito". A failure sends a rejection carrying cErro. The
                        ' event is acknowledged in both cases, so the order is not fetched again.
                        If ifood_InserirPedido_V2(pedido_IFood, cErro) Then
                            obj.ifoodConfirmaIntegracao(pedido_IFood.reference)
                            aOperacoes.Add(New Object() {pedido_IFood.shortReference, "Aceito", pedido_IFood})
                        Else
                            obj.ifoodPedidoRejeitado(pedido_IFood.reference, cErro)
                            aOperacoes.Add(New Object() {pedido_IFood.shortReference, "Erro", pedido_IFood, cErro})
                        End If

                        oConfirm.Add(New Confirmacao With {.id = oEvent(i).id.ToString})

                    ElseIf oEvent(i).code.Equals("CONFIRMED") Then
                        pedido_IFood = obj.retornaPedido(oEvent(i).correlationId)
                        oConfirm.Add(New Confirmacao With {.id = oEvent(i).id.ToString})
                        bwIFood.ReportProgress(1, pedido_IFood.shortReference.ToString & " confirmado")

                    Else
                        oConfirm.Add(New Confirmacao With {.id = oEvent(i).id.ToString})
                    End If

                Next
            Finally
                ' The acknowledgement call is skipped when nothing was handled.
                If oConfirm.Count > 0 Then
                    obj.enviaConfirmacao(oConfirm)
                End If
            End Try

        End If
        obj = Nothing

    End Sub
    ''' <summary>
    ''' Finds the local order whose CFISEUPED equals the platform reference and sets its status to
    ''' "Cance" inside a transaction. When no order matches, it returns True without changing
    ''' anything, so the event is still acknowledged. Only an exception during the update returns
    ''' False. The Finally block ends the transaction on both paths.
    ''' </summary>
    Private Function ifood_CancelarPedido(pedido As Pedido_V2) As Boolean
        Dim lRet As Boolean = True

        Using dt As New BancoDados.maxDataSet(mxConnIFood, BancoDados.eConnection.Default, "PED")
            If dt.mxSeek(New Object() {"CFISEUPED"}, New Object() {pedido.reference}) Then
                Try
                    mxConnIFood.mxBeginTrans("Pedidos_IFood", New String() {"PED"})
                    dt.mxRecLock()
                    dt.mxReplace("CFISTAPED", "Cance")
                    dt.mxUnlock()
                Catch ex As Exception
                    mxConnIFood.mxSetErro(ex)
                    lRet = False
                Finally
                    mxConnIFood.mxEndTrans("Pedidos_IFood")
                End Try
            End If
        End Using

        Return lRet
    End Function

    ''' <summary>
    ''' Writes one placed order as a client, an order header and item rows, all inside one
    ''' transaction over PED, ITE, CLI and EML. It returns False and sets cErro when anything
    ''' throws. The transaction is ended in Finally either way, and a sound plays on failure.
    ''' </summary>
    Private Function ifood_InserirPedido_V2(pedido As Pedido_V2, Optional ByRef cErro As String = "") As Boolean
        Dim lRet As Boolean = True
        Dim oIF As New csCysaniaIfood(Me.oIF.TextBox1)
        Dim cFormas As String = ""
        Dim cOBSPagto As String = ""

        ' The order number is taken before the transaction starts. It is used for the header and
        ' for every item row.
        Dim nNum As Integer = BancoDados.maxNet.mxGetSeqCodigo("PED", , , , Me.mxConnIFood)
        Dim VAL As Decimal = 0
        Dim FRE As Decimal = 0
        Dim DESTOT As Decimal = 0
        Dim MER_DESCIFOOD_DOC As Decimal = 0
        Dim DESCIFOOD_DOC As Decimal = 0
        Dim MER_DESCASSOC As Decimal = 0
        Dim DESCIFOOD_ITE As Decimal = 0
        Dim MER_DESCIFOOD_ITE As Decimal = 0

        Using oDb As New maxPrincipal.maxDataSetRepository(Me.mxConnIFood)
            Try
                mxConnIFood.mxBeginTrans("Pedidos_IFood", New String() {"PED", "ITE", "CLI", "EML"})
                Dim cDDI_IFOOD As String = ""
                Dim cFone As String = oIF.ValorCampo(pedido.customer.taxPayerIdentificationNumber).Trim
                Dim cExtCli As String = ""
                If lLeiPrivacidadeDados Then
                    cFone = TiraMascara(oIF.ValorCampo(pedido.customer.taxPayerIdentificationNumber)).Replace(" ", "")
                    ' Quotes are doubled before the value goes into the LIKE filter. The second
                    ' condition makes an empty value match no rows, so an order without that
                    ' number always creates a new client.
                    oDb.MXCLICFI.mxSeek("CFICPICLI LIKE '%<CGC>%' AND '<CGC>' <> ''".Replace("<CGC>", cFone.Replace("'", "''")))
                    ' ifood traz informação estruturada assim -> "telefone:extensão"
                    Dim cFoneAUX As String = TiraMascara(oIF.ValorCampo(pedido.customer.phone)).Replace(" ", "").Replace("ID", "")
                    ' Example: after masks, spaces and "ID" are removed, "12345678:9012" gives
                    ' cDDI_IFOOD "12345678" and cExtCli "9012". Without a colon, both stay empty.
                    If cFoneAUX.ToUpper.Contains(":") Then
                        cDDI_IFOOD = cFoneAUX.Split(":")(0)
                        cExtCli = cFoneAUX.Split(":")(1)
                    End If
                Else
                    ' The phone text is split on "-" and the second part is taken. A phone with no
                    ' "-" throws, which the Catch below turns into a rejected order.
                    cDDI_IFOOD = oIF.ValorCampo(pedido.customer.phone).Split("-")(1).Trim
                    oDb.MXCLICFI.mxSeek("CFIFO1CLI LIKE '%<TELEFONE>%' OR CFIFO2CLI LIKE '%<TELEFONE>%' OR CFICELCLI LIKE '%<TELEFONE>%'".Replace("<TELEFONE>", cDDI_IFOOD.Replace("'", "''")))
                End If

                ' With no match, a new client is appended under the next code. It is then sought
                ' again by that code so MXCLICFI points at the new row when CFICODCLI is read for
                ' the header. An existing client gets its name and address refreshed, but its
                ' tax-ID field is left unchanged.
                If oDb.MXCLICFI.mxEof Then
                    Dim nCodCli As Integer = oDb.MXCLICFI.codSequencia("CFICODCLI")
                    oDb.MXCLICFI.mxAppend()
                    oDb.MXCLICFI.mxReplace("CFICODCLI", nCodCli)
                    oDb.MXCLICFI.mxReplace("CFIFANCLI", "CONSUMIDOR")
                    oDb.MXCLICFI.mxReplace("CFINOMCLI", oIF.ValorCampo(pedido.customer.name))
                    oDb.MXCLICFI.mxReplace("CFIEN1CLI", oIF.ValorCampo(pedido.deliveryAddress.streetName))
                    oDb.MXCLICFI.mxReplace("CFINE1CLI", oIF.ValorCampo(pedido.deliveryAddress.streetNumber))
                    oDb.MXCLICFI.mxReplace("CFICP1CLI", oIF.ValorCampo(pedido.deliveryAddress.complement))
                    oDb.MXCLICFI.mxReplace("CFIBA1CLI", oIF.ValorCampo(pedido.deliveryAddress.neighborhood))
                    oDb.MXCLICFI.mxReplace("CFICI1CLI", oIF.ValorCampo(pedido.deliveryAddress.city))
                    oDb.MXCLICFI.mxReplace("CFIUF1CLI", oIF.ValorCampo(pedido.deliveryAddress.state))
                    oDb.MXCLICFI.mxReplace("CFICE1CLI", oIF.ValorCampo(pedido.deliveryAddress.postalCode))
                    oDb.MXCLICFI.mxReplace("CFICPFCLF", oIF.ValorCampo(pedido.customer.taxPayerIdentificationNumber))
                    oDb.MXCLICFI.mxReplace("CFICPICLI", cFone)
                    oDb.MXCLICFI.mxReplace("CFIPR1CLI", oIF.ValorCampo(pedido.deliveryAddress.reference))

                    If Not lLeiPrivacidadeDados Then oDb.MXCLICFI.mxReplace("CFIFO1CLI", "0" & cDDI_IFOOD)

                    oDb.MXCLICFI.mxUnlock()

                    oDb.MXCLICFI.mxSeek(New Object() {"CFICODCLI"}, New Object() {nCodCli})

                Else
                    oDb.MXCLICFI.mxRecLock()
                    oDb.MXCLICFI.mxReplace("CFINOMCLI", oIF.ValorCampo(pedido.customer.name))
                    oDb.MXCLICFI.mxReplace("CFIEN1CLI", oIF.ValorCampo(pedido.deliveryAddress.streetName))
                    oDb.MXCLICFI.mxReplace("CFINE1CLI", oIF.ValorCampo(pedido.deliveryAddress.streetNumber))
                    oDb.MXCLICFI.mxReplace("CFICP1CLI", oIF.ValorCampo(pedido.deliveryAddress.complement))
                    oDb.MXCLICFI.mxReplace("CFIBA1CLI", oIF.ValorCampo(pedido.deliveryAddress.neighborhood))
                    oDb.MXCLICFI.mxReplace("CFICI1CLI", oIF.ValorCampo(pedido.deliveryAddress.city))
                    oDb.MXCLICFI.mxReplace("CFIUF1CLI", oIF.ValorCampo(pedido.deliveryAddress.state))
                    oDb.MXCLICFI.mxReplace("CFICE1CLI", oIF.ValorCampo(pedido.deliveryAddress.postalCode))
                    oDb.MXCLICFI.mxReplace("CFIPR1CLI", oIF.ValorCampo(pedido.deliveryAddress.reference))

                    If Not lLeiPrivacidadeDados Then oDb.MXCLICFI.mxReplace("CFIFO1CLI", "0" & cDDI_IFOOD)

                    oDb.MXCLICFI.mxUnlock()

                End If

                ' The e-mail is stored only when matching is done by phone.
                If Not lLeiPrivacidadeDados Then
                    Using oEml As New maxDefEmail(mxConnIFood)
                        oEml.mxArq = "CLI"
                        oEml.mxCod = oDb.MXCLICFI.mxFieldValue("CFICODCLI")
                        oEml.Grava(oIF.ValorCampo(pedido.customer.email), "PRI")
                    End Using
                End If

                ' Builds a comma list of payment names. Only the first payment whose change-for
                ' value is non-empty, non-zero and different from its value writes a change note.
                ' Example: value 42 with change for 50 gives "Troco para R$ 50".
                Dim oPagto As payments
                For i As Integer = 0 To pedido.payments.Count - 1
                    oPagto = pedido.payments(i)
                    cFormas &= oIF.ValorCampo(oPagto.name.Trim) & ","

                    If oIF.ValorCampo(oPagto.changeFor) <> "" AndAlso oIF.ValorCampo(oPagto.changeFor) <> "0" AndAlso oIF.ValorCampo(oPagto.changeFor) <> oIF.ValorCampo(oPagto.value) AndAlso
                        cOBSPagto = "" Then
                        cOBSPagto &= "Troco para R$ " & oIF.ValorCampo(oPagto.changeFor)
                    End If
                Next

                ' Removes the trailing comma, so "A,B," becomes "A,B".
                If Not maxValid.Empty(cFormas) Then
                    cFormas = cFormas.Substring(0, cFormas.Length - 1)
                End If

                Dim oBenefit As benefits
                If pedido.benefits IsNot Nothing Then
                    For i As Integer = 0 To pedido.benefits.Count - 1
                        oBenefit = pedido.benefits(i)
                        ' MER_DESCASSOC collects both shares of a CART benefit, taken off the total
                        ' below. The ITEM shares are taken off the subtotal and the DELIVERY_FEE
                        ' shares off the fee.
                        If oBenefit.target = "CART" Then
                            MER_DESCASSOC += CType(oIF.ValorCampo(oBenefit.sponsorshipValues.IFOOD), Decimal)
                            MER_DESCASSOC += CType(oIF.ValorCampo(oBenefit.sponsorshipValues.MERCHANT), Decimal)

                        ElseIf oBenefit.target = "ITEM" Then
                            DESCIFOOD_ITE += CType(oBenefit.sponsorshipValues.IFOOD, Decimal)
                            MER_DESCIFOOD_ITE += CType(oBenefit.sponsorshipValues.MERCHANT, Decimal)

                        ElseIf oBenefit.target = "DELIVERY_FEE" Then
                            DESCIFOOD_DOC += CType(oBenefit.sponsorshipValues.IFOOD, Decimal)
                            MER_DESCIFOOD_DOC += CType(oBenefit.sponsorshipValues.MERCHANT, Decimal)
                        End If
                        ' Every benefit adds both sponsor shares to DESTOT, the order's discount,
                        ' whatever its target, including targets not matched above.
                        DESTOT += CType(oBenefit.sponsorshipValues.MERCHANT, Decimal) + CType(oBenefit.sponsorshipValues.IFOOD, Decimal)
                    Next
                End If

                VAL = oIF.ValorCampo(pedido.totalPrice)
                Dim TIT_VAL As Decimal = oIF.ValorCampo(pedido.subTotal)
                FRE = oIF.ValorCampo(pedido.deliveryFee)

                ' The stored total is rebuilt from subtotal, fee and benefits, so the totalPrice
                ' read above is overwritten. Example: subtotal 50, fee 8 and one ITEM benefit of 2
                ' from the platform and 3 from the merchant give VAL_IFOOD 45, FRE 8, DESTOT 5 and
                ' VAL 53.
                Dim VAL_IFOOD As Decimal = TIT_VAL - (DESCIFOOD_ITE + MER_DESCIFOOD_ITE)
                ' The fee is stored net of DELIVERY_FEE benefits. Example: fee 8 with a
                ' platform-paid DELIVERY_FEE benefit of 8 gives FRE 0, while DESTOT still grows by
                ' 8. A CART benefit of 5 on subtotal 50 and fee 8 gives VAL 53.
                FRE = FRE - (DESCIFOOD_DOC + MER_DESCIFOOD_DOC)

                VAL = (VAL_IFOOD + FRE - MER_DESCASSOC)

                Dim _dia As DateTime = DateAdd(DateInterval.Hour, -2, pedido.createdAt)

                ' The date and time written are the current local clock, not the order's creation
                ' time. CFISEUPED keeps the platform reference that ifood_CancelarPedido later
                ' searches.
                oDb.MXPEDCFI.mxAppend()
                oDb.MXPEDCFI.mxReplace("CFINLJPED", Configuracoes.maxCFG.CFINLJCTR)
                oDb.MXPEDCFI.mxReplace("CFICODPED", nNum)
                oDb.MXPEDCFI.mxReplace("CFIDTEPED", oIF.ValorCampo(Now.Date.ToShortDateString))
                oDb.MXPEDCFI.mxReplace("CFIHORPED", oIF.ValorCampo(Now.ToShortTimeString))
                oDb.MXPEDCFI.mxReplace("CFICLIPED", oDb.MXCLICFI.mxFieldValue("CFICODCLI"))
                oDb.MXPEDCFI.mxReplace("CFIFANPED", "CONSUMIDOR")
                oDb.MXPEDCFI.mxReplace("CFINCLPED", oIF.ValorCampo(pedido.customer.name))
                oDb.MXPEDCFI.mxReplace("CFIENDPED", oIF.ValorCampo(pedido.deliveryAddress.streetName))
                oDb.MXPEDCFI.mxReplace("CFINENPED", oIF.ValorCampo(pedido.deliveryAddress.streetNumber))
                oDb.MXPEDCFI.mxReplace("CFICPLPED", oIF.ValorCampo(pedido.deliveryAddress.complement))
                oDb.MXPEDCFI.mxReplace("CFIBAIPED", oIF.ValorCampo(pedido.deliveryAddress.neighborhood))
                oDb.MXPEDCFI.mxReplace("CFICIDPED", oIF.ValorCampo(pedido.deliveryAddress.city))
                oDb.MXPEDCFI.mxReplace("CFIESTPED", oIF.ValorCampo(pedido.deliveryAddress.state))
                oDb.MXPEDCFI.mxReplace("CFICEPPED", oIF.ValorCampo(pedido.deliveryAddress.postalCode))
                oDb.MXPEDCFI.mxReplace("CFICPFPED", oIF.ValorCampo(pedido.customer.taxPayerIdentificationNumber))
                oDb.MXPEDCFI.mxReplace("CFICPIPED", oIF.ValorCampo(pedido.customer.taxPayerIdentificationNumber))
                oDb.MXPEDCFI.mxReplace("CFIFONPED", cDDI_IFOOD)
                oDb.MXPEDCFI.mxReplace("CFITPVPED", "4")
                oDb.MXPEDCFI.mxReplace("CFISEUPED", oIF.ValorCampo(pedido.reference))
                oDb.MXPEDCFI.mxReplace("CFISTAPED", "Orçam")
                oDb.MXPEDCFI.mxReplace("CFIORIPED", "I")
                oDb.MXPEDCFI.mxReplace("CFIVALPED", VAL)
                oDb.MXPEDCFI.mxReplace("CFIFREPED", FRE)
                oDb.MXPEDCFI.mxReplace("CFIDSCPED", DESTOT)
                ' Under tax-ID matching, the auxiliary field holds the phone extension and the
                ' short reference, e.g. "9012 / 1234".
                If lLeiPrivacidadeDados Then oDb.MXPEDCFI.mxReplace("CFIAUXPED", cExtCli & " / " & oIF.ValorCampo(pedido.shortReference))

                ' A change note replaces the payment list. Otherwise the list is stored, with " -
                ' IFOOD ONLINE" added when any payment is prepaid.
                If maxValid.Empty(cOBSPagto) Then
                    Dim cPrep As String = ""
                    For i As Integer = 0 To pedido.payments.Count - 1
                        oPagto = pedido.payments(i)
                        If oPagto.prepaid Then
                            cPrep = " - IFOOD ONLINE"
                            Exit For
                        End If
                    Next

                    oDb.MXPEDCFI.mxReplace("CFIFPDPED", cFormas & cPrep)
                Else
                    oDb.MXPEDCFI.mxReplace("CFIFPDPED", cOBSPagto)
                End If
                oDb.MXPEDCFI.mxUnlock()

                Dim oItens As items
                Dim cDesOBS As String = ""
                Dim nSeq As Integer = 1
                ' nSeq starts at 1 and grows by one for each row written, add-ons included, so
                ' every row of this order gets its own sequence.
                Dim ITE As New maxLib.maxComercial.maxOperacoesComerciais.TInsertITE
                For i As Integer = 0 To pedido.items.Count - 1
                    Dim reader As DataRow = Nothing
                    oItens = pedido.items(i)
                    Dim cExt As String = oIF.ValorCampo(oItens.externalCode)
                    ' Both branches end with the same code. Each item is stored under its own name.
                    cDesOBS = oIF.ValorCampo(oItens.name).Trim
                    If cExt = "" Then

                        cExt = "99.99.999"

                    Else

                        cExt = "99.99.999"

                    End If

                    Dim cOBSItem = ""
                    ' Starting value for the parent row. Sub-items that are folded into the parent
                    ' add their totalPrice to it.
                    Dim Valor_Prod As Double = oIF.ValorCampo(oItens.price)
                    If Not oItens.subItems Is Nothing Then
                        Dim cDesOBS_Item As String = ""
                        Dim pqtd As Integer = 0
                        Dim coladd As New List(Of Object())
                        For ii As Integer = 0 To oItens.subItems.Count - 1
                            reader = Nothing
                            Dim cExtAdd = oIF.ValorCampo(oItens.subItems(ii).externalCode)


                            ' A sub-item with an external code or a positive price becomes its own
                            ' add-on row. Any other sub-item is folded into the parent: its name
                            ' goes into the observation and its totalPrice into the parent's
                            ' value.
                            If Not maxValid.Empty(cExtAdd) OrElse oIF.ValorCampo(oItens.subItems(ii).price) > 0 Then
                                If Not maxValid.Empty(cExtAdd) Then

                                    ' A seven-character code is reformatted before lookup, so
                                    ' "1234567" becomes "12.34.567". The description is then read
                                    ' from MXLISCFI.
                                    If cExtAdd.Length = 7 Then cExtAdd = Left(cExtAdd, 2) & "." & cExtAdd.Substring(2, 2) & "." & Right(cExtAdd, 3)
                                    mxConnIFood.ExecuteSQL(String.Format("SELECT CFIDESLIS FROM MXLISCFI WHERE CFICODLIS = '{0}' LIMIT 1", cExtAdd.Replace("'", "''")), reader)
                                End If
                                ' When there is no code or no catalog match, the generic code and
                                ' the sub-item name are used. When the parent price is 0, the
                                ' parent name is put in front and removed from the sub-item name.
                                ' Example: "Combo" and "Combo Burger" give "Combo  Burger".
                                If maxDataBase.ContemDados(reader) Then

                                    cDesOBS_Item = Trim(reader("CFIDESLIS"))
                                Else
                                    cExtAdd = "99.99.999"
                                    cDesOBS_Item = oIF.ValorCampo(oItens.subItems(ii).name).Trim

                                    If oIF.ValorCampo(oItens.price) = 0 Then cDesOBS_Item = cDesOBS & " " & cDesOBS_Item.Replace(cDesOBS, "")

                                End If

                                ' The add-on quantity is multiplied by the parent quantity.
                                ' Example: 2 per item on 3 items gives 6.
                                pqtd = oIF.ValorCampo(oItens.subItems(ii).quantity) * oIF.ValorCampo(oItens.quantity)
                                ' Add-on rows are buffered and numbered now but written after the
                                ' parent. Example: a parent with two priced add-ons gets sequences
                                ' 1 and 2 for the add-ons and 3 for the parent.
                                coladd.Add(New Object() {nNum, cExtAdd, oIF.ValorCampo(oItens.subItems(ii).price), "*** Adicional ***", cDesOBS_Item, pqtd, nSeq})

                                nSeq += 1

                            Else
                                cOBSItem &= oIF.ValorCampo(oItens.subItems(ii).name) & ","
                                Valor_Prod += oIF.ValorCampo(oItens.subItems(ii).totalPrice)
                            End If

                        Next
                        ' A parent whose value is still 0 is not written, so only its add-on rows
                        ' are stored.
                        If Valor_Prod > 0 Then

                            cOBSItem &= oIF.ValorCampo(oItens.observations).Trim

                            ITE.GravaItemDownload(oDb, nNum, cExt, Valor_Prod, cOBSItem, cDesOBS, oIF.ValorCampo(oItens.quantity), nSeq)

                            nSeq += 1

                        End If

                        If coladd.Count > 0 Then
                            For Each Adi In coladd
                                ITE.GravaItemDownload(oDb, Adi(0), Adi(1), Adi(2), Adi(3), Adi(4), Adi(5), Adi(6))
                            Next

                        End If


                    ElseIf Valor_Prod > 0 Then

                        cOBSItem &= oIF.ValorCampo(oItens.observations).Trim
                        ITE.GravaItemDownload(oDb, nNum, cExt, Valor_Prod, cOBSItem, cDesOBS, oIF.ValorCampo(oItens.quantity), nSeq)

                        nSeq += 1

                    End If

                Next

            Catch ex As Exception
                ' Any exception sends the error through the connection and sets a fixed rejection
                ' text. The order is then reported as rejected by the caller.
                mxConnIFood.mxSendError = BancoDados.maxConexao.eSendError.All
                mxConnIFood.mxSetErro(ex)
                cErro = "Falha na confirmação do pedido."
                lRet = False
            Finally
                mxConnIFood.mxEndTrans("Pedidos_IFood")
            End Try
        End Using

        If Not lRet Then My.Computer.Audio.Play(My.Resources.erro, AudioPlayMode.Background)

        Return lRet
    End Function

    ''' <summary>
    ''' Runs on the UI thread after every poll. It shows any worker error, writes one message per
    ''' operation and raises a notification only for accepted orders. It clears the per-cycle state
    ''' and always restarts the timer, so polling continues after failures.
    ''' </summary>
    Private Sub bw_IFood_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        If e.Error IsNot Nothing Then oIF.AddMsg(e.Error.Message)
        If pedido_IFood IsNot Nothing And aOperacoes IsNot Nothing Then
            Dim lImp As Boolean = False
            Dim aAviso As New List(Of String)
            For i As Integer = 0 To aOperacoes.Count - 1
                Dim pedido As Pedido_V2 = aOperacoes(i)(2)
                If aOperacoes(i)(1).Equals("Aceito") Then
                    Dim msg As String = String.Format("Pedido {0} recebido", pedido.shortReference)
                    aAviso.Add(msg)
                    oIF.AddMsg(msg)
                    lImp = True
                Else
                    oIF.AddMsg(String.Format("Pedido {0} REJEITADO - {1}", pedido.shortReference, aOperacoes(i)(3)))
                End If
            Next
            If lImp Then
                For i As Integer = 0 To aAviso.Count - 1
                    MostraNotificacao(aAviso(i))
                Next
            End If

        End If

        pedido_IFood = Nothing
        cErro = ""

        sbMain.Text = ""
        tmIFood.Start()

    End Sub

    ''' <summary>
    ''' The timer is stopped before the worker starts so ticks cannot overlap a running poll. When
    ''' the caption reads "Abrir restaurante", the tick does nothing. When the active flag is off,
    ''' the timer is simply restarted without polling.
    ''' </summary>
    Private Sub tm_IFood_Tick(sender As Object, e As EventArgs)
        If oIF.mxButton.Text <> "Abrir restaurante" Then
            sbMain.Text = "Processando dados ...."
            Application.DoEvents()
            Me.tmIFood.Stop()
            If Configuracoes.maxSTD.mxIntegraIFood_Ativo Then
                bwIFood.RunWorkerAsync()
                EnviarNotificacao(cMsgAlerta, oIF.mxHeader)
            Else
                Me.tmIFood.Start()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Refuses to start unless all three credential settings are filled in. It then creates the
    ''' platform client, the timer and the worker, wires all handlers, starts polling and stores the
    ''' active flag as True.
    ''' </summary>
    Public Sub IniciaProcesso()
        If maxValid.Empty(Configuracoes.maxCFG.CFIIFUCTR) OrElse maxValid.Empty(Configuracoes.maxCFG.CFIIFSCTR) OrElse maxValid.Empty(Configuracoes.maxCFG.CFIMIDCTR) Then
            MsgBox("Configuração para integração com IFood inválida.")
            Return
        End If

        oIF.TextBox1.Text = ""
        oIF.mxHeader = cHeader & " - Ativo"

        oIfood = New csCysaniaIfood(oIF.TextBox1)
        oIfood.MerchantId = Configuracoes.maxCFG.CFIMIDCTR.Trim
        oIfood.UserName = Configuracoes.maxCFG.CFIIFUCTR.Trim
        oIfood.Password = Configuracoes.maxCFG.CFIIFSCTR.Trim

        tmIFood = New Timer()
        bwIFood = New BackgroundWorker()
        bwIFood.WorkerReportsProgress = True

        ' A tick every 30000 ms, that is 30 seconds.
        tmIFood.Interval = 30000
        AddHandler tmIFood.Tick, AddressOf tm_IFood_Tick
        AddHandler bwIFood.DoWork, AddressOf bw_IFood_DoWork
        AddHandler bwIFood.RunWorkerCompleted, AddressOf bw_IFood_RunWorkerCompleted
        AddHandler bwIFood.ProgressChanged, AddressOf bw_IFood_ProgressChanged
        AddHandler oIF.mxButton.Click, AddressOf Me.btIfood_Click

        tmIFood.Start()

        oIF.mxButton.Text = "Fechar restaurante"
        Configuracoes.maxSTD.mxIntegraIFood_Ativo = True

    End Sub
    ''' <summary>
    ''' Clears the stored active flag only when lGrava is True. The timer keeps running, and later
    ''' ticks see the cleared flag and skip polling.
    ''' </summary>
    Public Sub EncerraProcesso(Optional lGrava As Boolean = False)
        If lGrava Then Configuracoes.maxSTD.mxIntegraIFood_Ativo = False
        EnviarNotificacao(cMsgAlerta, oIF.mxHeader)
    End Sub
    Private Sub bw_IFood_ProgressChanged(sender As Object, e As ProgressChangedEventArgs)
        ' New rows go in at index 0, so the newest event stays on top.
        oIF.mxGrid.Rows.Insert(0, Now.ToShortDateString & " as " & Time() & " - Pedido " & e.UserState.ToString)
    End Sub

    ''' <summary>
    ''' Checks the credentials on the platform client, then toggles the store based on the button's
    ''' current caption.
    ''' </summary>
    Private Sub btIfood_Click(sender As Object, e As EventArgs)
        If maxValid.Empty(oIfood.UserName) OrElse maxValid.Empty(oIfood.Password) OrElse maxValid.Empty(oIfood.MerchantId) Then
            MsgBox("Configuração para integração com IFood inválida.")
            Exit Sub
        End If

        If oIF.mxButton.Text = "Abrir restaurante" Then
            AbrirRestaurante()
        Else
            FecharRestaurante()
        End If
    End Sub
    ''' <summary>
    ''' Stops polling and sends the store status from a separate worker. The status sent is chosen
    ''' in the completion handler from the button caption at that moment.
    ''' </summary>
    Private Sub FecharRestaurante()
        oIF.mxHeader = cHeader & " - Parado"
        oIF.btService.Text = "Abrir restaurante"
        oIF.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        Application.DoEvents()
        Me.tmIFood.Stop()

        Dim bw As New BackgroundWorker
        AddHandler bw.DoWork, AddressOf bwAbreRestaurante_DoWork
        AddHandler bw.RunWorkerCompleted, AddressOf bwAbreRestaurante_RunWorkerCompleted
        bw.RunWorkerAsync()
    End Sub
    Private Sub AbrirRestaurante()
        oIF.mxHeader = cHeader & " - Ativo"
        oIF.btService.Text = "Fechar restaurante"
        oIF.pnService.TitleStyle.ForeColor.Color = Color.Black

        oIF.mxGrid.Rows.Clear()

        Application.DoEvents()
        Me.tmIFood.Start()

        Dim bw As New BackgroundWorker
        AddHandler bw.DoWork, AddressOf bwAbreRestaurante_DoWork
        AddHandler bw.RunWorkerCompleted, AddressOf bwAbreRestaurante_RunWorkerCompleted

        ' The grid is passed as the token call's argument here. FecharRestaurante passes none, so
        ' e.Argument is Nothing there.
        bw.RunWorkerAsync(oIF.mxGrid)
    End Sub
    ''' <summary>
    ''' The token is parked in the panel's Tag to carry it to the completion handler on the UI
    ''' thread, which clears it afterwards.
    ''' </summary>
    Private Sub bwAbreRestaurante_DoWork(sender As Object, e As DoWorkEventArgs)
        Dim oTok As Token = oIfood.retornaToken(e.Argument)
        oIF.Tag = oTok

    End Sub
    ''' <summary>
    ''' Only acts when a token was obtained. It sends UNAVAILABLE when the caption reads "Abrir
    ''' restaurante", meaning the store was just closed, and AVAILABLE otherwise.
    ''' </summary>
    Private Sub bwAbreRestaurante_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        If oIF.Tag IsNot Nothing Then
            oIfood.AcessToken = oIfood.retornaToken.access_token
            If oIF.mxButton.Text = "Abrir restaurante" Then
                oIfood.ifoodFechaLoja("https://pos-api.ifood.com.br/v1.0/merchants/" & oIfood.MerchantId & "/statuses", "{""reason"":""Comandado pelo usuário"",""status"":""UNAVAILABLE""}")
            Else
                oIfood.ifoodFechaLoja("https://pos-api.ifood.com.br/v1.0/merchants/" & oIfood.MerchantId & "/statuses", "{""status"":""AVAILABLE"",""reason"":""""}")
            End If
        End If

        oIF.Tag = Nothing
        oIF.ToolStripStatusLabel1.Text = ""


    End Sub

End Class
