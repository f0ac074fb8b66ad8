Imports System.ComponentModel
Imports System.IO
Imports jalteZo
Imports maxUtilitarios
Imports maxUtilitarios.Componentes.Configuracoes
Imports Xunit

' 008's web-service and back-office services, each job run through the service class
' as frmMain makes it, on rows and service files each test makes (ids of its own).
Public Class jalteZoServicesTests
    ''' <summary>
    ''' Shared across instances, so every test draws from one sequence.
    ''' </summary>
    Private Shared ReadOnly oRnd As New Random()
    ''' <summary>
    ''' nBase = 700000 + k × 10 with k in 0..89999, so it ends in 0 and lies between 700000 and
    ''' 1599990. A test's nBase + 1 to nBase + 9 can never equal another test's base. xUnit makes a
    ''' new class instance for each test, so each test gets its own base.
    ''' </summary>
    Private ReadOnly nBase As Integer = 700000 + oRnd.Next(0, 90000) * 10

    ''' <summary>
    ''' Each test first loads the configuration through StartCFG, since tests change maxCFG fields
    ''' and the database settings behind them.
    ''' </summary>
    Public Sub New()
        Call New maxCFG().StartCFG()
    End Sub

    ''' <summary>
    ''' Writes a file that the service reads under its folder, creating subfolders such as orders/
    ''' or xml/. Every single quote becomes a double quote, so JSON can be written inside VB
    ''' strings; as a result, no value written this way can hold an apostrophe.
    ''' </summary>
    Private Shared Sub Arquivo(cServico As String, cNome As String, cTexto As String)
        Dim c = Path.Combine(maxServicoWeb.Pasta(cServico), cNome)
        Directory.CreateDirectory(Path.GetDirectoryName(c))
        File.WriteAllText(c, cTexto.Replace("'", """"))
    End Sub

    ''' <summary>The texts the code sent to the service under cNome that contain cTexto.</summary>
    Private Shared Function Enviado(cServico As String, cNome As String, cTexto As String) As String()
        ' Enviados gives file paths; each file is read whole and kept if it contains cTexto. The
        ' tests wrap this in Assert.Single to prove that a request went out exactly once.
        Return maxServicoWeb.Enviados(cServico, cNome).Select(Function(f) File.ReadAllText(f)).Where(Function(t) t.Contains(cTexto)).ToArray
    End Function

    Private Function NovoIFood() As csIFood
        ' Credentials and merchant go into shared maxCFG before construction, and the token file
        ' must exist before IniciaProcesso runs.
        maxCFG.CFIIFUCTR = "cli" : maxCFG.CFIIFSCTR = "sec" : maxCFG.CFIMIDCTR = "m1"
        Arquivo("IFOOD", "token.json", "{'access_token': 'tk'}")
        Dim o As New csIFood(Celula())
        o.IniciaProcesso()
        Return o
    End Function

    ''' <summary>
    ''' An order with subtotal 50, fee 8 and total 49. The item benefit is split 2 + 3 between its
    ''' sponsors and the cart benefit is 4. The first item has an empty externalCode and the second
    ''' '0102003'.
    ''' </summary>
    Private Function PedidoIFood(cRef As String, cCpf As String) As String
        Return "{'reference': '" & cRef & "', 'shortReference': '" & nBase & "', 'createdAt': '2026-12-14T20:10:00', 'subTotal': 50, 'deliveryFee': 8, 'totalPrice': 49," &
               "'customer': {'name': 'CLIENTE " & cRef & "', 'taxPayerIdentificationNumber': '" & cCpf & "', 'phone': '11 5555 ID: 123', 'email': ''}," &
               "'deliveryAddress': {'streetName': 'RUA A', 'streetNumber': '10', 'complement': '', 'neighborhood': 'CENTRO', 'city': 'SAO PAULO', 'state': 'SP', 'postalCode': '01001000', 'reference': ''}," &
               "'payments': [{'name': 'CREDIT', 'value': 49, 'changeFor': 0, 'prepaid': true}]," &
               "'benefits': [{'target': 'ITEM', 'sponsorshipValues': {'IFOOD': 2, 'MERCHANT': 3}}, {'target': 'CART', 'sponsorshipValues': {'IFOOD': 4, 'MERCHANT': 0}}]," &
               "'items': [{'externalCode': '', 'name': 'PIZZA', 'price': 40, 'quantity': 1, 'observations': 'SEM CEBOLA'}," &
               "          {'externalCode': '0102003', 'name': 'SUCO', 'price': 5, 'quantity': 2, 'observations': ''}]}"
    End Function

    <Fact>
    Public Sub IFood_PlacedOrderIsInsertedAndAcknowledged_CancelledCancelsIt_ButtonSendsStoreStatus()
        ' Each test uses a different last digit (1 to 5) on nBase × 10, so the tests' tax ids
        ' differ; 10L keeps the product a Long.
        Dim cRef = "IF" & nBase, cCpf = (nBase * 10L + 1).ToString
        ' The tax id is sent with a dot after its third digit, while the customer lookup below
        ' uses the plain digits, so the order must be stored under the undotted id.
        Arquivo("IFOOD", "orders/" & cRef & ".json", PedidoIFood(cRef, cCpf.Insert(3, ".")))
        Arquivo("IFOOD", "events.json", "[{'id': 'P" & cRef & "', 'code': 'PLACED', 'correlationId': '" & cRef & "'}]")
        Dim o = NovoIFood()

        ' The worker's handler is called directly on the test thread, so it has finished when the
        ' assertions run.
        Chama(o, "bw_IFood_DoWork", Nothing, New DoWorkEventArgs(Nothing))

        ' Subtotal 50 less the item benefit (2 + 3), plus the whole fee 8, less the cart benefit 4: 49; discount 9.
        Assert.Equal(CObj("I|49|8|9|Orçam"), Sql("SELECT CFIORIPED || '|' || CFIVALPED::int || '|' || CFIFREPED::int || '|' || CFIDSCPED::int || '|' || CFISTAPED FROM MXPEDCFI WHERE CFISEUPED = @p0", cRef))
        ' Both items of the order JSON become rows, joined to the order by code and store.
        Assert.Equal(CObj(2L), Sql("SELECT COUNT(*) FROM MXITECFI I JOIN MXPEDCFI P ON P.CFICODPED = I.CFIPEDITE AND P.CFINLJPED = I.CFINLJITE WHERE P.CFISEUPED = @p0", cRef))
        Assert.Equal(CObj("CLIENTE " & cRef), Sql("SELECT C.CFINOMCLI FROM MXCLICFI C JOIN MXPEDCFI P ON P.CFICLIPED = C.CFICODCLI WHERE P.CFISEUPED = @p0 AND C.CFICPICLI = @p1", cRef, cCpf))
        ' The acknowledgment names the event id (P plus the reference), and the confirmation names
        ' the order reference.
        Assert.Single(Enviado("IFOOD", "acknowledgment", "P" & cRef))
        Assert.Single(Enviado("IFOOD", "confirmation", cRef))

        ' The PLACED event is listed again beside the CANCELLED one. STRING_AGG returning a single
        ' 'Cance' shows one cancelled order rather than a second insert.
        Arquivo("IFOOD", "events.json", "[{'id': 'P" & cRef & "', 'code': 'PLACED', 'correlationId': '" & cRef & "'}, {'id': 'C" & cRef & "', 'code': 'CANCELLED', 'correlationId': '" & cRef & "'}]")
        Chama(o, "bw_IFood_DoWork", Nothing, New DoWorkEventArgs(Nothing))

        Assert.Equal(CObj("Cance"), Sql("SELECT STRING_AGG(CFISTAPED, ',') FROM MXPEDCFI WHERE CFISEUPED = @p0", cRef))
        Assert.Single(Enviado("IFOOD", "acknowledgment", "C" & cRef))

        ' The button's status request is sent asynchronously, so the test counts the status files
        ' first and waits for one more.
        Dim nAntes = maxServicoWeb.Enviados("IFOOD", "status").Length
        Chama(o, "btIfood_Click", Nothing, EventArgs.Empty)
        Espera(Function() maxServicoWeb.Enviados("IFOOD", "status").Length > nAntes)
        Assert.Contains("UNAVAILABLE", File.ReadAllText(maxServicoWeb.Enviados("IFOOD", "status").Last))
    End Sub

    <Fact>
    Public Sub IFood_EventThatFailsAfterAnInsertedOrderLeavesThatOrderAcknowledged()
        Dim cRef = "IA" & nBase
        Arquivo("IFOOD", "orders/" & cRef & ".json", PedidoIFood(cRef, (nBase * 10L + 5).ToString))
        ' The INTEGRATED event points at X plus the reference, for which there is no order file.
        Arquivo("IFOOD", "events.json", "[{'id': 'P" & cRef & "', 'code': 'PLACED', 'correlationId': '" & cRef & "'}, {'id': 'I" & cRef & "', 'code': 'INTEGRATED', 'correlationId': 'X" & cRef & "'}]")
        Dim o = NovoIFood()

        ' The service gives no order for the second event.
        Assert.ThrowsAny(Of Exception)(Function() Chama(o, "bw_IFood_DoWork", Nothing, New DoWorkEventArgs(Nothing)))
        ' A second run, whatever it throws, must neither acknowledge the first event again nor
        ' insert its order twice, as the next two assertions check.
        Record.Exception(Function() Chama(o, "bw_IFood_DoWork", Nothing, New DoWorkEventArgs(Nothing)))

        Assert.Single(Enviado("IFOOD", "acknowledgment", "P" & cRef))
        Assert.Equal(CObj(1L), Sql("SELECT COUNT(*) FROM MXPEDCFI WHERE CFISEUPED = @p0", cRef))
    End Sub

    <Fact>
    Public Sub IFood_OrderWithoutTaxIdMakesANewCustomer()
        Dim cRef = "IN" & nBase
        ' An existing customer with the code nBase and a tax id. The order has no tax id, so it
        ' must get a new customer, and this one keeps the name OUTRO.
        Sql("INSERT INTO MXCLICFI (CFICODCLI, CFINOMCLI, CFICPICLI) VALUES (@p0, 'OUTRO', @p1)", nBase, (nBase * 10L + 2).ToString)
        Arquivo("IFOOD", "orders/" & cRef & ".json", PedidoIFood(cRef, ""))
        Arquivo("IFOOD", "events.json", "[{'id': 'P" & cRef & "', 'code': 'PLACED', 'correlationId': '" & cRef & "'}]")

        Chama(NovoIFood(), "bw_IFood_DoWork", Nothing, New DoWorkEventArgs(Nothing))

        Assert.Equal(CObj("CLIENTE " & cRef), Sql("SELECT C.CFINOMCLI FROM MXCLICFI C JOIN MXPEDCFI P ON P.CFICLIPED = C.CFICODCLI WHERE P.CFISEUPED = @p0", cRef))
        Assert.Equal(CObj("OUTRO"), Sql("SELECT CFINOMCLI FROM MXCLICFI WHERE CFICODCLI = @p0", nBase))
    End Sub

    <Fact>
    Public Sub IFood_ItemWithAnExternalCodeAfterOneWithoutIsStoredUnderItsOwnName()
        Dim cRef = "IE" & nBase
        Arquivo("IFOOD", "orders/" & cRef & ".json", PedidoIFood(cRef, (nBase * 10L + 4).ToString))
        Arquivo("IFOOD", "events.json", "[{'id': 'P" & cRef & "', 'code': 'PLACED', 'correlationId': '" & cRef & "'}]")

        Chama(NovoIFood(), "bw_IFood_DoWork", Nothing, New DoWorkEventArgs(Nothing))

        ' Ordered by item sequence: PIZZA, which has no external code, comes first, then SUCO
        ' under its own name.
        Assert.Equal(CObj("PIZZA|SUCO"), Sql("SELECT STRING_AGG(I.CFIDESITE, '|' ORDER BY I.CFISEQITE) FROM MXITECFI I JOIN MXPEDCFI P ON P.CFICODPED = I.CFIPEDITE AND P.CFINLJPED = I.CFINLJITE WHERE P.CFISEUPED = @p0", cRef))
    End Sub

    <Fact>
    Public Sub Plom_StageTwoOrderIsInsertedAndAcknowledged_PolledAgainIsNotInsertedTwice()
        Dim nPed = nBase + 1, cCpf = (nBase * 10L + 3).ToString
        ' Plom credentials go into shared maxCFG; the token file follows.
        maxCFG.CFIPLUCTR = "loja@plom" : maxCFG.CFIPLSCTR = "sec"
        Arquivo("PLOM", "token.json", "{'token': 'tk'}")
        Arquivo("PLOM", "orders/" & nPed & ".json",
                "{'id': " & nPed & ", 'valor': 50, 'valorVoucher': 5, 'taxaEntrega': 7, 'troco': 0," &
                "'usuario': {'nome': 'CLIENTE " & nPed & "', 'cpf': '" & cCpf & "', 'email': 'c@example.com', 'telefones': '11988887777'}," &
                "'endereco': {'logradouro': 'AV B', 'numero': '2', 'complemento': '', 'bairro': 'X', 'cidade': 'Y', 'estado': 'SP', 'cep': '13000000'}," &
                "'formaPagamento': {'nome': 'Dinheiro', 'tipo': {'nome': 'Na entrega'}}, 'etapa': {'entrada': '2026-12-14 19:30:00'}," &
                "'produtos': [{'referencia': '', 'nome': 'LANCHE', 'preco': 30, 'quantidade': 1, 'observacao': ''}, {'referencia': '1.2', 'nome': 'BATATA', 'preco': 10, 'quantidade': 2, 'observacao': ''}]}")
        ' A polling event with id nBase for order nPed at stage 2; the acknowledgment must name
        ' this event id.
        Arquivo("PLOM", "polling.json", "[{'id': " & nBase & ", 'pedidosId': " & nPed & ", 'etapasId': 2}]")
        Dim o As New csPlom(Celula())
        o.IniciaProcesso()

        Chama(o, "bw_Plom_DoWork", Nothing, New DoWorkEventArgs(Nothing))

        ' Value 50 less the voucher 5 plus the fee 7.
        Assert.Equal(CObj("P|52|2"), Sql("SELECT P.CFIORIPED || '|' || P.CFIVALPED::int || '|' || (SELECT COUNT(*) FROM MXITECFI I WHERE I.CFIPEDITE = P.CFICODPED AND I.CFINLJITE = P.CFINLJPED) FROM MXPEDCFI P JOIN MXCLICFI C ON C.CFICODCLI = P.CFICLIPED AND C.CFICPICLI = @p1 WHERE P.CFISEUPED = @p0", nPed.ToString, cCpf))
        Assert.Single(Enviado("PLOM", "ack", """id"": " & nBase))

        ' A new polling event, id nBase + 1, for the same order. It is acknowledged, but the order
        ' is not inserted again.
        Arquivo("PLOM", "polling.json", "[{'id': " & (nBase + 1) & ", 'pedidosId': " & nPed & ", 'etapasId': 2}]")
        Chama(o, "bw_Plom_DoWork", Nothing, New DoWorkEventArgs(Nothing))

        Assert.Equal(CObj(1L), Sql("SELECT COUNT(*) FROM MXPEDCFI WHERE CFIORIPED = 'P' AND CFISEUPED = @p0", nPed.ToString))
        Assert.Single(Enviado("PLOM", "ack", """id"": " & (nBase + 1)))
    End Sub

    ''' <summary>The replication service as the host starts it, towards cs_replica (its CFIURPCFG off).</summary>
    Private Shared Function NovaReplicacao() As csReplicacaoDados
        ' Deletes and then inserts the CFIURPCFG row in cs_replica, so it holds exactly one row
        ' with 'N'.
        SqlEm("cs_replica", "DELETE FROM MXCFGCFI WHERE CFICMPCFG = 'CFIURPCFG'")
        SqlEm("cs_replica", "INSERT INTO MXCFGCFI (CFICMPCFG, CFIVALCFG) VALUES ('CFIURPCFG', 'N')")
        Dim o As New csReplicacaoDados(Celula())
        ' The auxiliary worker runs once, with no event arguments, before IniciarProcesso.
        Chama(o, "bwAux_DoWork", Nothing, Nothing)
        o.IniciarProcesso()
        Return o
    End Function

    <Fact>
    Public Sub Replicacao_InsertUpdateDeleteReachTheRemoteDatabase_SettingsFormSavesTheAddress()
        ' The settings form reads the shared field mxCFG of jalteZo.Main. It is set through
        ' reflection, with Nothing as the target because the field is shared.
        GetType(csIFood).Assembly.GetType("jalteZo.Main").GetField("mxCFG").SetValue(Nothing, New maxCFG)
        Dim frm As New frmConfigReplica
        frm.Show()
        Campo(frm, "edEnderecoIp").Value = "127.0.0.1"
        Campo(frm, "edNumeroPorta").Value = 5432
        Campo(frm, "edNomeBanco").Text = "cs_replica"
        ' Confirming saves the address, port and database into MXCTRCFI, which the assertion reads
        ' back joined by '|'.
        Chama(frm, "btnConfirma_Click", Nothing, EventArgs.Empty)
        Assert.Equal(CObj("127.0.0.1|5432|cs_replica"), Sql("SELECT CFIRENCTR || '|' || CFIRPOCTR || '|' || CFIRBDCTR FROM MXCTRCFI"))

        ' Deleting first means the insert adds each dictionary row once, however often the tests
        ' run. The replication job reads column type, size and decimals from these rows.
        Sql("DELETE FROM MXDICCFI WHERE CFINOMDIC IN ('CFICODLIS', 'CFIDESLIS', 'CFIPRCLIS', 'CFIESPLIS')")
        Sql("INSERT INTO MXDICCFI (CFINOMDIC, CFIDESDIC, CFITIPDIC, CFITAMDIC, CFIDECDIC, CFISTADIC) VALUES ('CFICODLIS', 'Código', 'C', 9, 0, '2'), ('CFIDESLIS', 'Descrição', 'C', 60, 0, '2'), ('CFIPRCLIS', 'Preço', 'N', 12, 2, '2'), ('CFIESPLIS', 'Especificação', 'M', 10, 0, '2')")
        Dim o = NovaReplicacao()
        Dim c1 = "R" & nBase, c2 = "R" & (nBase + 1)
        Dim nId1 = Sql("INSERT INTO MXLISCFI (CFICODLIS, CFIDESLIS, CFIPRCLIS) VALUES (@p0, 'UM', 10) RETURNING ID", c1)
        Dim nId2 = Sql("INSERT INTO MXLISCFI (CFICODLIS, CFIDESLIS, CFIPRCLIS) VALUES (@p0, 'DOIS', 20) RETURNING ID", c2)

        ' Execute is given the service's oRP field; each call is one replication run.
        Chama(o, "Execute", Campo(o, "oRP"))

        Assert.Equal(CObj("UM|10"), SqlEm("cs_replica", "SELECT CFIDESLIS || '|' || CFIPRCLIS FROM MXLISCFI WHERE ID = @p0", nId1))
        Assert.Equal(CObj("DOIS"), SqlEm("cs_replica", "SELECT CFIDESLIS FROM MXLISCFI WHERE ID = @p0", nId2))

        Sql("UPDATE MXLISCFI SET CFIDESLIS = 'UM NOVO', CFIPRCLIS = 11.5 WHERE ID = @p0", nId1)
        Sql("DELETE FROM MXLISCFI WHERE ID = @p0", nId2)
        Chama(o, "Execute", Campo(o, "oRP"))

        Assert.Equal(CObj("UM NOVO|11.5"), SqlEm("cs_replica", "SELECT CFIDESLIS || '|' || CFIPRCLIS FROM MXLISCFI WHERE ID = @p0", nId1))
        Assert.Equal(CObj(0L), SqlEm("cs_replica", "SELECT COUNT(*) FROM MXLISCFI WHERE ID = @p0", nId2))
        Assert.Equal(CObj("D,I,U|P"), Sql("SELECT STRING_AGG(DISTINCT CFIOPERPL, ',') || '|' || STRING_AGG(DISTINCT CFISTARPL, ',') FROM MXRPLCFI WHERE CFITABRPL = 'MXLISCFI' AND CFIKEYRPL IN (@p0, @p1)", nId1.ToString, nId2.ToString))
    End Sub

    <Fact>
    Public Sub Replicacao_ColumnMissingOnTheRemoteIsCreatedFromTheDictionary()
        ' Points the remote at cs_replica directly and reloads the configuration so the job reads
        ' it.
        Sql("UPDATE MXCTRCFI SET CFIRENCTR = '127.0.0.1', CFIRPOCTR = 5432, CFIRBDCTR = 'cs_replica'")
        Call New maxCFG().StartCFG()
        ' The job reads CFIESPLIS of every MXLISCFI row it sends, so the dictionary lists it too.
        Sql("DELETE FROM MXDICCFI WHERE CFINOMDIC IN ('CFICODLIS', 'CFIPR1LIS', 'CFIESPLIS')")
        Sql("INSERT INTO MXDICCFI (CFINOMDIC, CFIDESDIC, CFITIPDIC, CFITAMDIC, CFIDECDIC, CFISTADIC) VALUES ('CFICODLIS', 'Código', 'C', 9, 0, '2'), ('CFIPR1LIS', 'Preço 2', 'N', 12, 2, '2'), ('CFIESPLIS', 'Especificação', 'M', 10, 0, '2')")
        ' Drops CFIPR1LIS on the remote so the first run meets a column the remote lacks.
        SqlEm("cs_replica", "ALTER TABLE MXLISCFI DROP COLUMN IF EXISTS CFIPR1LIS")
        Dim o = NovaReplicacao()
        Dim nId = Sql("INSERT INTO MXLISCFI (CFICODLIS, CFIPR1LIS) VALUES (@p0, 7.5) RETURNING ID", "Q" & nBase)

        ' The first run meets the missing column and creates it, the next one sends a single row, the
        ' one after that the rest of the queue.
        For i = 1 To 3
            Chama(o, "Execute", Campo(o, "oRP"))
        Next

        ' The column was created as numeric from the dictionary's type N, size 12 and 2 decimals,
        ' so 7.5 reads back as 7.50.
        Assert.Equal(CObj("numeric|7.50"), SqlEm("cs_replica", "SELECT (SELECT data_type FROM information_schema.columns WHERE table_name = 'mxliscfi' AND column_name = 'cfipr1lis') || '|' || CFIPR1LIS FROM MXLISCFI WHERE ID = @p0", nId))
    End Sub

    <Fact>
    Public Sub PagueMax_UpdatesFromTheStoredDateAndRecordsTheDayProcessed()
        Dim cId1 = "PM" & nBase, cId2 = "PM" & (nBase + 1)
        Sql("DELETE FROM MXCUNCFI WHERE CFIMODCUN = 'PGM'")
        ' VFA is 2, the number of days subtracted from the stored date, as the comment below
        ' traces.
        Sql("INSERT INTO MXCUNCFI (CFIMODCUN, CFINLJCUN, CFIVARCUN, CFIVALCUN) VALUES ('PGM', 1, 'VFA', '2')")
        ' The stored processing date is 10 days ago, so the read window starts 12 days ago.
        maxLojAux.maxCFGINI.HB_IniSetVar("PagueMax", "DatProc", Today.AddDays(-10).ToString("yyyy-MM-dd"))
        Arquivo("PAGUEMAX", "transacoes.json", "[{'id': '" & cId1 & "', 'referencia': 'A', 'data': '" & Today.AddDays(-11).ToString("yyyy-MM-dd") & "', 'valor': 99.9, 'status': 'PAGO'}," &
                                               " {'id': '" & cId2 & "', 'referencia': 'B', 'data': '" & Today.AddDays(-13).ToString("yyyy-MM-dd") & "', 'valor': 5, 'status': 'PAGO'}]")
        Dim o As New csPagueMAX(Celula())

        Chama(o, "Execute", Campo(o, "oPS"))

        ' DatProc less VFA's 2 days: the payment of 11 days ago is read, that of 13 days ago is not.
        Assert.Equal(CObj("PAGO|99.9"), Sql("SELECT CFISTAPMX || '|' || CFIVALPMX FROM MXPMXCFI WHERE CFIIDTPMX = @p0", cId1))
        Assert.Equal(CObj(0L), Sql("SELECT COUNT(*) FROM MXPMXCFI WHERE CFIIDTPMX = @p0", cId2))
        ' The run stores today as the new processing date.
        Assert.Equal(Today.ToString("yyyy-MM-dd"), maxLojAux.maxCFGINI.HB_IniGetVar("PagueMax", "DatProc"))
    End Sub

    <Fact>
    Public Sub NotouMe_ListedInvoiceIsStoredWithItsXml_CancelledOneIsMarked()
        Dim cId = "NT" & nBase, cKey = "3526" & nBase
        Sql("DELETE FROM MXCUNCFI WHERE CFIMODCUN = 'NTM'")
        Sql("INSERT INTO MXCUNCFI (CFIMODCUN, CFINLJCUN, CFIVARCUN, CFIVALCUN) VALUES ('NTM', 1, 'API', 'SIE'), ('NTM', 1, 'USU', 'u'), ('NTM', 1, 'SEN', 's')")
        Dim cNota = "[{'id': '" & cId & "', 'key': '" & cKey & "', 'number': " & nBase & ", 'serie': '1', 'cnpj_emitter': '12345678000199', 'razao_social': 'Fornecedor', 'date_emission': '" & Today.ToString("yyyy-MM-dd") & "', 'value': 150.5, 'situation': '<SIT>'}]"
        Arquivo("NOTOUME", "notas.json", cNota.Replace("<SIT>", "AUTORIZADA"))
        ' The XML file is named by the access key, which links the listing to its XML.
        Arquivo("NOTOUME", "xml/" & cKey & ".xml", "<nfeProc><NFe><infNFe Id='NFe" & cKey & "'/></NFe></nfeProc>")
        Dim o As New csIntegraNotasEntrada(Celula())
        o.IniciarProcesso()

        Chama(o, "bwExecute_DoWork", Nothing, New DoWorkEventArgs(Nothing))

        ' Status A, the company name upper-cased (Fornecedor becomes FORNECEDOR) and store 1.
        Assert.Equal(CObj("A|FORNECEDOR|1"), Sql("SELECT CFISTSINE || '|' || CFIRAZINE || '|' || CFINLJINE FROM MXINECFI WHERE CFINIDINE = @p0", cId))
        Assert.Contains("NFe" & cKey, CStr(Sql("SELECT CFIXMLINE FROM MXINECFI WHERE CFINIDINE = @p0", cId)))

        ' Same id, now CANCELADA. The row is marked C, and COUNT OVER () of 1 shows that no second
        ' row was added.
        Arquivo("NOTOUME", "notas.json", cNota.Replace("<SIT>", "CANCELADA"))
        Chama(o, "bwExecute_DoWork", Nothing, New DoWorkEventArgs(Nothing))

        Assert.Equal(CObj("C|1"), Sql("SELECT CFISTSINE || '|' || COUNT(*) OVER () FROM MXINECFI WHERE CFINIDINE = @p0", cId))
    End Sub

    <Fact>
    Public Sub AccountCards_CardSaleIsSentWithItsId_SettledInstalmentUpdatesPaymentAndHistory()
        ' The thread runs under pt-BR number and date formats for the rest of the test.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        ' Keeps the store code between 100 and 9099. For nBase 700010, 700010 Mod 9000 = 7010, so
        ' the store is 7110.
        Dim nLoja = 100 + nBase Mod 9000
        Sql("INSERT INTO MXLOJCFI (CFICODLOJ, CFIFANLOJ, CFICTKLOJ) VALUES (@p0, 'LOJA', 'KEY')", nLoja)
        ' Sale nBase refers to MXOCACFI row nBase, which has a cost-centre value. Sale nBase + 1
        ' refers to a row that does not exist, which is the failed case checked below.
        Sql("INSERT INTO MXOCACFI (CFICODOCA, CFICC1OCA) VALUES (@p0, 11)", nBase)
        Sql("INSERT INTO MXCARCFI (CFICODCAR, CFICC1CAR) VALUES (@p0, 12)", nBase)
        ' Two sales at a 3.5 % rate, of 250 and 100, each with a single instalment.
        Sql("INSERT INTO MXOCDCFI (CFICODOCD, CFINLJOCD, CFIOCAOCD, CFICACOCD, CFIDTEOCD, CFITXPOCD, CFIVLPOCD, CFIPAROCD) VALUES (@p0, @p1, @p0, @p0, CURRENT_DATE, 3.5, 250, 1), (@p2, @p1, @p2, @p0, CURRENT_DATE, 3.5, 100, 1)", nBase, nLoja, nBase + 1)
        Sql("INSERT INTO MXCCDCFI (CFICODCCD, CFINPCCCD, CFINLJCCD, CFIHRLCCD) VALUES (@p0, 1, @p1, '10:00')", nBase, nLoja)
        Sql("DELETE FROM MXDICCFI WHERE CFINOMDIC IN ('CFIDTCCCD', 'CFITXCCCD', 'CFIVLCCCD')")
        Sql("INSERT INTO MXDICCFI (CFINOMDIC, CFIDESDIC, CFITIPDIC, CFITAMDIC, CFIDECDIC, CFISTADIC) VALUES ('CFIDTCCCD', 'Recebimento', 'D', 8, 0, '2'), ('CFITXCCCD', 'Taxa', 'N', 6, 2, '2'), ('CFIVLCCCD', 'Líquido', 'N', 12, 2, '2')")
        Arquivo("CONCILIADOR", "token.json", "{'token': 'tk'}")
        ' The settlement of instalment 1: a fee of 8.75 and a net of 241.25, which is 250 − 8.75.
        Arquivo("CONCILIADOR", "baixas.json", "[{'parcelaId': " & nBase & ", 'referencia': '" & nBase & "', 'parcela': 1, 'unidadeNegocioId': " & nLoja & ", 'dataRecebimento': '" & Today.ToString("yyyy-MM-dd") & "', 'taxa': 8.75, 'valorLiquido': 241.25}]")
        Dim o As New csAccountCards(Celula())

        Chama(o, "ExecuteEnvio", Campo(o, "oAC"))

        ' A sent sale keeps the service's id in CFIIDCOCD and is marked C.
        Dim nId = Sql("SELECT CFIIDCOCD FROM MXOCDCFI WHERE CFICODOCD = @p0 AND CFINLJOCD = @p1 AND CFICNCOCD = 'C'", nBase, nLoja)
        Assert.True(CDec(nId) > 0)
        ' 250.00 at 3.5 % gives a fee of 8.75.
        Assert.Single(Enviado("CONCILIADOR", "envio", """taxa_valor"": 8.75").Where(Function(t) t.Contains("""referencia"": """ & nBase & """")))
        ' The sale without a cost centre mapping is marked failed, to be sent again, not cancelled.
        Assert.Equal(CObj("F"), Sql("SELECT CFICNCOCD FROM MXOCDCFI WHERE CFICODOCD = @p0 AND CFINLJOCD = @p1", nBase + 1, nLoja))

        Chama(o, "ExecuteBaixa", Campo(o, "oAC"))

        ' The settlement writes the fee and the net on the instalment row, whose receipt date
        ' became today.
        Assert.Equal(CObj("8.75|241.25"), Sql("SELECT CFITXCCCD || '|' || CFIVLCCCD FROM MXCCDCFI WHERE CFICODCCD = @p0 AND CFINLJCCD = @p1 AND CFIDTCCCD = CURRENT_DATE", nBase, nLoja))
        ' The settlement leaves three history rows for the instalment.
        Assert.Equal(CObj(3L), Sql("SELECT COUNT(*) FROM MXMCDCFI WHERE CFICCDMCD = @p0 AND CFINLJMCD = @p1", nBase, nLoja))
        ' The settled instalment's status goes back to the service once.
        Assert.Single(Enviado("CONCILIADOR", "status_baixa", """parcelaId"": " & nBase & ","))
    End Sub

    Private Sub ConfiguraLoja()
        Sql("DELETE FROM MXCUNCFI WHERE CFIMODCUN = 'ECO'")
        ' The ECO settings the shop jobs read for store 1, deleted and written fresh by each test.
        Sql("INSERT INTO MXCUNCFI (CFIMODCUN, CFINLJCUN, CFIVARCUN, CFIVALCUN) VALUES ('ECO', 1, 'EnderecoWebService', 'https://loja.example'), ('ECO', 1, 'Nivel1', 'DEPARTAMENTO'), ('ECO', 1, 'UploadNiveis', 'S'), ('ECO', 1, 'LojaEstoque', '1'), ('ECO', 1, 'TabelaEstoque', '1')")
        Arquivo("MAGENTO", "login.json", "{'version': '1.8'}")
    End Sub

    ''' <summary>A product the shop lists (department with its flag, store 1 stock of 7) and its stock upload sequence.</summary>
    Private Function Produto(cCod As String, nUpe As Integer) As Object
        ' Department nBase with flag S, stock 7 at store 1 with upload sequence nUpe, and the
        ' product at 59.9 with CFIUPDLIS 5, which the upload clears to 0; the function returns the
        ' product's SR_RECNO.
        Sql("INSERT INTO MXDEPCFI (CFICODDEP, CFIDESDEP, CFINIVDEP) VALUES (@p0, 'MODA', 'S')", nBase)
        Sql("INSERT INTO MXESTCFI (CFIPROEST, CFINLJEST, CFIESTEST, CFIUPEEST) VALUES (@p0, 1, 7, @p1)", cCod, nUpe)
        Return Sql("INSERT INTO MXLISCFI (CFICODLIS, CFIDESLIS, CFIDECLIS, CFIBARLIS, CFITIPLIS, CFIMLJLIS, CFIDEPLIS, CFIPRCLIS, CFIUPDLIS) VALUES (@p0, 'CAMISA', 'CAMISA AZUL', '789', '', 'S', @p1, 59.9, 5) RETURNING SR_RECNO", cCod, nBase)
    End Function

    Private Shared Sub Sequencia(cArq As String, cRef As String, nValor As Integer)
        ' Delete and then insert, so each counter has a single row with the given value.
        Sql("DELETE FROM MXSQCCFI WHERE CFIARQSQC = @p0 AND CFIREFSQC = @p1", cArq, cRef)
        Sql("INSERT INTO MXSQCCFI (CFIARQSQC, CFIREFSQC, CFICODSQC) VALUES (@p0, @p1, @p2)", cArq, cRef, nValor)
    End Sub

    ''' <summary>The shop's answer with one sale of one item per id.</summary>
    Private Function Venda(ParamArray aIds As String()) As String
        ' Each id gives one PED row and one ITE row with product 01.02.003, so every sale has
        ' exactly one item.
        Return "{'PED': [" & String.Join(",", aIds.Select(Function(c) "{'CFICODPED': '" & c & "', 'CFINCLPED': 'ANA', 'CFIVALPED': 99.9, 'CFIFREPED': 10, 'CFIDTEPED': '2026-12-14', 'CFISTAPED': 'Pedid'}")) & "]," &
               " 'ITE': [" & String.Join(",", aIds.Select(Function(c) "{'CFIPEDITE': '" & c & "', 'CFIPROITE': '01.02.003', 'CFIDESITE': 'CAMISA', 'CFIQTDITE': 1, 'CFIPRCITE': 89.9}")) & "]}"
    End Function

    <Fact>
    Public Sub Magento_SaleBecomesAnOrderAndItsStatusIsSentBack()
        Dim cId = "M" & nBase
        ConfiguraLoja()
        Arquivo("MAGENTO", "vendas.json", Venda(cId))
        Dim o As New csDownloadVendasECommerce(Celula())

        Chama(o, "Execute", Campo(o, "oVE"))

        ' Origin E, the given customer name and one item, joined by code and store.
        Assert.Equal(CObj("E|ANA|1"), Sql("SELECT P.CFIORIPED || '|' || P.CFINCLPED || '|' || COUNT(I.*) FROM MXPEDCFI P JOIN MXITECFI I ON I.CFIPEDITE = P.CFICODPED AND I.CFINLJITE = P.CFINLJPED WHERE P.CFISEUPED = @p0 GROUP BY P.CFIORIPED, P.CFINCLPED", cId))
        Assert.Single(Enviado("MAGENTO", "status", """" & cId & """"))
    End Sub

    <Fact>
    Public Sub Magento_SaleAddedAfterAnEarlierPassIsDownloadedAndItsStatusSent()
        Dim cId = "M" & nBase, cNova = "M" & nBase & "B"
        ConfiguraLoja()
        Arquivo("MAGENTO", "vendas.json", Venda(cId))
        Dim o As New csDownloadVendasECommerce(Celula())
        ' The first pass downloads cId; the answer then grows to hold both ids.
        Chama(o, "Execute", Campo(o, "oVE"))
        Arquivo("MAGENTO", "vendas.json", Venda(cId, cNova))

        Chama(o, "Execute", Campo(o, "oVE"))

        ' The sale added later is inserted once and its status is sent once.
        Assert.Equal(CObj(1L), Sql("SELECT COUNT(*) FROM MXPEDCFI WHERE CFIORIPED = 'E' AND CFISEUPED = @p0", cNova))
        Assert.Single(Enviado("MAGENTO", "status", """" & cNova & """"))
    End Sub

    <Fact>
    Public Sub Magento_ChangedProductIsSentWithCategoryPriceAndStock_InvoicedOrderStatusIsSent()
        Dim cCod = "E" & nBase
        ConfiguraLoja()
        Produto(cCod, 0)
        ' CFICODLIS goes into the dictionary, deleted first so it is listed once.
        Sql("DELETE FROM MXDICCFI WHERE CFINOMDIC = 'CFICODLIS'")
        Sql("INSERT INTO MXDICCFI (CFINOMDIC, CFIDESDIC, CFITIPDIC, CFITAMDIC, CFIDECDIC, CFISTADIC) VALUES ('CFICODLIS', 'Código', 'C', 9, 0, '2')")
        ' An e-commerce order (origin E) with shop id F plus nBase, and its invoice, which is
        ' reported as invoiced below.
        Sql("INSERT INTO MXPEDCFI (CFICODPED, CFINLJPED, CFIORIPED, CFISEUPED) VALUES (@p0, 1, 'E', @p1)", nBase, "F" & nBase)
        Sql("INSERT INTO MXNOTCFI (CFICODNOT, CFINLJNOT, CFINUMNOT, CFIPEDNOT, CFIFLGNOT, CFISTANOT) VALUES (@p0, 1, @p0, @p0, 'NNS', 'Norma')", nBase)
        Arquivo("MAGENTO", "categorias.json", "[{'Id': 1, 'Codigo': 'RAIZ', 'Level': 1, 'Parent': 0, 'Name1': 'Loja', 'Name2': '', 'Name3': '', 'Name4': '', 'Name5': '', 'Ativa': 1}]")
        ' The shop lists a product code the store does not have, so that product is disabled by
        ' its id.
        Arquivo("MAGENTO", "produtos.json", "[{'Id': " & nBase & ", 'Codigo': 'SO-NA-LOJA-" & nBase & "'}]")
        Dim o As New csUploadProdutosECommerce(Celula())
        o.IniciarProcesso()

        Chama(o, "Execute", Campo(o, "oUE"))

        ' Exactly one inclusion is sent for the product, carrying price 59.9 and stock 7.
        Dim cEnviado = Enviado("MAGENTO", "produto_inclusao", """cCodigo"": """ & cCod & """").Single
        Assert.Contains("""nPreco"": 59.9", cEnviado)
        Assert.Contains("""nEstoque"": 7", cEnviado)
        Dim cCategoria = Enviado("MAGENTO", "categoria_inclusao", """CODDEP=" & nBase & """").Single
        ' The product's first category id is the nId of the category sent for department nBase.
        Assert.Contains("""nId"": " & Newtonsoft.Json.Linq.JObject.Parse(cEnviado)("aIdCategorias")(0).ToString & ",", cCategoria)
        Assert.Equal(CObj(0D), Sql("SELECT CFIUPDLIS FROM MXLISCFI WHERE CFICODLIS = @p0", cCod))
        Assert.Single(Enviado("MAGENTO", "produto_desabilitar", """id"": """ & nBase & """"))
        Assert.Single(Enviado("MAGENTO", "status_fatura", """F" & nBase & """"))
        ' Sending the invoiced status marks the invoice with CFIAECNOT S.
        Assert.Equal(CObj("S"), Sql("SELECT CFIAECNOT FROM MXNOTCFI WHERE CFICODNOT = @p0", nBase))
    End Sub

    <Fact>
    Public Sub Magento_StockChangeIsSent_SequenceAdvancesNoFurtherThanTheCounter()
        Dim cCod = "S" & nBase
        ConfiguraLoja()
        Produto(cCod, nBase)
        ' The counters are ECO/EST at nBase − 1 and EST/UPE at nBase − 3, while the product's
        ' stock row has sequence nBase.
        Sequencia("ECO", "EST", nBase - 1)
        Sequencia("EST", "UPE", nBase - 3)
        ' The panel goes into Celula's controls, and the job is built from the panel rather than
        ' from Celula.
        Dim p As New csPanelService
        Celula().Controls.Add(p)
        Dim o As New csUploadEstoqueProdutosECommerce(Nothing, p)
        o.IniciaProcesso()

        Chama(o, "Execute", p)

        ' The expected text spans an indented line break, written with the platform's newline so
        ' the match holds on any system.
        Assert.Single(Enviado("MAGENTO", "estoque", """codigo"": """ & cCod & """,\n  ""estoque"": 7".Replace("\n", vbCrLf).Replace(vbCrLf, Environment.NewLine)))
        ' The row is marked with the sequence sent, which goes no further than the counter (nBase - 3).
        Assert.Equal(CObj(CDec(nBase - 3)), Sql("SELECT CFIUPEEST FROM MXESTCFI WHERE CFIPROEST = @p0", cCod))
    End Sub

    <Fact>
    Public Sub EConnex_SaleBecomesAnOrderAndTheShopIsTold()
        Dim cId = "X" & nBase
        Arquivo("ECONNEX", "vendas.json", Venda(cId))
        Dim o As New csDownloadVendasEConnex(Celula())

        Chama(o, "Execute", Campo(o, "oVX"))

        Assert.Equal(CObj("X|1"), Sql("SELECT P.CFIORIPED || '|' || COUNT(I.*) FROM MXPEDCFI P JOIN MXITECFI I ON I.CFIPEDITE = P.CFICODPED AND I.CFINLJITE = P.CFINLJPED WHERE P.CFISEUPED = @p0 GROUP BY P.CFIORIPED", cId))
        Assert.Single(Enviado("ECONNEX", "status", """idEnvio"": """ & cId & """"))
    End Sub

    <Fact>
    Public Sub EConnex_FractionalQuantityAfterAnIntegerOneIsStoredAsGiven()
        Dim cId = "Q" & nBase
        ' Quantities 2 and then 0.5, for two products of one sale.
        Arquivo("ECONNEX", "vendas.json", "{'PED': [{'CFICODPED': '" & cId & "', 'CFINCLPED': 'ANA'}], 'ITE': [{'CFIPEDITE': '" & cId & "', 'CFIPROITE': '01.02.003', 'CFIQTDITE': 2}," &
                                          " {'CFIPEDITE': '" & cId & "', 'CFIPROITE': '01.02.004', 'CFIQTDITE': 0.5}]}")
        Dim o As New csDownloadVendasEConnex(Celula())

        Chama(o, "Execute", Campo(o, "oVX"))

        ' The quantities read back in insert order as 2 and 0.5, so the fraction keeps its value
        ' when it follows an integer.
        Assert.Equal(CObj("2|0.5"), Sql("SELECT STRING_AGG(I.CFIQTDITE::text, '|' ORDER BY I.SR_RECNO) FROM MXITECFI I JOIN MXPEDCFI P ON P.CFICODPED = I.CFIPEDITE AND P.CFINLJPED = I.CFINLJITE WHERE P.CFISEUPED = @p0", cId))
    End Sub

    <Fact>
    Public Sub EConnex_InvoiceWithItsKeyIsSentAndMarkedSent()
        ' An origin X order with shop id N plus nBase, its invoice, and an NF-e row that shares
        ' the invoice number nBase and store 1 and holds the key CHAVE plus nBase.
        Sql("INSERT INTO MXPEDCFI (CFICODPED, CFINLJPED, CFIORIPED, CFISEUPED) VALUES (@p0, 1, 'X', @p1)", nBase, "N" & nBase)
        Sql("INSERT INTO MXNOTCFI (CFICODNOT, CFINLJNOT, CFINUMNOT, CFIPEDNOT, CFIFLGNOT, CFISTANOT) VALUES (@p0, 1, @p0, @p0, 'NNS', 'Norma')", nBase)
        Sql("INSERT INTO MXNFECFI (CFINUMNFE, CFINLJNFE, CFISERNFE, CFICHVNFE, CFIXMLNFE) VALUES (@p0, 1, '1', @p1, '<nfeProc/>')", nBase, "CHAVE" & nBase)
        Dim o As New csUploadNotaFiscalEConnex(Celula())

        Chama(o, "Execute", Campo(o, "oNX"))

        Assert.Contains("""chave"": ""CHAVE" & nBase & """", Enviado("ECONNEX", "notafiscal", """idPedido"": ""N" & nBase & """").Single)
        ' After sending, the invoice reads S in CFIAECNOT and -1 in CFIRRMNOT.
        Assert.Equal(CObj("S|-1"), Sql("SELECT CFIAECNOT || '|' || CFIRRMNOT FROM MXNOTCFI WHERE CFICODNOT = @p0", nBase))
    End Sub

    <Fact>
    Public Sub EConnex_StockChangeOfAListedProductIsSent()
        Dim cCod = "C" & nBase
        ConfiguraLoja()
        Produto(cCod, nBase)
        ' The product is listed at store 1 with CFISINPEC 'N'.
        Sql("INSERT INTO MXPECCFI (CFIPROPEC, CFINLJPEC, CFISINPEC) VALUES (@p0, 1, 'N')", cCod)
        Sequencia("OEC", "EST", nBase - 1)
        Sequencia("EST", "UPE", nBase - 3)
        Dim o As New csUploadProdutosEConnex(Celula())
        o.IniciarProcesso()

        ' Execute runs on the object in the service's oEstoque field and is given its oUX field.
        Chama(Campo(o, "oEstoque"), "Execute", Campo(o, "oUX"))

        Assert.Single(Enviado("ECONNEX", "estoque", """sku"": """ & cCod & """"))
        ' As in the shop's stock upload, the row gets nBase − 3, the counter's value.
        Assert.Equal(CObj(CDec(nBase - 3)), Sql("SELECT CFIUPEEST FROM MXESTCFI WHERE CFIPROEST = @p0", cCod))
    End Sub

    <Fact>
    Public Sub AccountCards_RefusedSettlementStatusLeavesEveryInstalmentAsItWas()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Dim nLoja = 100 + nBase Mod 9000
        Sql("INSERT INTO MXLOJCFI (CFICODLOJ, CFIFANLOJ, CFICTKLOJ) VALUES (@p0, 'LOJA', 'KEY')", nLoja)
        ' Two instalments, 1 and 2, of sale nBase.
        Sql("INSERT INTO MXCCDCFI (CFICODCCD, CFINPCCCD, CFINLJCCD, CFIHRLCCD) VALUES (@p0, 1, @p1, '10:00'), (@p0, 2, @p1, '10:00')", nBase, nLoja)
        Sql("DELETE FROM MXDICCFI WHERE CFINOMDIC IN ('CFIDTCCCD', 'CFITXCCCD', 'CFIVLCCCD')")
        Sql("INSERT INTO MXDICCFI (CFINOMDIC, CFIDESDIC, CFITIPDIC, CFITAMDIC, CFIDECDIC, CFISTADIC) VALUES ('CFIDTCCCD', 'Recebimento', 'D', 8, 0, '2'), ('CFITXCCCD', 'Taxa', 'N', 6, 2, '2'), ('CFIVLCCCD', 'Líquido', 'N', 12, 2, '2')")
        Arquivo("CONCILIADOR", "token.json", "{'token': 'tk'}")
        ' The two settlements (parcelaId nBase + 1 and nBase + 2) are joined and wrapped in
        ' brackets into one JSON array.
        Arquivo("CONCILIADOR", "baixas.json", String.Join(",", {1, 2}.Select(Function(n) "{'parcelaId': " & (nBase + n) & ", 'referencia': '" & nBase & "', 'parcela': " & n & ", 'unidadeNegocioId': " & nLoja & ", 'dataRecebimento': '" & Today.ToString("yyyy-MM-dd") & "', 'taxa': 8.75, 'valorLiquido': 241.25}")).Insert(0, "[") & "]")
        ' Makes the service refuse the status_baixa request; the file is deleted in Finally so
        ' other tests are not refused.
        Arquivo("CONCILIADOR", "erros/status_baixa.txt", "recusado")
        Dim o As New csAccountCards(Celula())
        Try
            Chama(o, "ExecuteBaixa", Campo(o, "oAC"))
        Finally
            File.Delete(Path.Combine(maxServicoWeb.Pasta("CONCILIADOR"), "erros", "status_baixa.txt"))
        End Try

        ' Each instalment's change is rolled back with its history when the service refuses its status.
        Assert.Equal(CObj(0L), Sql("SELECT COUNT(*) FROM MXCCDCFI WHERE CFICODCCD = @p0 AND CFINLJCCD = @p1 AND CFIVLCCCD = 241.25", nBase, nLoja))
        Assert.Equal(CObj(0L), Sql("SELECT COUNT(*) FROM MXMCDCFI WHERE CFICCDMCD = @p0 AND CFINLJMCD = @p1", nBase, nLoja))
    End Sub

    <Fact>
    Public Sub EConnex_AtivarOnAStoppedServiceDownloadsAtTheNextTick()
        Dim cId = "A" & nBase
        Arquivo("ECONNEX", "vendas.json", Venda(cId))
        Dim o As New csDownloadVendasEConnex(Celula())
        Try
            ' Turns the service on, then fires one timer tick by hand instead of waiting for the
            ' timer.
            Chama(o, "btService", Nothing, EventArgs.Empty)
            Chama(o, "tmrExecuta_Elapsed", Nothing, EventArgs.Empty)
            ' Espera keeps checking until the order arrives, since the download runs on the
            ' service's worker.
            Assert.True(Espera(Function() CLng(Sql("SELECT COUNT(*) FROM MXPEDCFI WHERE CFIORIPED = 'X' AND CFISEUPED = @p0", cId)) = 1))
        Finally
            ' Clears the shared active flag, waits for the worker, then stops the timer so the
            ' service does not keep downloading during later tests.
            maxSTD.mxIntegraDownLoadEConnex_Ativo = False
            Espera(Function() Not CType(Campo(o, "bwExecute"), BackgroundWorker).IsBusy)
            CType(Campo(o, "tmrExecute"), System.Windows.Forms.Timer).Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Replicacao_ChangeTheRemoteRefusesHoldsBackNoLaterChange()
        Sql("UPDATE MXCTRCFI SET CFIRENCTR = '127.0.0.1', CFIRPOCTR = 5432, CFIRBDCTR = 'cs_replica'")
        Call New maxCFG().StartCFG()
        Sql("DELETE FROM MXDICCFI WHERE CFINOMDIC IN ('CFICODLIS', 'CFIDESLIS', 'CFIESPLIS')")
        Sql("INSERT INTO MXDICCFI (CFINOMDIC, CFIDESDIC, CFITIPDIC, CFITAMDIC, CFIDECDIC, CFISTADIC) VALUES ('CFICODLIS', 'Código', 'C', 9, 0, '2'), ('CFIDESLIS', 'Descrição', 'C', 60, 0, '2'), ('CFIESPLIS', 'Especificação', 'M', 10, 0, '2')")
        ' NOT VALID makes the constraint check only rows written from now on, so existing remote
        ' rows named RECUSADO do not stop it from being added.
        SqlEm("cs_replica", "ALTER TABLE MXLISCFI DROP CONSTRAINT IF EXISTS ck_recusado, ADD CONSTRAINT ck_recusado CHECK (CFIDESLIS <> 'RECUSADO') NOT VALID")
        ' A failure's message also goes to the host window's tray icon.
        If frmMain.mxNotificacao Is Nothing Then frmMain.mxNotificacao = New System.Windows.Forms.NotifyIcon
        Dim o = NovaReplicacao()
        ' The refused change is logged before the accepted one.
        Dim nId1 = Sql("INSERT INTO MXLISCFI (CFICODLIS, CFIDESLIS) VALUES (@p0, 'RECUSADO') RETURNING ID", "F" & nBase)
        Dim nId2 = Sql("INSERT INTO MXLISCFI (CFICODLIS, CFIDESLIS) VALUES (@p0, 'ACEITO') RETURNING ID", "G" & nBase)
        Try
            ' Each failed batch makes the next run send one change; the refused one must not stay first.
            For i = 1 To 20
                Chama(o, "Execute", Campo(o, "oRP"))
                ' The loop stops as soon as the accepted row reaches the remote, and it runs at
                ' most 20 times.
                If SqlEm("cs_replica", "SELECT COUNT(*) FROM MXLISCFI WHERE ID = @p0", nId2).Equals(1L) Then Exit For
            Next
            Assert.Equal(CObj("ACEITO"), SqlEm("cs_replica", "SELECT CFIDESLIS FROM MXLISCFI WHERE ID = @p0", nId2))
        Finally
            ' Removes the constraint, and removes the refused change from the log, so later runs
            ' do not keep retrying it.
            SqlEm("cs_replica", "ALTER TABLE MXLISCFI DROP CONSTRAINT IF EXISTS ck_recusado")
            Sql("DELETE FROM MXRPLCFI WHERE CFITABRPL = 'MXLISCFI' AND CFIKEYRPL = @p0", nId1.ToString)
        End Try
    End Sub
End Class
