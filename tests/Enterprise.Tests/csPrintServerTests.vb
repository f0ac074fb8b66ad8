Imports System.IO
Imports csPrintServer
Imports maxUtilitarios.Componentes.Configuracoes
Imports Xunit

' 001: each test makes its own store, orders, deliveries and transfers (codes of its own) and prints them
' through the DAOs as a caller does (mxParametros, GetDados, GenerateRDLC, Imprimir); the printing
' stand-in writes the report to a file, read back here.
Public Class csPrintServerTests
    ''' <summary>
    ''' One random source shared by every test of the class; NovaLoja draws store codes from it, so
    ''' tests writing to the same database rarely meet each other's rows.
    ''' </summary>
    Private Shared ReadOnly oRnd As New Random

    ''' <summary>A store with its settings, a customer and an order with two items; gives the store code.</summary>
    Private Shared Function NovaLoja(Optional cPa4 As String = "") As Integer
        ' Random.Next excludes its upper bound, so codes run from 100000 to 999998. The same
        ' number is both the store code and the customer code, which is why NovoPedido can pass
        ' the store as the order's customer.
        Dim nLoja = oRnd.Next(100000, 999999)
        Sql("INSERT INTO MXLOJCFI (CFICODLOJ, CFIRAZLOJ, CFIFANLOJ, CFINOMLOJ) VALUES (@p0, 'Loja ' || @p0, 'LOJA' || @p0, 'Loja')", nLoja)
        Sql("INSERT INTO MXCLICFI (CFICODCLI, CFINOMCLI) VALUES (@p0, 'Cliente ' || @p0)", nLoja)
        ' These settings live in shared maxCFG fields and outlast the test. CFIDCPCTR = 2 later
        ' prints as DCP=2 and CFIDCPCTR=2. Tests that pass cPa4 put CFIPA4CTR back to empty
        ' themselves.
        maxCFG.CFIPA4CTR = cPa4 : maxCFG.CFIDCPCTR = 2 : maxCFG.CFINLJCTR = nLoja : maxCFG.CFIUCTCTR = "S" : maxCFG.CFIICFCTR = ""
        Return nLoja
    End Function

    ''' <summary>
    ''' Inserts an order in status 'Reser' with nItens items and returns its SR_RECNO, the key the
    ''' print DAOs receive. Item i gets product "P" &amp; i, quantity i and price 2.5, so two items
    ''' total 1 × 2.5 + 2 × 2.5 = 7.5.
    ''' </summary>
    Private Shared Function NovoPedido(nLoja As Integer, nCod As Integer, nItens As Integer) As Integer
        Dim nRecno = CInt(Sql("INSERT INTO MXPEDCFI (CFICODPED, CFINLJPED, CFICLIPED, CFISTAPED, CFIOB1PED) VALUES (@p0, @p1, @p1, 'Reser', 'obs') RETURNING SR_RECNO", nCod, nLoja))
        ' With nItens = 0 the loop is skipped and the order has no items, the case in which
        ' GetDados returns False.
        For i = 1 To nItens
            Sql("INSERT INTO MXITECFI (CFIPEDITE, CFINLJITE, CFIPROITE, CFIDESITE, CFIEMBITE, CFIQTDITE, CFIPRCITE) VALUES (@p0, @p1, @p2, 'Item ' || @p2, 'UN', @p3, 2.5)", nCod, nLoja, "P" & i, CDec(i))
        Next
        Return nRecno
    End Function

    ''' <summary>Prints record nRecno through DAO T; the export file's text (lines ending in vbLf), or Nothing when GetDados finds nothing.</summary>
    Private Shared Function Imprime(Of T As DAO.csRelImpDAO)(nRecno As Long) As String
        ' A new viewer is made for each print and disposed when the function returns; the DAO is
        ' bound to it through its constructor.
        Using oViewer As New Microsoft.Reporting.WinForms.ReportViewer
            ' Activator needs T to have a public constructor taking the viewer. GetType(T) is also
            ' passed in the parameters on the next line.
            Dim oDAO = DirectCast(Activator.CreateInstance(GetType(T), oViewer), DAO.csRelImpDAO)
            oDAO.mxParametros = New Model.csParamPrinter(nRecno, "PR1", 1, GetType(T))
            ' GetDados has to run first, because GenerateRDLC and Imprimir work on what it loaded.
            ' A False result ends the print with Nothing before either of them runs.
            If Not oDAO.GetDados() Then Return Nothing
            oDAO.GenerateRDLC()
            ' Imprimir returns the path of the file it wrote. CRLF becomes LF so the assertions
            ' can join expected lines with vbLf.
            Return File.ReadAllText(oDAO.Imprimir()).Replace(vbCrLf, vbLf)
        End Using
    End Function

    ''' <summary>
    ''' Writes a service answer with one relImpPed row per page number, each with product "P" &amp;
    ''' n. Payload(1, 2) spreads two rows over pages 1 and 2, while Payload(1, 1) puts both rows on
    ''' page 1.
    ''' </summary>
    Private Shared Sub Payload(ParamArray aPaginas As Integer())
        Dim ds As New sybeRel.wsDsVendas
        For Each n In aPaginas
            Dim oRow = ds.relImpPed.NewrelImpPedRow
            oRow.CFIPROITE = "P" & n : oRow.NumeroPagina = n
            ds.relImpPed.Rows.Add(oRow)
        Next
        ' WriteSchema stores the table schema with the rows, so the file reads back with its
        ' column types.
        ds.WriteXml(Path.Combine(maxUtilitarios.maxServicoWeb.Pasta("wsRelVendas"), "csRel_ImpressaoReserva.xml"), XmlWriteMode.WriteSchema)
    End Sub

    <Fact>
    Public Sub OrderPrintHoldsItsRowsAndParametersAndAnEmptyOrderPrintsNothing()
        Dim nLoja = NovaLoja()
        Dim cTxt = Imprime(Of DAO.csRelImpPedDAO)(NovoPedido(nLoja, 7001, 2))

        Assert.Contains("Relatorio: csRelVenImpressaoPedidoProc.rdlc", cTxt)
        Assert.Contains("[csRelImpPed] 2 linha(s)", cTxt)
        Assert.Contains("ItemEstoque=P2 |", cTxt)
        ' 7.5 is the two-item total traced in NovoPedido.
        Assert.Contains("ValSubTotal=7.5 |", cTxt)
        Assert.Contains("[csRelImpPedParam] 1 linha(s)" & vbLf & "lClicsPantanal=False | lImpAssinatura=N | LogoEmpresa=<", cTxt)
        ' Printing also marks the order: CFIIMPPED becomes "S".
        Assert.Equal("S", Sql("SELECT CFIIMPPED FROM MXPEDCFI WHERE CFICODPED = 7001 AND CFINLJPED = @p0", nLoja))
        ' A second order in the same store with no items: GetDados finds nothing, so Imprime gives
        ' Nothing.
        Assert.Null(Imprime(Of DAO.csRelImpPedDAO)(NovoPedido(nLoja, 7002, 0)))
    End Sub

    <Fact>
    Public Sub KeyLookupTakesStoreAndCodeOfTheRecordNotAnotherStoresOrderOfTheSameCode()
        ' Each of the two stores gets an order 7003. The other store's order has one item and the
        ' printed one has three, so three rows show that the lookup kept the record's store as
        ' well as its code.
        Dim nLoja = NovaLoja(), nOutra = NovaLoja()
        NovoPedido(nOutra, 7003, 1)
        Dim cTxt = Imprime(Of DAO.csRelImpPedDAO)(NovoPedido(nLoja, 7003, 3))

        Assert.Contains($"URL: csRelImpPedDAO?SR_RECNO=", cTxt)
        Assert.Contains($"&CFICODPED=7003&CFINLJPED={nLoja}", cTxt)
        Assert.Contains("[csRelImpPed] 3 linha(s)", cTxt)
    End Sub

    <Fact>
    Public Sub ServiceTablesAreTheSourcesAndManyPagesTakeTheManyPageLayout()
        ' With CFIPA4CTR "3" the print reads the service answer that Payload writes, so its
        ' sources are relImpPed and relImpPedParameters rather than csRelImpPed.
        Dim nLoja = NovaLoja("3")
        Payload(1, 2)
        Dim cTxt = Imprime(Of DAO.csRelImpPedDAO)(NovoPedido(nLoja, 7004, 1))
        ' The setting is reset before the assertions, so a failing assertion does not leave the
        ' shared setting on for later tests.
        maxCFG.CFIPA4CTR = ""

        Assert.Contains("Relatorio: csRelVenImpressaoPedidoLorreVan.rdlc", cTxt)
        Assert.Contains("[relImpPed] 2 linha(s)", cTxt)
        Assert.Contains("[relImpPedParameters] 1 linha(s)", cTxt)
        Assert.Contains("DCP=2 |", cTxt)
        ' The last request sent to wsRelVendas carries the order code, its store, LJTERM=1 and the
        ' customer, which here equals the store code.
        Assert.Contains($"CFICODPED=7004&CFINLJPED={nLoja}&LJTERM=1&CFICLIPED={nLoja}&", File.ReadAllText(maxUtilitarios.maxServicoWeb.Enviados("wsRelVendas", "csRel_ImpressaoReserva").Last))
    End Sub

    <Fact>
    Public Sub LayoutChoice_OnePageServiceAnswerTakesTheOnePageLayout()
        ' Setting "2" with both payload rows on page 1 selects the one-page variant of the layout.
        Dim nLoja = NovaLoja("2")
        Payload(1, 1)
        Dim cTxt = Imprime(Of DAO.csRelImpPedDAO)(NovoPedido(nLoja, 7005, 1))
        maxCFG.CFIPA4CTR = ""

        Assert.Contains("Relatorio: csRelVenImpressaoPedidoLorreVan1Pagina.rdlc", cTxt)
    End Sub

    <Fact>
    Public Sub PackingListOfAnOrderWithCarrierAndDelivery()
        Dim nLoja = NovaLoja()
        Dim nRecno = NovoPedido(nLoja, 7006, 2)
        ' The carrier's code is the store code, so TransportadoraCodigo and TransportadoraNome can
        ' be predicted in the assertion.
        Sql("INSERT INTO MXTRACFI (CFICODTRA, CFINOMTRA) VALUES (@p0, 'Transp ' || @p0)", nLoja)
        Sql("UPDATE MXPEDCFI SET CFITRAPED = @p0 WHERE SR_RECNO = @p1", nLoja, nRecno)
        ' Delivery 88 of order 7006 has the store as its depot. It prints as EntregaCodigo=88 and
        ' as DepositoRetirada=LOJA plus the store code, which is the store's CFIFANLOJ.
        Sql("INSERT INTO MXPETCFI (CFICODPET, CFINLJPET, CFITIPPET, CFIPEDPET, CFIDEPPET, CFIDENPET) VALUES (88, @p0, 'PED', 7006, @p0, '2026-12-16')", nLoja)
        ' With CFIIVRCTR "S" the parameters print lImprimeValores=True.
        maxCFG.CFIIVRCTR = "S"
        Dim cTxt = Imprime(Of DAO.csRelImpRomDAO)(nRecno)

        Assert.Contains($"Relatorio: csRelVenImpressaoRomaneioProc.rdlc", cTxt)
        Assert.Contains("[csRelImpRom] 2 linha(s)" & vbLf & $"ItemPrecoTotalTitulo=Total | TransportadoraCodigo={nLoja} | TransportadoraNome=Transp {nLoja} | TransportadoraEndereco= | DepositoRetirada=LOJA{nLoja} | EntregaCodigo=88 |", cTxt)
        Assert.Contains("[csRelImpRomParam] 1 linha(s)" & vbLf & "lImprimeValores=True |", cTxt)
        ' The packing-list DAO fills only its own sources and not those of the order print.
        Assert.DoesNotContain("[csRelImpPed]", cTxt)
    End Sub

    <Fact>
    Public Sub SeparationSlipOfADeliveryWithItsItemsUnderTheSourceNamesOfTheLayout()
        Dim nLoja = NovaLoja()
        Sql("INSERT INTO MXREPCFI (CFICODREP, CFINOMREP) VALUES (@p0, 'Rep')", nLoja)
        ' Delivery 501 for order 7007, in status 'Entre', with the store as both depot and
        ' representative. Its observation 'Ligar' is checked at the end.
        Dim nRecno = CInt(Sql("INSERT INTO MXPETCFI (CFICODPET, CFINLJPET, CFITIPPET, CFIPEDPET, CFINCLPET, CFISTAPET, CFIDEPPET, CFIREPPET, CFIDTEPET, CFIOB1PET) VALUES (501, @p0, 'PED', 7007, 'Maria', 'Entre', @p0, @p0, '2026-12-14', 'Ligar') RETURNING SR_RECNO", nLoja))
        ' Each array holds the product, the separation quantity (also written as CFIQENIPE) and
        ' CFIQTRIPE. P3 is the only item with CFIQTRIPE 1, and the slip lists two rows. PETVLR
        ' sums price 4 over P1 and P2: 4 × 3 + 4 × 2 = 20.
        For Each a In {New Object() {"P1", 3D, 0D}, New Object() {"P2", 2D, 0D}, New Object() {"P3", 1D, 1D}}
            Sql("INSERT INTO MXIPECFI (CFIPETIPE, CFINLJIPE, CFIPROIPE, CFIDESIPE, CFIEMBIPE, CFIPRCIPE, CFIQTPIPE, CFIQTDIPE, CFIQENIPE, CFIQTRIPE) VALUES (501, @p0, @p1, 'Item', 'UN', 4, @p2, 9, @p2, @p3)", nLoja, a(0), a(1), a(2))
        Next
        Dim cTxt = Imprime(Of DAO.csRelImpPedEntregaDAO)(nRecno)

        Assert.Contains("Relatorio: csRelExpPedidoEntregaProc.rdlc", cTxt)
        For Each cSource In {"[csRelExpSepitens] 2 linha(s)", "[csRelExpPedidoEntregaParam] 1 linha(s)", "[csRelCadInfoLoja] 1 linha(s)", "[csRelExpSepItensInfo] 1 linha(s)"}
            Assert.Contains(cSource, cTxt)
        Next
        Assert.Contains("CFIDESTES=NAO DEFINIDO | CFIDESIPE=Item | CFIQTPIPE=3 | CFIPRCIPE=4 | CFIEMBIPE=UN | PET_COD=501 | LOCAL_ESTOQUE= | PET_QTD_ENTREGA=3 | CFIPROIPE=" & vbLf, cTxt)
        ' The depot prints as its name followed by its code in parentheses.
        Assert.Contains($"DEPOSITO=LOJA{nLoja}({nLoja}) |", cTxt)
        Assert.Contains("OBSERVACAO=Ligar\n | PETVLR=20" & vbLf, cTxt)
        ' The slip records the print in CFIIMPPET as "ViaSeparacao".
        Assert.Equal("ViaSeparacao", Sql("SELECT CFIIMPPET FROM MXPETCFI WHERE SR_RECNO = @p0", nRecno))
    End Sub

    <Fact>
    Public Sub TransferPrintWithItemsAndTheReprintMarkAfterTheFirstPrint()
        Dim nLoja = NovaLoja()
        ' Transfer 125 in status 'SOK' with two observation lines, 'A' and 'B', which print joined
        ' as A\nB.
        Dim nRecno = CInt(Sql("INSERT INTO MXTRFCFI (CFICODTRF, CFINLJTRF, CFIDATTRF, CFISTATRF, CFILOJTRF, CFIOB1TRF, CFIOB2TRF) VALUES (125, @p0, '2026-12-14', 'SOK', @p0, 'A', 'B') RETURNING SR_RECNO", nLoja))
        Sql("INSERT INTO MXITFCFI (CFICODITF, CFINLJITF, CFIPROITF, CFIDESITF, CFIQTDITF, CFIEMBITF, CFIPRCITF) VALUES (125, @p0, 'P1', 'Item', 4, 'UN', 2.5)", nLoja)
        Dim cTxt = Imprime(Of DAO.csRelImpressaoTransferenciaDAO)(nRecno)

        Assert.Contains("Relatorio: csRelTrfImpressaoTransferenciasProc.rdlc", cTxt)
        ' CFITOTITF is quantity × price: 4 × 2.5 = 10.0.
        Assert.Contains("[csRelImpressaoTransferenciaItens] 1 linha(s)" & vbLf & "CFIPROITF=P1 | CFIDESITF=Item | CFIQTDITF=4 | CFIEMBITF=UN | CFIPRCITF=2.5 | CFINDQEMB=3 | CFITOTITF=10.0", cTxt)
        Assert.Contains($"[csRelCadInfoLoja] 1 linha(s)" & vbLf & $"CFIRAZLOJ=Loja {nLoja} |", cTxt)
        Assert.Contains("CFIOBSTRF=A\nB | CodigoConf=Código de confirmação nº ", cTxt)
        ' On the first print StatusImpresso is empty, and status 'SOK' reads as Processada.
        Assert.Contains("StatusImpresso= | StatusTransferencia=Processada | Origem=Loja solicitante |", cTxt)
        Assert.Contains("[csRelImpressaoTransferenciasParam] 1 linha(s)" & vbLf & "CFIDCPCTR=2 | CFIUCTCTR=False |", cTxt)
        ' Printing the same record again shows Reimpressão, so the first print left a mark on the
        ' transfer.
        Assert.Contains("StatusImpresso=Reimpressão |", Imprime(Of DAO.csRelImpressaoTransferenciaDAO)(nRecno))
    End Sub
End Class
