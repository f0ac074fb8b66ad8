Imports csEltarioLormenia
Imports maxUtilitarios.Componentes.Configuracoes
Imports Xunit

' 003: the export window csEltarioLormenia and the totals dialog csRelTotais, through their own methods, on
' rows each test makes (a manufacturer code, product, customer and store-2 invoices of its own, March 2003).
Public Class csEltarioLormeniaTests
    ''' <summary>
    ''' Shared by the instances xUnit makes for each test, so all of them draw from one sequence.
    ''' </summary>
    Private Shared ReadOnly oRnd As New Random()
    ''' <summary>
    ''' Seven-digit manufacturer code for this test; the product code and the export folder derive
    ''' from it.
    ''' </summary>
    Private ReadOnly nFab As Integer = oRnd.Next(1000000, 9999999)
    ''' <summary>
    ''' Invoice codes run from nBase+1 to nBase+5. A multiple of ten above 700000000 keeps the five
    ''' inside their own block of ten, e.g. 700000120 gives 700000121…700000125.
    ''' </summary>
    Private ReadOnly nBase As Integer = 700000000 + oRnd.Next(0, 100000) * 10
    ''' <summary>
    ''' The manufacturer code in the mask 00.00.000, e.g. 1234567 gives "12.34.567". CADPROD is
    ''' expected to carry it as it stands.
    ''' </summary>
    Private ReadOnly cPro As String = nFab.ToString("00\.00\.000")
    ''' <summary>
    ''' Created once per instance; NewForm saves it as the export folder.
    ''' </summary>
    Private ReadOnly cDir As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "acc003_" & nFab)).FullName

    ''' <summary>
    ''' Sets a non-public instance property by name. A name that matches none fails with a
    ''' NullReferenceException.
    ''' </summary>
    Private Shared Sub SetProp(oForm As Object, cName As String, xValue As Object)
        oForm.GetType().GetProperty(cName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(oForm, xValue)
    End Sub

    ''' <summary>
    ''' The registry values are written before the form is built, so it starts with this test's code
    ''' and folder. The period is then forced to March 2003, the month of the invoices Rows writes;
    ''' its last day names the export files.
    ''' </summary>
    Private Function NewForm() As csEltarioLormenia.csEltarioLormenia
        maxWinReg.csSetValue("EltarioLormeniaFabr", nFab.ToString)
        maxWinReg.csSetValue("EltarioLormeniaPath", cDir)
        Dim frm As New csEltarioLormenia.csEltarioLormenia
        SetProp(frm, "mxDataIni", #3/1/2003#)
        SetProp(frm, "mxDataFim", #3/31/2003#)
        Return frm
    End Function

    ''' <summary>The manufacturer's product with stock, a customer with its salesman, and store 2's invoices: A sale,
    ''' B cancelled sale, C customer return, D sale whose number also stands on a cancelled copy.</summary>
    Private Sub Rows()
        Sql("INSERT INTO MXFABCFI (CFICODFAB, CFICNPFAB, CFINOMFAB) VALUES (@p0, '55.666.777/0001-88', 'Lormenia Teste')", nFab)
        Sql("INSERT INTO MXLISCFI (CFICODLIS, CFIDESLIS, CFIEMBLIS, CFIBARLIS, CFIDTCLIS, CFICFALIS) VALUES (@p0, 'Sabonete; 90g', 'CX 12', '7891234567895', @p1, @p2)", cPro, #1/10/2003#, nFab)
        Sql("INSERT INTO MXTESCFI (CFICODTES, CFIADDTES, CFIATVTES) VALUES (@p0, 'N', 'S')", nFab)
        ' Stock of 2.5 in store 2, expected as 2500 in POSESTQ.
        Sql("INSERT INTO MXESTCFI (CFIPROEST, CFINLJEST, CFIESTEST, CFITESEST) VALUES (@p0, 2, 2.5, @p1)", cPro, nFab)
        Sql("INSERT INTO MXREPCFI (CFICODREP, CFINOMREP, CFICPFREP) VALUES (@p0, 'Vendedor Teste', '123.456.789-09')", nBase)
        ' The customer's salesman is representative nBase. Sellout lines end with "<code> -
        ' VENDEDOR TESTE" and the unmasked CPF.
        Sql("INSERT INTO MXCLICFI (CFICODCLI, CFIPESCLI, CFICGCCLI, CFICPICLI, CFINOMCLI, CFIREPCLI, CFIATICLI, CFIEN1CLI, CFINE1CLI, CFIBA1CLI, CFICI1CLI, CFIUF1CLI, CFICE1CLI) " &
            "VALUES (@p0, 'J', '22.333.444/0001-55', '22333444000155', 'Mercado Teste', @p0, 'S', 'RUA A', '12', 'CENTRO', 'CUIABA', 'MT', '78010-100')", nBase)
        ' Tuple items: invoice offset, number offset, date, status, origin status, quantity,
        ' price. Invoices 4 and 5 share number nBase+4; the fifth is a cancelled copy of a sale
        ' that stays live.
        For Each n In {(1, 1, #3/5/2003#, "Venda", "", 3D, 12.34D), (2, 2, #3/6/2003#, "Cance", "Venda", 1D, 10D), (3, 3, #3/7/2003#, "DvCli", "", 1D, 5D),
                       (4, 4, #3/8/2003#, "Venda", "", 2D, 1D), (5, 4, #3/8/2003#, "Cance", "Venda", 2D, 1D)}
            ' @p5 fills both the salesman and the customer columns with nBase.
            Sql("INSERT INTO MXNOTCFI (CFINLJNOT, CFICODNOT, CFINUMNOT, CFIDTENOT, CFISTANOT, CFISTONOT, CFIREPNOT, CFICCLNOT, CFINCLNOT) VALUES (2, @p0, @p1, @p2, @p3, @p4, @p5, @p5, 'Mercado Teste')",
                nBase + n.Item1, nBase + n.Item2, n.Item3, n.Item4, n.Item5, nBase)
            ' One item of the product per invoice, e.g. invoice 1 sells 3 at 12.34.
            Sql("INSERT INTO MXITNCFI (CFICODITN, CFINLJITN, CFIPROITN, CFINOPITN, CFIQTDITN, CFIPRCITN, CFIRDSITN) VALUES (@p0, 2, @p1, '5.102', @p2, @p3, 0)", nBase + n.Item1, cPro, n.Item6, n.Item7)
        Next
    End Sub

    Private Function FileLines(cKind As String) As String()
        ' Each file is named ACC_<kind>_<end date>, here 20030331 from the period NewForm sets.
        Return IO.File.ReadAllLines(IO.Path.Combine(cDir, $"ACC_{cKind}_20030331.TXT"))
    End Function

    <Fact>
    Public Sub StartShowsTheSavedCodeAndFolder()
        Using frm = NewForm()
            Assert.Equal(nFab.ToString, frm.Controls.Find("edCodFabr", True)(0).Text)
            Assert.Equal(cDir, frm.Controls.Find("edPathArq", True)(0).Text)
            Assert.True(frm.Controls.Find("btExpTodos", True)(0).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsSaveCodeAndFolderAndACodeWithLettersDisablesTheButtons()
        Using frm = NewForm()
            Dim edCod = frm.Controls.Find("edCodFabr", True)(0), edPath = frm.Controls.Find("edPathArq", True)(0)
            ' A letter in the code disables the totals button, while digits with spaces and a
            ' comma keep it enabled. Leaving the box saves "12 ,34" as "12, 34".
            edCod.Text = "12a"
            Assert.False(frm.Controls.Find("btRelTotais", True)(0).Enabled)
            edCod.Text = "12 ,34"
            Assert.True(frm.Controls.Find("btRelTotais", True)(0).Enabled)
            ' The Leave handlers, called directly with the form as sender, write the registry
            ' values checked after disposal.
            Chama(frm, "edCodFabr_Leave", frm, EventArgs.Empty)
            edPath.Text = IO.Path.GetTempPath()
            Chama(frm, "edPathArq_Leave", frm, EventArgs.Empty)
        End Using
        Assert.Equal("12, 34", maxWinReg.csGetValue("EltarioLormeniaFabr"))
        Assert.Equal(IO.Path.GetTempPath(), maxWinReg.csGetValue("EltarioLormeniaPath"))
    End Sub

    <Fact>
    Public Sub ExportWritesTheFiveFilesForThePeriodAndAFailedExportLeavesTheButtonsUsable()
        Rows()
        Using frm = NewForm()
            Dim edPath = frm.Controls.Find("edPathArq", True)(0)
            ' A folder that does not exist makes ExportaTodos throw. The second run, on the same
            ' form, shows the failure left it able to export.
            edPath.Text = IO.Path.Combine(cDir, "missing")
            Assert.ThrowsAny(Of Exception)(Sub() Chama(frm, "ExportaTodos"))
            edPath.Text = cDir
            Chama(frm, "ExportaTodos")
        End Using
        Dim aSell = FileLines("SELLOUT")
        Dim cTail = $";{nBase} - VENDEDOR TESTE;CPF DO VENDEDOR;12345678909"
        ' Seven lines: a header ending with the first and last invoice dates (5 and 8 March), five
        ' invoice lines and the closing "E".
        Assert.Equal(7, aSell.Length)
        Assert.EndsWith(";20030305;20030308", aSell(0))
        ' The first two fields are left out of the comparison. From invoice 1: 3 units give 3000,
        ' 3 × 12.34 = 37.02 gives 3702, and 5.102 gives 5102. The CEP and CPF lose their masks.
        Assert.Equal($"55666777000188;7891234567895;;;3000;3702;BRL;{nBase + 1};20030305;V;5102;2;22333444000155;MERCADO TESTE;78010100;" & cTail,
                     String.Join(";", aSell(1).Split(";"c).Skip(2)))
        ' Field 11 holds the kind: invoice 2's restored sale V, its cancellation C, the return DV
        ' and invoice 4's sale V. Invoice 5 adds no line.
        Assert.Equal({"V", "C", "DV", "V"}, aSell.Skip(2).Take(4).Select(Function(l) l.Split(";"c)(11)))
        Assert.Equal("E", aSell(6))
        ' The ';' in "Sabonete; 90g" is dropped and the text uppercased; empty mandatory fields
        ' read NI, and the line ends with the registration date 2003-01-10.
        Assert.Contains($"V;55666777000188;LORMENIA TESTE;{cPro};SABONETE 90G;NI;NI;;;;;E;7891234567895;CX 12;UN;1000;A;20030110", FileLines("CADPROD"))
        Assert.Contains($"55666777000188;7891234567895;;;2500;H;20030331", FileLines("POSESTQ").Select(Function(l) String.Join(";", l.Split(";"c).Skip(2))))
        ' Street and number are joined as "RUA A, 12".
        Assert.Contains($"V;22333444000155;MERCADO TESTE;;BRA;;MT;CUIABA;CENTRO;RUA A, 12;;;{nBase} - VENDEDOR TESTE;20060101;78010100;NI;A", FileLines("PDVS"))
        Assert.Equal("E", FileLines("CADSITE").Last())
    End Sub

    <Fact>
    Public Sub TrayTimerExportsThePastPeriodOnceAndItsTrayTextFits()
        Rows()
        Using frm = NewForm()
            ' The tick, called by hand, is expected to export the period still set (March 2003)
            ' and move dDataFim to today. The tray text must fit NotifyIcon's 63-character limit.
            Chama(frm, "tmrExporta_Tick", frm, EventArgs.Empty)
            Dim cText = DirectCast(Campo(frm, "niExporta"), Windows.Forms.NotifyIcon).Text
            Assert.Equal("Aguardando movimentos de " & Today.ToString("dd/MM/yyyy"), cText)
            Assert.True(cText.Length <= 63)
            Assert.Equal(7, FileLines("SELLOUT").Length)
            Assert.Equal(Today, Campo(frm, "dDataFim"))
            ' With the sellout file deleted, a second tick writes none, so the past period is
            ' exported once.
            IO.File.Delete(IO.Path.Combine(cDir, "ACC_SELLOUT_20030331.TXT"))
            Chama(frm, "tmrExporta_Tick", frm, EventArgs.Empty)
            Assert.Empty(IO.Directory.GetFiles(cDir, "ACC_SELLOUT_*"))
        End Using
    End Sub

    ''' <summary>Minimized to the tray, the midnight export, then the icon's double-click with the handlers the start
    ''' (Program) adds. Under Xvfb alone (no window manager) the minimize's Resize is raised by the test, and Mono raises
    ''' none for the restore, as under icewm after an export.</summary>
    <Fact>
    Public Sub TrayIconDoubleClickAfterATimerExportRestoresTheWindowWithBothPickersAndTheTimerStopped()
        Using frm = NewForm()
            Dim ni = DirectCast(Campo(frm, "niExporta"), Windows.Forms.NotifyIcon), tmr = DirectCast(Campo(frm, "tmrExporta"), Windows.Forms.Timer)
            ' Program's LigaRestauracao, found by reflection in the form's assembly, attaches its
            ' handlers to this form as the start does.
            frm.GetType().Assembly.GetType("csEltarioLormenia.Program").GetMethod("LigaRestauracao").Invoke(Nothing, {frm})
            frm.WindowState = Windows.Forms.FormWindowState.Minimized
            ' After the minimize, the Resize handler is called by hand; once the tick has
            ' exported, the icon must be shown and the timer running.
            Chama(frm, "csEltarioLormenia_Resize", frm, EventArgs.Empty)
            Chama(frm, "tmrExporta_Tick", frm, EventArgs.Empty)
            Assert.True(ni.Visible And tmr.Enabled)
            Assert.NotEmpty(FileLines("SELLOUT"))
            ' OnDoubleClick is NotifyIcon's protected raiser, reached through Chama's non-public
            ' lookup.
            Chama(ni, "OnDoubleClick", EventArgs.Empty)
            Dim edIni = DirectCast(frm.Controls.Find("edDataIni", True)(0), Windows.Forms.DateTimePicker), edFim = DirectCast(frm.Controls.Find("edDataFim", True)(0), Windows.Forms.DateTimePicker)
            Assert.True(frm.Visible And edIni.Visible And edFim.Visible)
            Assert.Equal(New Date() {CDate(Chama(frm, "DefDataIni", Today)), Today}, {edIni.Value, edFim.Value})
            Assert.False(tmr.Enabled Or ni.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TotalsDialogSumsByStatusAndSubtractsCancellationsAndReturns()
        Rows()
        Using dlg As New csRelTotais With {.mxCodFabr = nFab.ToString}
            ' DoWork gets the period as a two-date array and runs on the test thread. Sales are
            ' invoices 1, 2 and 4 (37.02 + 10 + 2 = 49.02; 3 + 1 + 2 = 6) and cancellations
            ' invoice 2 alone (10; 1). The return is 5 and 1, giving a total of 49.02 − 10 − 5 =
            ' 34.02 and 6 − 1 − 1 = 4.
            Dim e As New ComponentModel.DoWorkEventArgs(New Date() {#3/1/2003#, #3/31/2003#})
            Chama(dlg, "bwProcessar_DoWork", dlg, e)
            Assert.Equal({$"Vendas|{49.02D:N2}|{6D:N4}", $"Cancelamentos|{10D:N2}|{1D:N4}", $"Devoluções ao cliente|{5D:N2}|{1D:N4}", $"TOTAL GERAL|{34.02D:N2}|{4D:N4}"},
                         DirectCast(e.Result, DataTable).AsEnumerable().Select(Function(r) $"{r("STA")}|{r("TOT")}|{r("QTD")}"))
        End Using
    End Sub

    <Fact>
    Public Sub DefDataIniStartsAtTheFirstOnAMonthEndElseThirtyDaysBefore()
        Using frm = NewForm()
            ' 28 Feb 2003 is a month's last day, giving 1 Feb. 15 Mar is not, giving 30 days
            ' earlier, 13 Feb.
            Assert.Equal(#2/1/2003#, Chama(frm, "DefDataIni", #2/28/2003#))
            Assert.Equal(#2/13/2003#, Chama(frm, "DefDataIni", #3/15/2003#))
        End Using
    End Sub

    <Fact>
    Public Sub FieldsDropSemicolonsAreCutUppercasedAndAnEmptyMandatoryOneIsNI()
        Using frm = NewForm()
            ' Arguments: value, width, a flag that turns an empty value into NI, and a last flag.
            ' "ab;cd" loses ';' and is cut to ABC, and " x " becomes X. After the call passing
            ' True last, aLinha holds one joined entry.
            Chama(frm, "fSay", "ab;cd", CUShort(3), True, False)
            Chama(frm, "fSay", "", CUShort(5), True, False)
            Chama(frm, "fSay", "", CUShort(5), False, False)
            Chama(frm, "fSay", " x ", CUShort(5), True, True)
            Assert.Equal({"ABC;NI;;X"}, DirectCast(Campo(frm, "aLinha"), List(Of String)))
        End Using
    End Sub

    <Fact>
    Public Sub CancelledInvoiceIsRestoredBeforeItsCancellationUnlessItsNumberStandsLive()
        Rows()
        ' DadosNot is shared and needs no form. Cancelled invoice 2 comes with a Venda row ahead
        ' of its Cance row. Invoice 5, whose number stands live on invoice 4, does not appear.
        Dim NFS = csEltarioLormenia.csEltarioLormenia.DadosNot(#3/1/2003#, #3/31/2003#, nFab.ToString)
        Assert.Equal({$"{nBase + 1}:Venda", $"{nBase + 2}:Venda", $"{nBase + 2}:Cance", $"{nBase + 3}:DvCli", $"{nBase + 4}:Venda"},
                     NFS.mxRetTable.AsEnumerable().Select(Function(r) $"{r("CFINUMNOT")}:{r("CFISTANOT")}"))
    End Sub
End Class
