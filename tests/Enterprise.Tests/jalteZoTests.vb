Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports jalteZo
Imports maxUtilitarios.Componentes.Configuracoes
Imports Xunit

' 008's host: the window and its services as frmMain makes and starts them, run by their
' own timers on rows each test makes (codes of its own). Like 005's tests, they bind port 4040 and
' take the print queue MXFILCFI, so they run in 005's collection, one at a time.
<Collection("PrintServerCysania")>
Public Class jalteZoTests
    ''' <summary>
    ''' nBase is a random multiple of 10 from 900000 to 989990, since Next(0, 9000) gives 0 to 8999.
    ''' xUnit builds a new instance for each test, so each test gets its own block of codes (nBase,
    ''' nBase + 1, nBase + 2). For example, a draw of 123 gives 901230.
    ''' </summary>
    Private ReadOnly nBase As Integer = 900000 + New Random().Next(0, 9000) * 10

    ''' <summary>
    ''' Runs before every test, because each test gets a fresh instance. The Call form is needed
    ''' because a Visual Basic statement cannot start with New.
    ''' </summary>
    Public Sub New()
        Call New maxCFG().StartCFG()
    End Sub

    ''' <summary>Stops a service's timers once its workers are idle, so it takes no rows of later tests.</summary>
    Private Shared Sub Para(o As Object)
        ' GetFields with NonPublic returns only the fields declared on the object's runtime type,
        ' not the private fields of its base classes, so workers and timers held there are not
        ' found.
        Dim aCampos = o.GetType.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
        ' Fields that hold no BackgroundWorker, or a null one, count as idle. The timers are
        ' stopped only after every worker has finished its pass.
        Espera(Function() aCampos.Select(Function(c) TryCast(c.GetValue(o), BackgroundWorker)).All(Function(b) b Is Nothing OrElse Not b.IsBusy))
        ' With these imports, Timer is System.Windows.Forms.Timer, so timers of any other kind
        ' keep running.
        For Each oTimer In aCampos.Select(Function(c) TryCast(c.GetValue(o), Timer)).Where(Function(t) t IsNot Nothing)
            oTimer.Stop()
        Next
    End Sub

    ''' <summary>
    ''' Keys take the form "Section|Name", as every call in these tests writes them.
    ''' </summary>
    Private Shared Sub Ini(cChave As String, cValor As String)
        maxLojAux.maxCFGINI.hIniFile(cChave) = cValor
    End Sub

    <Fact>
    Public Sub Start_OnePanelPerServiceTheFlagsTurnOn_InA2x2Grid_ControlFileDeletedOnClose()
        ' Both flags are off, so only the services that are always made get a panel in the grid.
        Ini("ModoSistema|Restaurante", "N") : Ini("ModoSistema|USA_REPLICACAO", "N")
        ' Writes the control file with a start status, the same way the heartbeat test writes it,
        ' so its removal on Close can be checked.
        utiUpdControl("inicio")
        Dim f As New frmMain
        f.Show()
        ' Pumps the pending window messages so the form's startup work has run before its controls
        ' are read.
        Application.DoEvents()
        Dim oTBL = f.Controls.OfType(Of TableLayoutPanel).Single
        ' Quotes and WhatsApp are always made: 1 + 2 = 3 services give 2 columns and 2 rows.
        Assert.Equal({2, 2}, {oTBL.ColumnCount, oTBL.RowCount})
        ' The panels sit one level inside the grid's cell controls, so each cell's children are
        ' searched. The header order follows the grid's Controls order.
        Dim aHeaders = oTBL.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.OfType(Of csPanelService)).Select(Function(p) p.mxHeader).ToArray
        ' There are three services but only two panels: the third service is reached below through
        ' the form's non-public oSS field, not through a panel.
        Assert.Equal(2, aHeaders.Length)
        Assert.StartsWith("Mensagens WhatsApp", aHeaders(0))
        Assert.StartsWith("Converte orçamentos em reservas", aHeaders(1))
        Assert.True(File.Exists(cControl))
        f.Close()
        ' Closing the form is what deletes the control file. The file existed just before Close.
        Assert.False(File.Exists(cControl))
        ' Close does not stop the services' timers. Para stops them so they take no rows made by
        ' later tests.
        Para(f.oPO) : Para(f.oWA) : Para(Campo(f, "oSS"))
    End Sub

    <Fact>
    Public Sub InstallId_FirstUseStoresIt_AThreePartIdFromElsewhereIsReplaced()
        ' With the 'UTI' row gone, utiInit goes down its first-use path and stores the id.
        Sql("DELETE FROM MXCIICFI WHERE CFICODCII = 'UTI'")
        ' The expected id has two parts: the machine name and the working directory, joined by
        ' "|".
        Dim cId = Environment.MachineName & "|" & Directory.GetCurrentDirectory
        Dim oConn As New maxUtilitarios.Componentes.BancoDados.maxConexao()
        ' utiInit must fill nFile, because it is Nothing here and closed after each call. Closing
        ' it means no handle is held into the next call.
        Dim nFile As FileStream = Nothing
        Assert.True(utiInit(nFile, oConn))
        nFile.Close()
        Assert.Equal(cId, Sql("SELECT CFINIDCII FROM MXCIICFI WHERE CFICODCII = 'UTI'"))
        ' A three-part id, as if stored from another machine and folder. The next call overwrites
        ' it with this machine's two-part id.
        Sql("UPDATE MXCIICFI SET CFINIDCII = 'PC9|C:\APP|X' WHERE CFICODCII = 'UTI'")
        Assert.True(utiInit(nFile, oConn))
        nFile.Close()
        Assert.Equal(cId, Sql("SELECT CFINIDCII FROM MXCIICFI WHERE CFICODCII = 'UTI'"))
    End Sub

    <Fact>
    Public Sub Heartbeat_ControlFileIsNotRewrittenWithinTenSeconds_IsAtTheTimersTenSecondTick()
        ' Writes the file and records the time of that write. After the delete, the plain call
        ' comes within 10 s, so nothing is rewritten.
        utiUpdControl("x")
        File.Delete(cControl)
        utiUpdControl()
        Assert.False(File.Exists(cControl))
        ' The timer ticks 10 s (and a little) after the last write: that tick rewrites the file.
        GetType(frmMain).Assembly.GetType("jalteZo.jalteZoFuncoes").GetField("cBRAVIRA_Control", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, Now.AddSeconds(-10.2))
        utiUpdControl()
        Assert.True(File.Exists(cControl))
    End Sub

    ''' <summary>What the status socket answers to a request naming cChave.</summary>
    Private Shared Function Pergunta(cChave As String) As String
        ' The request runs off the test thread, and the test waits on it through Espera.
        Dim t = Threading.Tasks.Task.Run(Function()
                                             Using c As New Net.Sockets.TcpClient("127.0.0.1", 4040), s = c.GetStream, r As New StreamReader(s)
                                                 ' The key is the request path, and the empty line
                                                 ' ends the headers. The request is HTTP/1.0 and
                                                 ' nothing asks to keep the connection, so ReadToEnd
                                                 ' returns once the server closes the stream.
                                                 Dim b = Text.Encoding.ASCII.GetBytes("GET /" & cChave & " HTTP/1.0" & vbCrLf & vbCrLf)
                                                 s.Write(b, 0, b.Length)
                                                 Return r.ReadToEnd
                                             End Using
                                         End Function)
        Espera(Function() t.IsCompleted)
        Return t.Result
    End Function

    <Fact>
    Public Sub StatusSocket_AnswersEachKeysState_UnknownKeyIsInvalid()
        Dim f As New frmMain
        ' The socket is given the form, and oNE is set on the form afterwards. The answers for
        ' NotouME therefore come from the form's services.
        Dim oSS As New csServerSocket("127.0.0.1", f)
        f.oNE = New csIntegraNotasEntrada(Celula())
        ' The flag is switched between two requests without restarting the socket, so it is read
        ' again for each request.
        maxSTD.mxIntegraNotouMe_Ativo = True
        oSS.IniciarProcesso()
        Assert.Contains("<body>NotouME ativo</body>", Pergunta("NotouME"))
        maxSTD.mxIntegraNotouMe_Ativo = False
        Assert.Contains("<body>NotouME inativo</body>", Pergunta("NotouME"))
        ' PagueMax and IFoodRouter have no service set on this form, and these are their answers
        ' in that state.
        Assert.Contains("<body>Desativado</body>", Pergunta("PagueMax"))
        Assert.Contains("<body>IFoodRouter Inativo</body>", Pergunta("IFoodRouter"))
        Assert.Contains("<body>Chave invalida.</body>", Pergunta("Outra"))
        ' Closing the listening socket frees port 4040 for the next test in the collection, before
        ' the timers are stopped.
        CType(Campo(oSS, "serverSocket"), Net.Sockets.Socket).Close()
        Para(oSS)
    End Sub

    <Fact>
    Public Sub PrintServer_QueuedTicketIsPrintedAndLeavesTheQueue_AutomaticBillIsPrinted()
        ' The ticket text carries nBase, so both the queue check and the printed line match only
        ' this test's row.
        Dim cTicket = "MESA " & nBase & " - 2x CAFE"
        Dim nRpa = nBase
        ' The queued text is the ticket, then "x", then the printer name, joined by "|". The
        ' printer name carries nBase, so ArquivoImpressora gives this test a file of its own.
        Sql("INSERT INTO MXFILCFI (CFITXTFIL) VALUES (@p0)", cTicket & "|x|cozinha" & nBase)
        ' The order starts in status 4. Once the bill is printed automatically it is expected in
        ' status 5, which the wait below checks.
        Sql("INSERT INTO MXRPACFI (CFICODRPA, CFISTARPA) VALUES (@p0, 4)", nRpa)
        Sql("INSERT INTO MXPEDCFI (CFICODPED, CFINLJPED, CFIORIPED, CFITPVPED, CFISTAPED, CFIRPAPED, CFIVALPED) VALUES (@p0, 1, 'M', '1', 'Orçam', @p0, 13)", nRpa)
        ' The items come to 2 × 4 + 1 × 5 = 13, which matches CFIVALPED and the TOTAL line of the
        ' bill.
        Sql("INSERT INTO MXITECFI (CFIPEDITE, CFIPROITE, CFIDESITE, CFIQTDITE, CFIPRCITE) VALUES (@p0, 'C1', 'CAFE', 2, 4), (@p0, 'B2', 'BOLO', 1, 5)", nRpa)
        Ini("ModoSistema|ImprimeContaAuto", "S")
        Dim oPS As New jalteZo.csPrintServerCysania(Celula())
        oPS.IniciaProcesso()
        Dim cCozinha = maxLib.maxRestaurante.maxCysaniaImpressao.ArquivoImpressora("cozinha" & nBase)
        Dim cConta = maxLib.maxRestaurante.maxCysaniaImpressao.ArquivoImpressora("conta")
        ' The wait ends only when both are true: the kitchen file exists and the order has moved
        ' to status 5.
        Assert.True(Espera(Function() File.Exists(cCozinha) AndAlso CLng(Sql("SELECT COUNT(*) FROM MXRPACFI WHERE CFICODRPA = @p0 AND CFISTARPA = 5", nRpa)) = 1))
        ' The timers are stopped before the files are read, so no later pass writes to them while
        ' the test reads.
        Para(oPS)
        oPS.EncerrarProcesso()
        Assert.Equal(cTicket, File.ReadAllLines(cCozinha)(0))
        ' The printed ticket must be gone from the queue. LIKE with the ticket prefix also matches
        ' the "|x|cozinha…" rest of the row.
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM MXFILCFI WHERE CFITXTFIL LIKE @p0", cTicket & "%"))
        ' CRLF is reduced to LF before the compare. Amounts use N2 in the current culture, so the
        ' expected text follows that culture; for example, C1 gives 2 × 4.00 = 8.00.
        Assert.Contains($"CONTA - Pedido {nRpa}{vbLf}C1 CAFE: 2 x {4D:N2} = {8D:N2}{vbLf}B2 BOLO: 1 x {5D:N2} = {5D:N2}{vbLf}TOTAL {13D:N2}{vbLf}-",
                        File.ReadAllText(cConta).Replace(vbCrLf, vbLf))
    End Sub

    <Fact>
    Public Sub Quotes_InStockBecomesAReservation_MachineMadeIsRefusedAndTagged_ShortOfStockStaysAndAlerts()
        ' The product code is nBase as text. "S" & cPro is the short-stock product.
        Dim cPro = nBase.ToString
        Sql("INSERT INTO MXCPGCFI (CFICODCPG, CFIDESCPG, CFIINDCPG, CFIREFCPG, CFIPARCPG) VALUES (@p0, 'A VISTA', 1, 'AV', 1)", cPro)
        ' In store 1 the product has 10 units and the S product has 1. Each quote asks for 2
        ' units, and "||" joins the strings in the SQL.
        Sql("INSERT INTO MXESTCFI (CFIPROEST, CFINLJEST, CFIESTEST) VALUES (@p0, 1, 10), ('S' || @p0, 1, 1)", cPro)
        ' nBase is in stock. nBase + 1 is machine-made (CFIMAQITE 'S'). nBase + 2 orders the S
        ' product, which has too little stock.
        For Each n In {nBase, nBase + 1, nBase + 2}
            Sql("INSERT INTO MXPEDCFI (CFICODPED, CFINLJPED, CFIORIPED, CFISTAPED, CFIDTEPED, CFICPGPED, CFIVALPED, CFICLBPED, CFINCLPED, CFIFANPED)
                 VALUES (@p0, 1, 'X', 'Orçam', current_date, @p1, 50, '', 'CLIENTE', 'C')", n, cPro)
            Sql("INSERT INTO MXITECFI (CFIPEDITE, CFINLJITE, CFIPROITE, CFIQTDITE, CFIMAQITE) VALUES (@p0, 1, @p1, 2, @p2)", n, If(n = nBase + 2, "S" & cPro, cPro), If(n = nBase + 1, "S", "N"))
        Next
        Ini("Orcamentos|Provenien", "SNN")
        maxSTD.mxProcessaOrcamento_Ativo = True
        Dim oPO As New csProcessaOrcamento(Celula())
        oPO.IniciarProcesso()
        Try
            ' The machine-made quote is tagged in CFIAUXPED with the class name and keeps its
            ' "Orçam" status.
            Assert.True(Espera(Function() CStr(Sql("SELECT CFIAUXPED FROM MXPEDCFI WHERE CFICODPED = @p0", nBase + 1)) = "csProcessaOrcamento"))
            Assert.True(Espera(Function() CStr(Sql("SELECT CFISTAPED FROM MXPEDCFI WHERE CFICODPED = @p0", nBase)) = "Reser"))
            ' The reservation takes its description from the payment-term row inserted above.
            Assert.Equal("A VISTA", Sql("SELECT CFIDESPED FROM MXPEDCFI WHERE CFICODPED = @p0", nBase))
            Assert.Equal("Orçam", Sql("SELECT CFISTAPED FROM MXPEDCFI WHERE CFICODPED = @p0", nBase + 1))
            ' An alert e-mail naming the short product must be among the messages sent.
            Assert.True(Espera(Function() maxUtilitarios.maxServicoWeb.Enviados("EMAIL", "alerta").Any(Function(c) File.ReadAllText(c).Contains("Produto S" & cPro & ": pedido 2"))))
            ' The short-of-stock quote stays a quote and gets no tag.
            Assert.Equal({"Orçam", ""}, {Sql("SELECT CFISTAPED FROM MXPEDCFI WHERE CFICODPED = @p0", nBase + 2), Sql("SELECT CFIAUXPED FROM MXPEDCFI WHERE CFICODPED = @p0", nBase + 2)})
        Finally
            ' The Finally block turns the flag off and stops the timers even when an assertion
            ' fails.
            maxSTD.mxProcessaOrcamento_Ativo = False
            Para(oPO)
            ' A quote left behind would be taken again by every later pass.
            Sql("DELETE FROM MXPEDCFI WHERE CFICODPED BETWEEN @p0 AND @p1", nBase, nBase + 2)
        End Try
    End Sub

    <Fact>
    Public Sub WhatsApp_QueuedMessageIsFilledFromItsTemplateSentAndDated()
        ' The operation code is "W" plus nBase mod 100000. For example, 901230 gives "W1230".
        Dim cOpe = "W" & (nBase Mod 100000)
        Sql("INSERT INTO MXPEDCFI (CFICODPED, CFINLJPED, CFINCLPED, CFIVALPED) VALUES (@p0, 1, 'MARIA', 42)", nBase)
        ' The <CFINCLPED> and <CFICODPED> placeholders take values from the order row. <BR> ends
        ' up as the escaped "\r\n" checked below.
        Sql("INSERT INTO MXMSECFI (CFIOPEMSE, CFITXTMSE) VALUES (@p0, 'Ola <CFINCLPED>, pedido <CFICODPED><BR>Obrigado')", cOpe)
        ' The message row points at order nBase through origin 'PED' and document nBase. Its phone
        ' number carries nBase, so this test's payload can be found.
        Sql("INSERT INTO MXMWHCFI (CFICODMWH, CFINLJMWH, CFIOPEMWH, CFIORIMWH, CFIDOCMWH, CFIFONMWH) VALUES (@p0, 1, @p1, 'PED', @p2, @p3)", nBase, cOpe, nBase.ToString, "55659" & nBase)
        maxSTD.mxWhatsApp_Ativo = True
        Dim oWA As New csEnviarWhatsApp(Celula())
        oWA.IniciaProcesso()
        Try
            ' CFIDAEMWH is set once the message has been handled, so the test waits until it is no
            ' longer null.
            Assert.True(Espera(Function() Not IsDBNull(Sql("SELECT CFIDAEMWH FROM MXMWHCFI WHERE CFICODMWH = @p0", nBase))))
        Finally
            maxSTD.mxWhatsApp_Ativo = False
            Para(oWA)
        End Try
        ' The payload is JSON text, so the line break from <BR> appears as the escaped "\r\n".
        Assert.Contains(maxUtilitarios.maxServicoWeb.Enviados("WHATSAPP", "mensagem").Select(Function(c) File.ReadAllText(c)),
                        Function(c) c.Contains("""fone"": ""55659" & nBase & """") AndAlso c.Contains("Ola MARIA, pedido " & nBase & "\r\nObrigado"))
    End Sub
End Class
