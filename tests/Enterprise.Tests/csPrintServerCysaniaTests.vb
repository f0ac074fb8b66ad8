Imports System.IO
Imports System.Windows.Forms
Imports maxLib.maxRestaurante
Imports maxUtilitarios.Componentes.Configuracoes
Imports Xunit

' 005's Form1 binds port 4040 and takes the queue MXFILCFI: its tests run one at a time.
<Collection("PrintServerCysania")>
Public Class csPrintServerCysaniaTests

    ''' <summary>Form1 shown (its Load runs) with UnidadePadrao = cUnidade; oTeste runs; the port is freed.</summary>
    Private Shared Sub ComForm(cUnidade As String, oTeste As Action(Of csPrintServerCysania.Form1))
        ' The old value is restored both right after Show and in Finally, whatever oTeste does.
        Dim cAntes As String = maxWinReg.csGetValue("UnidadePadrao")
        Dim f As New csPrintServerCysania.Form1
        Try
            maxWinReg.csSetValue("UnidadePadrao", cUnidade)
            ' Show runs Load with the test's UnidadePadrao; the next line puts the old value back
            ' so it does not outlive Load.
            f.Show()
            maxWinReg.csSetValue("UnidadePadrao", If(cAntes, ""))
            oTeste(f)
        Finally
            maxWinReg.csSetValue("UnidadePadrao", If(cAntes, ""))
            ' Closing the listening socket lets the next test bind port 4040 again. TryCast leaves
            ' nothing to close when Load made no socket.
            Dim oSock = TryCast(Campo(f, "serverSocket"), Net.Sockets.Socket)
            If oSock IsNot Nothing Then oSock.Close()
            f.Dispose()
        End Try
    End Sub

    Private Shared Function Impresso(cImpressora As String) As String
        ' Reads the file kept for that printer name; "" when nothing was printed to it.
        Dim cArq = maxCysaniaImpressao.ArquivoImpressora(cImpressora)
        Return If(File.Exists(cArq), File.ReadAllText(cArq), "")
    End Function

    ''' <summary>Lets the form's timers run until the rows are out of the queue (at most 20 s).</summary>
    Private Shared Sub EsvaziaFila(ParamArray aRecnos As Object())
        ' 420 rounds of 50 ms. Up to round 400 the queue is polled; once the rows are gone, i
        ' jumps to 400, leaving 20 rounds (about a second) of message pumping. The records are
        ' passed as Integer() so = any(@p0) binds an array.
        For i = 1 To 420
            If i < 400 AndAlso CLng(Sql("select count(*) from mxfilcfi where sr_recno = any(@p0)", aRecnos.Select(Function(x) CInt(x)).ToArray)) = 0 Then i = 400
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
    End Sub

    <Fact>
    Public Sub StartsOnThisMachineAndBindsItsAddress()
        ' The title carries the address and port bound.
        ComForm("127.0.0.1", Sub(f) Assert.Equal("Web Server Started ...[127.0.0.1:4040]", f.Text))
    End Sub

    <Fact>
    Public Sub ServerCheck_LocalhostInTestModeBindsTheLoopbackAddress()
        ' A failing Load goes to Application.ThreadException (else Mono shows its error dialog and waits).
        Dim oErro As Exception = Nothing
        ' An exception from Load is kept here and asserted only after the handler is removed, so
        ' it stays attached for no other test.
        Dim oTrata As Threading.ThreadExceptionEventHandler = Sub(s, e) oErro = e.Exception
        AddHandler Application.ThreadException, oTrata
        Try
            ComForm("localhost", Sub(f) Assert.Equal("Web Server Started ...[127.0.0.1:4040]", f.Text))
        Finally
            RemoveHandler Application.ThreadException, oTrata
        End Try
        Assert.Null(oErro)
    End Sub

    <Fact>
    Public Sub ServerCheck_TakesTheHostOfAUncPath()
        ComForm("\\127.0.0.1\PG", Sub(f)
                                      ' The host of the UNC path is expected both in the
                                      ' connection parameters and in the bound address.
                                      Assert.Equal("127.0.0.1", maxUtilitarios.Componentes.BancoDados.maxConexaoParametros.Values(0).Host)
                                      Assert.Equal("Web Server Started ...[127.0.0.1:4040]", f.Text)
                                  End Sub)
    End Sub

    <Theory>
    <InlineData("outroservidor")>
    <InlineData("127.0.0.10")>
    Public Sub ServerCheck_AnotherHostStopsAtTheMessageWithoutStarting(cUnidade As String)
        ' The program itself (it ends its own process), with its own registry (Mono: $HOME/.mono/registry).
        Dim cHome = Path.Combine(Path.GetTempPath(), "h005_" & Guid.NewGuid.ToString("N"))
        ' Mono keeps the CurrentUser registry under $HOME/.mono/registry, so a fresh HOME gives
        ' the process its own UnidadePadrao without touching the tests' registry.
        Dim cReg = Path.Combine(cHome, ".mono", "registry", "CurrentUser", "software", "norrilia", "control shop")
        Directory.CreateDirectory(cReg)
        File.WriteAllText(Path.Combine(cReg, "values.xml"), "<values><value name=""UnidadePadrao"" type=""string"">" & cUnidade & "</value></values>")
        Dim oInfo As New ProcessStartInfo("mono", "csPrintServerCysania.exe") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        oInfo.EnvironmentVariables("HOME") = cHome
        ' Still running after 8 s means it waits at its message, and nothing may listen on 4040.
        ' Kill runs whatever the asserts do.
        Using oProc = Process.Start(oInfo)
            Try
                Assert.False(oProc.WaitForExit(8000)) ' waiting at "Este módulo deve ser executado exclusivamente no servidor."
                Using oCli As New Net.Sockets.TcpClient
                    Assert.ThrowsAny(Of Net.Sockets.SocketException)(Sub() oCli.Connect("127.0.0.1", 4040))
                End Using
            Finally
                oProc.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PrintsTwoQueuedTicketsInOrderAndEmptiesTheQueue()
        Dim cPrn = "T" & Guid.NewGuid.ToString("N")
        ' The last '|' part names the printer; a GUID name gives each test a fresh output file.
        ' returning sr_recno yields the records EsvaziaFila waits on.
        Dim n1 = Sql("insert into mxfilcfi (cfitxtfil) values (@p0) returning sr_recno", "MESA 1 - PIZZA|A|" & cPrn)
        Dim n2 = Sql("insert into mxfilcfi (cfitxtfil) values (@p0) returning sr_recno", "MESA 2 - SUCO|B|" & cPrn)
        ComForm("127.0.0.1", Sub(f) EsvaziaFila(n1, n2))
        Assert.Equal(0L, CLng(Sql("select count(*) from mxfilcfi where sr_recno in (@p0, @p1)", n1, n2)))
        Dim cTxt = Impresso(cPrn)
        ' The range proves both that MESA 1 was printed and that it comes before MESA 2.
        Assert.InRange(cTxt.IndexOf("MESA 1 - PIZZA"), 0, cTxt.IndexOf("MESA 2 - SUCO") - 1)
    End Sub

    <Fact>
    Public Sub QueueText_DecodesQuotesCommasAndTime()
        Dim cPrn = "T" & Guid.NewGuid.ToString("N")
        ' Per the expected pattern, ¨ and the Chr(19) marks become single quotes and // a comma.
        ' The parenthesised select is replaced by the time it returns, quoted, with a one- or
        ' two-digit hour.
        Dim n1 = Sql("insert into mxfilcfi (cfitxtfil) values (@p0) returning sr_recno",
                     "X ¨A¨//" & Chr(19) & "B" & Chr(19) & " (select to_char(now(), 'HH24:MI:SS'))|C|" & cPrn)
        ComForm("127.0.0.1", Sub(f) EsvaziaFila(n1))
        Assert.Matches("^X 'A','B' '\d{1,2}:\d{2}:\d{2}[^']*'\n", Impresso(cPrn))
    End Sub

    <Fact>
    Public Sub PrintsTheBillOfTheNewestOpenOrderWithItsItemsAndTotalAndMarksTheRequestInterno()
        ' Fresh codes: the request is max+1, and the orders nPed−1, nPed and nPed+2 all lie above
        ' the current maximum.
        Dim nRpa = CInt(Sql("select coalesce(max(cficodrpa), 0) + 1 from mxrpacfi"))
        Dim nPed = CInt(Sql("select coalesce(max(cficodped), 0) + 10 from mxpedcfi"))
        Sql("insert into mxrpacfi (cficodrpa, cfistarpa) values (@p0, @p1)", nRpa, CInt(maxCysania.eStatusRPA.Imprimir))
        ' Three orders on one request: nPed (origin M, 'Orçam'), nPed+2 (origin C) and nPed−1
        ' ('Orcam' without the cedilla). Only nPed's bill is expected.
        Sql("insert into mxpedcfi (cficodped, cfioriped, cfitpvped, cfistaped, cfirpaped, cfivalped) values (@p0, 'M', '1', 'Orçam', @p3, 67.5), (@p1, 'C', '1', 'Orçam', @p3, 0), (@p2, 'M', '1', 'Orcam', @p3, 0)",
            nPed, nPed + 2, nPed - 1, nRpa)
        ' 1 × 60 + 1.5 × 5 = 67.5, matching the order's value and printed as TOTAL.
        Sql("insert into mxitecfi (cfipedite, cfiproite, cfidesite, cfiqtdite, cfiprcite) values (@p0, 'P1', 'PIZZA', 1, 60), (@p0, 'S2', 'SUCO', 1.5, 5)", nPed)
        Dim f As New csPrintServerCysania.Form1
        ' The form is never shown. DoWork runs on the test thread at most 20 times, until the
        ' request leaves Imprimir; it must then be Interno.
        For i = 1 To 20
            If CInt(Sql("select cfistarpa from mxrpacfi where cficodrpa = @p0", nRpa)) <> CInt(maxCysania.eStatusRPA.Imprimir) Then Exit For
            Chama(f, "bwImpressaoConta_DoWork", f, Nothing)
        Next
        f.Dispose()
        Assert.Equal(CInt(maxCysania.eStatusRPA.Interno), CInt(Sql("select cfistarpa from mxrpacfi where cficodrpa = @p0", nRpa)))
        ' The quantity uses 0.### and prices N2 in the current culture; CRLF is folded to LF
        ' before the search.
        Assert.Contains($"CONTA - Pedido {nPed}{vbLf}P1 PIZZA: 1 x {60D:N2} = {60D:N2}{vbLf}S2 SUCO: {1.5D:0.###} x {5D:N2} = {7.5D:N2}{vbLf}TOTAL {67.5D:N2}{vbLf}-",
                        Impresso("conta").Replace(vbCrLf, vbLf))
    End Sub

    <Fact>
    Public Sub Port4040AnswersTheAlivePage()
        ComForm("127.0.0.1", Sub(f)
                                 ' The socket timer's tick is called by hand before the request;
                                 ' the answer must be the page saying the server is active.
                                 Chama(f, "tmSocket_Tick", f, EventArgs.Empty)
                                 Using oCli As New Net.WebClient
                                     Assert.Contains("<h1>csPrinterServer Ativo</h1>", oCli.DownloadString("http://127.0.0.1:4040/"))
                                 End Using
                             End Sub)
    End Sub

    <Fact>
    Public Sub CloseIsRefusedWithAMessageAndCtrlQCloses()
        ComForm("127.0.0.1", Sub(f)
                                 ' The refusal's message box (a window opened after this point; those of earlier
                                 ' tests stay) is closed by a timer that ticks in its modal loop.
                                 Dim aAntes = Application.OpenForms.Cast(Of Form).ToList, aMsgs As New List(Of Form)
                                 Using tm As New Timer With {.Interval = 300}
                                     AddHandler tm.Tick, Sub()
                                                             For Each o In Application.OpenForms.Cast(Of Form).Except(aAntes).ToList
                                                                 aMsgs.Add(o)
                                                                 o.Close()
                                                             Next
                                                         End Sub
                                     tm.Start()
                                     ' Close blocks in the message box's modal loop, where the
                                     ' timer keeps ticking and closes it. The form must then be
                                     ' neither disposed nor hidden.
                                     f.Close()
                                     tm.Stop()
                                 End Using
                                 Assert.NotEmpty(aMsgs)
                                 Assert.False(f.IsDisposed)
                                 Assert.True(f.Visible)
                                 ' Ctrl+Q through KeyUp closes the form; DoEvents pumps the
                                 ' messages before IsDisposed is checked.
                                 Chama(f, "Form1_KeyUp", f, New KeyEventArgs(Keys.Control Or Keys.Q))
                                 Application.DoEvents()
                                 Assert.True(f.IsDisposed)
                             End Sub)
    End Sub
End Class
