' Exports store, product, stock, client and sales-note data for a list of manufacturer codes as
' semicolon-separated text files in a folder kept in the registry. Each Exporta routine queries
' the database, then writes a header through regCabecalho, one line per row through fSay, and a
' trailer through regFim, and finally writes the lines to disk with GravaArquivo. fSay buffers
' columns in cLinha and finished lines in aLinha, so these calls must keep that order and never
' interleave. ExportaTodos runs the five exports in sequence, started either by the button or by
' tmrExporta while the form sits hidden in the tray; there mxDataIni and mxDataFim fall back from
' the date pickers to dDataIni and dDataFim. DadosNot supplies the sales rows and reconciles
' cancelled notes with their originals. Option Compare Text makes the string = and Select Case
' comparisons in this file case-insensitive.
Option Compare Text

Imports maxLib.maxCadastros
Imports maxUtilitarios
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Extensoes


Partial Public Class csEltarioLormenia

    ''' <summary>
    ''' Store code used as the equality filter in the store, stock and sales queries, so only that
    ''' store's data is exported.
    ''' </summary>
    Private Const N_LOJA           As Byte    = 2
    ''' <summary>
    ''' Registry value names under which the manufacturer list and the output folder persist between
    ''' runs; New reads them and the edit boxes' Leave handlers write them.
    ''' </summary>
    Private Const WREG_Fabr        As String  = "EltarioLormeniaFabr"
    Private Const WREG_Path        As String  = "EltarioLormeniaPath"
    ''' <summary>
    ''' SQL expression for the exported barcode: the first non-blank of CFIBARLIS and CFIBAFLIS,
    ''' otherwise CFIBPCLIS as it is. The product, stock and sales queries share it, always aliased
    ''' CFIBARLIS.
    ''' </summary>
    Private Const ACC_CAMPO_BARLIS As String  = "CASE " & vbCrLf & _
                                                "                                                   WHEN TRIM(COALESCE(LIS.CFIBARLIS,''))<>'' THEN LIS.CFIBARLIS" & vbCrLf & _
                                                "                                                   WHEN TRIM(COALESCE(LIS.CFIBAFLIS,''))<>'' THEN LIS.CFIBAFLIS" & vbCrLf & _
                                                "                                                   ELSE                                           LIS.CFIBPCLIS" & vbCrLf & _
                                                "                                                END"


#Region "Propriedades configuradas pelo sistema"
Private mxCFG      As maxCFG

''' <summary>
''' aLinha collects finished file lines until GravaArquivo writes and clears it; cLinha builds the
''' current line one column at a time in fSay.
''' </summary>
Private aLinha     As List(Of String)
Private cLinha     As System.Text.StringBuilder

''' <summary>
''' Backing dates for the export period, read while the pickers are hidden in tray mode and reset
''' after each ExportaTodos that completes.
''' </summary>
Private dDataIni   As Date
Private dDataFim   As Date
''' <summary>
''' Returns the visible picker so a manual export uses what the user chose; once Resize hides the
''' picker, the field drives background exports. The setter keeps both in step.
''' </summary>
Private Property mxDataIni  As Date
   Get
      If edDataIni.Visible Then
         Return edDataIni.Value
      Else
         Return dDataIni
      End If
   End Get
   Set(value As Date)
      dDataIni       = value
      edDataIni.Value = value
   End Set
End Property
Private Property mxDataFim  As Date
   Get
      If edDataFim.Visible Then
         Return edDataFim.Value
      Else
         Return dDataFim
      End If
   End Get
   Set(value As Date)
      dDataFim       = value
      edDataFim.Value = value
   End Set
End Property
''' <summary>
''' Allows a single balloon tip: Shown sets it when the form starts minimized, and FormataNotify
''' clears it after its first balloon.
''' </summary>
Private lNotify    As Boolean
#End Region

'==============================================================================
Public Sub New()

   ' This call is required by the designer.
   InitializeComponent()

   ' Add any initialization after the InitializeComponent() call.
   If maxLojAux.maxCFGINI.hIniFile.Count <= 0 Then
      ' The INI settings must be loaded before maxSet and maxCFG are initialized below, so startup
      ' stops here without them.
      Throw New Exception("Problemas na inicialização do sistema." & vbCrLf & _
                          "O arquivo MXCFGCFI.INI não foi encontrado." & vbCrLf & _
                          "Entre em contato com o administrador do sistema.")

   End If
   maxSet.Init()
   maxLojAux.maxCFGINI.StartReadINI()

   mxCFG = New maxCFG(Nothing, True)
   mxCFG.StartCFG(False)

   ' End date first, because DefDataIni derives the start from it.
   mxDataFim  = Now().Date()

   mxDataIni  = DefDataIni(mxDataFim)
   lNotify    = False

   aLinha     = New List(Of String)
   cLinha     = New System.Text.StringBuilder

   ' Assigning Text raises TextChanged, which sets Tag to True and updates the buttons, so Tag is
   ' reset to False afterwards to mark the loaded value as unedited for the Leave handlers.
   edCodFabr.Text = maxWinReg.csGetValue(WREG_Fabr, "")
   edCodFabr.Tag  = False

   edPathArq.Text = maxWinReg.csGetValue(WREG_Path, "")
   edPathArq.Tag  = False

   niExporta.Text = Me.Text
   ' The timer only runs while the form is in the tray; Resize starts it.
   tmrExporta.Stop()

End Sub

Private Sub csEltarioLormenia_Shown(sender As Object, e As EventArgs) Handles Me.Shown

   ' Without a manufacturer list no export can run, so the form stays visible with both buttons
   ' off. The warning appears only when a folder is already configured.
   If empty(edCodFabr.Text) Then
      btExpTodos.Enabled   = False
      btRelTotais.Enabled  = False

      If Not empty(edPathArq.Text) Then
         MessageBox.Show("Informe o código do fabricante LORMENIA.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)

      End If
      edCodFabr.Focus()
      Exit Sub

   End If
   ' Enables the start-up balloon; minimizing then raises Resize, which hides the form to the tray
   ' and starts the timer.
   lNotify           = True
   Me.WindowState    = FormWindowState.Minimized

End Sub

Private Sub csEltarioLormenia_Resize(sender As Object, e As EventArgs) Handles Me.Resize

   ' In the tray (icon shown) the form is already minimized: under Mono the export's MinimizeBox changes and the
   ' restore's Show() raise a Resize that says Minimized, which is skipped.
   If niExporta.Visible AndAlso Me.WindowState = FormWindowState.Minimized Then Exit Sub
   ' Going to the tray: the pickers receive the backing dates and are hidden, so from here
   ' mxDataIni and mxDataFim return dDataIni and dDataFim and any picker edits are dropped.
   ' Without a valid manufacturer list the form is restored instead.
   If Me.WindowState = FormWindowState.Minimized Then
      If btExpTodos.Enabled Then
         edDataIni.Value   = dDataIni
         edDataIni.Visible = False
         edDataFim.Value   = dDataFim
         edDataFim.Visible = False
         Me.Hide()
         FormataNotify(cText:=$"Aguardando movimentos de { DToC(mxDataFim, "/") }", cBallonText:="Iniciado em segundo plano.")
         tmrExporta.Start()

      Else
         MessageBox.Show("Informe o código do fabricante LORMENIA.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
         Me.WindowState = FormWindowState.Normal

      End If

   Else
      ' Back from the tray: the pickers reappear with the backing dates, or with today and its
      ' DefDataIni start when those are empty, and background exports stop.
      If Not edDataFim.Visible Then
         edDataFim.Value       = GetNoEmpty(dDataFim, Now.Date)
         edDataFim.Visible     = True
         edDataIni.Value       = GetNoEmpty(dDataIni, DefDataIni(edDataFim.Value))
         edDataIni.Visible     = True

      End If

      tmrExporta.Stop()

   End If

End Sub

Private Sub btExpTodos_Click(sender As Object, e As EventArgs) Handles btExpTodos.Click

   ' Sets the backing period to yesterday. mxDataIni and mxDataFim return it only while the
   ' pickers are hidden; otherwise the picker values drive this export.
   dDataFim = SubtractDays(Now.Date, 1)
   dDataIni = DefDataIni(dDataFim)
   ExportaTodos()

End Sub

Private Sub btRelTotais_Click(sender As Object, e As EventArgs) Handles btRelTotais.Click

   Using frmRelTotais As New csRelTotais
      frmRelTotais.mxCodFabr = edCodFabr.Text
      frmRelTotais.ShowDialog()

   End Using

End Sub

Private Sub edPathArq_TextChanged(sender As Object, e As EventArgs) Handles edPathArq.TextChanged
   ' Marks the folder as edited so that Leave saves it.
   edPathArq.Tag = True

End Sub

Private Sub edPathArq_Leave(sender As Object, e As EventArgs) Handles edPathArq.Leave

   ' A non-empty folder that does not exist is rejected and not saved, and Tag stays True so the
   ' next Leave tries again. An empty folder is saved.
   If Not IO.Directory.Exists(edPathArq.Text.Trim()) AndAlso Not empty(edPathArq.Text) Then
      MessageBox.Show("Pasta não encontrada.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
      Exit Sub

   End If
   ' Tag holds a Boolean; Boolean.Parse receives it converted to the text True or False.
   If Boolean.Parse(edPathArq.Tag) Then
      maxWinReg.csSetValue(WREG_Path, edPathArq.Text.Trim())
      edPathArq.Tag = False

   End If

End Sub

Private Sub edCodFabr_TextChanged(sender As Object, e As EventArgs) Handles edCodFabr.TextChanged
   edCodFabr.Tag        = True
   ' Exports and the totals report need digits separated by commas and spaces: "12, 34" enables
   ' them, "12a" does not.
   btExpTodos.Enabled   = Not empty(edCodFabr.Text) AndAlso isOnlyNumber(ClearMasc(edCodFabr.Text, ", ", ""))
   btRelTotais.Enabled  = btExpTodos.Enabled

End Sub

Private Sub edCodFabr_Leave(sender As Object, e As EventArgs) Handles edCodFabr.Leave

   If Boolean.Parse(edCodFabr.Tag) Then
      ' Saved in normalized form, with spaces removed and each comma followed by one space, so "12
      ' ,34,5" is stored as "12, 34, 5".
      maxWinReg.csSetValue(WREG_Fabr, edCodFabr.Text.Trim().Replace(" ", "").Replace(",", ", "))
      edCodFabr.Tag = False

   End If

End Sub

#Region "Controle das rotinas de exportação"
''' <summary>
''' Restores the form from the tray. The Resize this raises shows the pickers again, and hiding the
''' icon ends tray mode.
''' </summary>
Private Sub niExporta_DoubleClick(sender As Object, e As EventArgs) Handles niExporta.DoubleClick

   ' Chamando o formulário que foi minimizado.
   Me.Show()
   Me.WindowState    = FormWindowState.Normal
   tmrExporta.Stop()
   niExporta.Visible = False

End Sub

Private Sub tmrExporta_Tick(sender As Object, e As EventArgs) Handles tmrExporta.Tick
   ' Fires only once the date has moved past the export end date. Started on day 10, dDataFim is
   ' day 10, so the first tick on day 11 exports day 10; ExportaTodos then moves dDataFim to day
   ' 11, and later ticks that day do nothing.
   If mxDataFim<Now.Date() Then
      Dim aNotify(2)     As String

      ' The texts are built before ExportaTodos moves mxDataFim to today, so they name the day
      ' being exported.
      aNotify(0) = "Gerando arquivos de " & DToC(mxDataFim, "/")
      aNotify(1) = "Arquivos de " & DToC(mxDataFim, "/") & " gerados com sucesso."
      aNotify(2) = "Aguardando movimentos de " & DToC(Now.Date(), "/")
      ' The timer is stopped during the export because the export's DoEvents calls could otherwise
      ' let another tick start a nested export.
      tmrExporta.Stop()
      FormataNotify(cText:=aNotify(0), cBallonText:="")
      ExportaTodos()
      FormataNotify(cText:=aNotify(2), cBallonText:=aNotify(1))
      tmrExporta.Start()

   End If

End Sub

''' <summary>
''' Appends one column to cLinha. An empty mandatory value becomes NI; any other value is turned
''' into text, stripped of semicolons, cut to nTamanho characters, trimmed and upper-cased, so
''' "ab;cdef " with 4 gives ABCD. Optional blanks stay as empty columns. The last column ends the
''' line, moves it into aLinha and clears cLinha.
''' </summary>
Private Sub fSay(ByVal uInfo       As Object, _
                 ByVal nTamanho    As UInt16, _
                 Optional lObrigatorio  As Boolean = True, _
                 Optional lUltimaColuna As Boolean = False)
   If lObrigatorio AndAlso Empty(uInfo) Then
      uInfo    = "NI"

   Else
      uInfo    = Subs(ClearMasc(UtoC(uInfo), ";", ""), 1, nTamanho).Trim().ToUpper()

   End If

   cLinha.Append($"{ uInfo }{ If(lUltimaColuna, "", ";") }")
   If lUltimaColuna Then
      aLinha.Add(cLinha.ToString())
      cLinha.Clear()

   End If

End Sub

''' <summary>
''' Starts a new file by clearing both buffers and writing H and the company CNPJ from maxCFG. It
''' then writes one date when no end date is given, or a start and an end date. vDef is given
''' mxDataFim as the fallback for an unset start.
''' </summary>
Private Sub regCabecalho(Optional dDatIni As Date = #00:00:00#, _
                         Optional dDatFim As Date = #00:00:00#)

   vDef(dDatIni, mxDataFim)
   aLinha.Clear()
   cLinha.Clear()

   fSay("H", 1, , False)
   fSay(maxCFG.CFINCGCTR, 18, , False)
   If Empty(dDatFim) Then
      fSay(fDate(dDatIni, "AAAAMMDD", "", False), 8, , True)

   Else
      fSay(fDate(dDatIni, "AAAAMMDD", "", False), 8, , False)
      fSay(fDate(dDatFim, "AAAAMMDD", "", False), 8, , True)

   End If

End Sub

''' <summary>
''' Trailer line with the single column E; it must follow all detail lines and come before
''' GravaArquivo.
''' </summary>
Private Sub regFim()

   fSay("E", 1, , True)

End Sub

Private Sub GravaArquivo(ByVal cFile As String)
   ' The name is the ConfPath folder plus ACC_, the kind and the end date as AAAAMMDD, for example
   ' ACC_CADSITE_AAAAMMDD.TXT. An existing file is deleted first because FileMode.CreateNew throws
   ' when the file exists.
   cFile          = $"{ConfPath(edPathArq.Text)}ACC_{cFile}_{fDate(mxDataFim, "AAAAMMDD", "", False)}.TXT"
   IO.File.Delete(cFile)

   ' ASCII encoding writes every character outside that range as a question mark.
   Dim MyStream As New System.IO.StreamWriter(IO.File.Open(cFile, IO.FileMode.CreateNew), System.Text.Encoding.ASCII)

   For Each cTexto As String In aLinha
      MyStream.WriteLine(cTexto)

   Next
   MyStream.Flush()
   MyStream.Close()

   ' Emptied so the next export starts from no lines; regCabecalho clears it as well.
   aLinha.Clear()

End Sub

#Region "Classes de exportação."
Private Sub ExportaLoj()
   Dim aRow       As DataRow

   FormataPrgs("Cadastro de lojas")
   ' Only the configured store, and only when its CNPJ is not blank.
   Using LOJ      As New maxDataSet(Nothing, eConnection.mysql, "LOJ")
      LOJ.mxSeek($"TRIM(CFICGCLOJ)<>'' AND CFICODLOJ={ N_LOJA }", "CFICODLOJ")

      maxNet.dbChrDosToWin(LOJ.mxRetTable)
      regCabecalho()

      ' The progress maximum is the row count. FormataPrgs reset the value to 0, so one increment
      ' per row ends exactly at the maximum.
      pbProcess.Maximum = LOJ.mxRecCount()
      While Not LOJ.mxEof()
         pbProcess.Value  += 1
         Application.DoEvents()

         aRow           = LOJ.mxRetRow()
         ' Detail lines start with V, and the status column ends the line.
         fSay("V", 1, , False)                                                         ' Indicador de 'CADASTRO'
         fSay(Clear_NovoCPF(mxFieldValue(aRow, "CFICGCLOJ")), 18, , False)             ' CNPJ da LOJA
         fSay(mxFieldValue(aRow, "CFINOMLOJ"), 60, , False)                            ' Razão social LOJA
         fSay(mxFieldValue(aRow, "CFIESTLOJ"), 2, , False)                             ' Estado LOJA
         fSay(mxFieldValue(aRow, "CFICIDLOJ"), 60, , False)                            ' Município LOJA
         fSay(mxFieldValue(aRow, "CFIBAILOJ"), 60, , False)                            ' Bairro LOJA
         fSay(ClearMasc(mxFieldValue(aRow, "CFICEPLOJ")), 8, , False)                  ' CEP da LOJA
         fSay("A", 1, , True)                                                          ' Status do cadastro (Ativo)

         LOJ.mxSkip(1)
      End While
      regFim()

   End Using
   GravaArquivo("CADSITE")
   FormataPrgs()

End Sub

Private Sub ExportaLis()
   Dim aRow    As DataRow

   FormataPrgs("Cadastro de produtos")
   Using LIS   As New maxDataSet(Nothing, eConnection.mysql, Nothing)
      Using cSQL  As New maxSql

         cSQL.From     = "MXLISCFI LIS"
         cSQL.AddJoin($"MXFABCFI FAB", $"FAB.CFICODFAB=LIS.CFICFALIS", maxSql.eJoin.Left)
         cSQL.AddJoin($"MXGRPCFI GRP", $"GRP.CFICODGRP=LIS.CFIGRPLIS", maxSql.eJoin.Left)
         cSQL.AddFields($"LIS.CFICODLIS")
         cSQL.AddFields($"LIS.CFIDESLIS")
         cSQL.AddFields($"LIS.CFIEMBLIS")
         cSQL.AddFields($"LIS.CFIGRPLIS")
         cSQL.AddFields(ACC_CAMPO_BARLIS, "CFIBARLIS")
         cSQL.AddFields($"LIS.CFIINALIS")
         cSQL.AddFields($"LIS.CFIDTCLIS")
         cSQL.AddFields($"COALESCE(FAB.CFICNPFAB, '')", "CFICNPFAB")
         cSQL.AddFields($"COALESCE(FAB.CFINOMFAB, '')", "CFINOMFAB")
         cSQL.AddFields($"COALESCE(GRP.CFIDESGRP, '')", "CFIDESGRP")
         ' Leaves out the two listed product codes and codes whose characters 7 to 9 are blank. It
         ' keeps products of the listed manufacturers that were created by the end date or have no
         ' creation date.
         cSQL.AddWhere ($"NOT LIS.CFICODLIS",           , maxSql.eTipo.Livre, {"99.99.999", "99.99.998"})
         cSQL.AddWhere ($"TRIM(SUBSTR(LIS.CFICODLIS,7,3))<>''")
         ' ExportaTodos runs only while btExpTodos is enabled, and edCodFabr_TextChanged enables
         ' it only for a non-empty numeric list.
         cSQL.AddWhere ($"LIS.CFICFALIS IN ({ ListaCodigos(edCodFabr.Text) })")
         cSQL.AddWhere ($"(LIS.CFIDTCLIS IS NULL OR LIS.CFIDTCLIS<='{ DToC(mxDataFim, "/")  }')")
         cSQL.OrderBy  = $"LIS.CFICODLIS"
         LIS.mxOpenQuery("TEMPLIS", cSQL.Result())

      End Using
      Application.DoEvents()

      maxNet.dbChrDosToWin(LIS.mxRetTable)
      regCabecalho()

      pbProcess.Maximum = LIS.mxRecCount()
      While Not LIS.mxEof()
         pbProcess.Value  += 1
         Application.DoEvents()

         aRow           = LIS.mxRetRow()
         fSay("V", 1, , False)                                                         ' Indicador de 'CADASTRO'
         fSay(Clear_NovoCPF(mxFieldValue(aRow, "CFICNPFAB")), 18, , False)             ' CNPJ do fabricante
         fSay(mxFieldValue(aRow, "CFINOMFAB"), 60, , False)                            ' Razão social do fabricante
         fSay(mxFieldValue(aRow, "CFICODLIS"), 18, , False)                            ' CODIGO DE BARRAS do produto
         fSay(mxFieldValue(aRow, "CFIDESLIS"), 60, , False)                            ' DESCRIÇÃO DO PRODUTO
         fSay(mxFieldValue(aRow, "CFIGRPLIS"), 18, , False)                            ' CÓDIGO GRUPO DO PRODUTO
         fSay(mxFieldValue(aRow, "CFIDESGRP"), 60, , False)                            ' DESCRIÇÃO DO GRUPO PRODUTO
         ' Subclass and class are not mandatory, so they go out as empty columns rather than NI.
         fSay("", 18, False, False)                                                    ' CODIGO DA SUBCLASSE
         fSay("", 60, False, False)                                                    ' DESCRIÇÃO DA SUBCLASSE
         fSay("", 18, False, False)                                                    ' CÓDIGO DA CLASSE
         fSay("", 60, False, False)                                                    ' DESCRIÇÃO DA CLASSE
         fSay("E", 1, , False)                                                         ' TIPO DE CODIGO DO PRODUTO (EAN)
         fSay(mxFieldValue(aRow, "CFIBARLIS"), 18, , False)
         fSay(mxFieldValue(aRow, "CFIEMBLIS"), 20, , False)
         fSay("UN", 8, , False)                                                        ' UNIDADE DE MEDIDA.
         fSay("1000", 15, , False)                                                     ' PESO BRUTO POR UNIDADE DE MEDIDA - FIXO EM 1000
         ' Any value in CFIINALIS marks the product inactive (I); an empty value gives A.
         fSay(If(Empty(mxFieldValue(aRow, "CFIINALIS")), "A", "I"), 1, , False)        ' STATUS DO PRODUTO (A-Aprovado; B-Reprovado; P-Pendente; I-Inativo)
         ' An empty creation date falls back to a fixed date, then is written as AAAAMMDD.
         fSay(fDate(GetNoEmpty(mxFieldValue(aRow, "CFIDTCLIS"), CtoD("01.01.2006")), "AAAAMMDD", "", False), 8, , True)             ' DATA DE INCLUSÃO DO PRODUTO
         LIS.mxSkip(1)

      End While
      regFim()

   End Using
   GravaArquivo("CADPROD")
   FormataPrgs()

End Sub

Private Sub ExportaEst()
   Dim aRow    As DataRow

   FormataPrgs("Posição de estoques")
   Using EST   As New maxDataSet(Nothing, eConnection.mysql, Nothing)
      Using cSQL  As New maxSql

         cSQL.From     = "MXESTCFI EST"
         cSQL.AddJoin($"MXLISCFI LIS", $"LIS.CFICODLIS=EST.CFIPROEST", maxSql.eJoin.Left)
         cSQL.AddJoin($"MXFABCFI FAB", $"FAB.CFICODFAB=LIS.CFICFALIS", maxSql.eJoin.Left)
         cSQL.AddJoin($"MXLOJCFI LOJ", $"LOJ.CFICODLOJ=EST.CFINLJEST", maxSql.eJoin.Left)
         cSQL.AddJoin($"MXTESCFI TES", $"TES.CFICODTES=EST.CFITESEST", maxSql.eJoin.Left)
         cSQL.AddFields($"EST.CFIPROEST")
         cSQL.AddFields($"EST.CFINLJEST")
         cSQL.AddFields($"SUM(EST.CFIESTEST)", "CFIESTEST")
         cSQL.AddFields(ACC_CAMPO_BARLIS, "CFIBARLIS")
         cSQL.AddFields($"COALESCE(FAB.CFICNPFAB, '')", "CFICNPFAB")
         cSQL.AddFields($"COALESCE(LOJ.CFICGCLOJ, '')", "CFICGCLOJ")
         cSQL.AddWhere ($"NOT EST.CFIPROEST", , maxSql.eTipo.Livre, {"99.99.999", "99.99.998"})
         ' Only stock types with CFIADDTES 'N' and at least one of the six flags set to 'S' count
         ' toward the summed quantity.
         cSQL.AddWhere ($"(TES.CFIADDTES='N' AND " & _
                              "(TES.CFIATVTES='S' OR TES.CFIATTTES='S' OR TES.CFIAFVTES='S' OR " & _
                               "TES.CFIATETES='S' OR TES.CFIATCTES='S' OR TES.CFIATFTES='S'))")
         cSQL.AddWhere ($"TRIM(SUBSTR(LIS.CFICODLIS,7,3))<>''")
         cSQL.AddWhere ($"EST.CFINLJEST",      New Object() {N_LOJA}    , maxSql.eTipo.Igual)
         cSQL.AddWhere ($"LIS.CFICFALIS IN (" & ListaCodigos(edCodFabr.Text) & ")")
         cSQL.AddWhere ($"(LIS.CFIDTCLIS IS NULL OR LIS.CFIDTCLIS<='{ DToC(mxDataFim, "/")  }')")
         ' Positional grouping: columns 1, 2, 4, 5 and 6 are product, store, barcode, manufacturer
         ' CNPJ and store CNPJ, with the SUM in column 3. Adding or reordering AddFields calls
         ' shifts these numbers.
         cSQL.GroupBy  = $"1,2,4,5,6"
         cSQL.OrderBy  = $"EST.CFIPROEST, EST.CFINLJEST"
         EST.mxOpenQuery("TEMPEST", cSQL.Result())

      End Using
      Application.DoEvents()

      maxNet.dbChrDosToWin(EST.mxRetTable)
      ' Stock is a position at one date, so the header carries the end date as both start and end.
      regCabecalho(mxDataFim, mxDataFim)
      pbProcess.Maximum = EST.mxRecCount()
      While Not EST.mxEof()
         pbProcess.Value  += 1
         Application.DoEvents()

         aRow           = EST.mxRetRow()
         fSay("V", 1, , False)                                                         ' Indicador de 'CADASTRO'
         fSay(Clear_NovoCPF(mxFieldValue(aRow, "CFICGCLOJ")), 18, , False)             ' CNPJ da Loja
         fSay(Clear_NovoCPF(mxFieldValue(aRow, "CFICNPFAB")), 18, , False)             ' CNPJ do fabricante
         ' Barcode from ACC_CAMPO_BARLIS, or the product code when that is empty.
         fSay(GetNoEmpty(mxFieldValue(aRow, "CFIBARLIS"), _
                         mxFieldValue(aRow, "CFIPROEST")), 18, , False)                ' Código de barras do produto
         fSay(""                                         , 60, False, False)
         fSay(""                                          , 8, False, False)
         ' Negative stock is written as 0. The quantity is scaled by 1000 with no decimals, so 2.5
         ' becomes 2500.
         fSay(StrDef(Math.Max(mxFieldValue(aRow, "CFIESTEST"), 0) * 1000, 15, 0), _
                                                            15, , False)               ' Quantidade em estoque
         fSay("H", 1, , False)                                                         ' CASA DECIMAL DA QUANTIDADE
         fSay(fDate(mxDataFim, "AAAAMMDD", "", False), 8, , True)            ' Data da posição do estoque

         EST.mxSkip(1)

      End While
      regFim()

   End Using
   GravaArquivo("POSESTQ")
   FormataPrgs()

End Sub

Private Sub ExportaCli()
   Dim aRow       As DataRow
   Dim oEndereco  As maxCep.Endereco
   Dim cDesRegiao As String
   Dim cDesVende  As String

   ' Roda os dados dos clientes
   FormataPrgs("Cadastro de clientes")
   Using CLI   As New maxDataSet(Nothing, eConnection.mysql, Nothing)
      Using cSQL  As New maxSql

         cSQL.From     = "MXCLICFI CLI"
         cSQL.AddJoin($"MXREGCFI REG", $"REG.CFICODREG=CLI.CFIREGCLI", maxSql.eJoin.Left)
         cSQL.AddJoin($"MXREPCFI REP", $"REP.CFICODREP=CLI.CFIREPCLI", maxSql.eJoin.Left)
         cSQL.AddJoin($"MXEMLCFI EML", $"EML.CFIARQEML='CLI' AND EML.CFICODEML=CLI.CFICODCLI AND EML.CFITIPEML='PRI'", maxSql.eJoin.Left)

         cSQL.AddFields($"CLI.CFICODCLI")
         cSQL.AddFields($"CLI.CFIPESCLI")
         cSQL.AddFields($"CLI.CFICGCCLI")
         cSQL.AddFields($"CLI.CFICPFCLF")
         cSQL.AddFields($"CLI.CFINOMCLI")
         cSQL.AddFields($"CLI.CFIFANCLI")
         cSQL.AddFields($"CLI.CFIREGCLI")
         cSQL.AddFields($"CLI.CFIREPCLI")
         cSQL.AddFields($"CLI.CFIDCACLI")
         cSQL.AddFields($"CLI.CFIATICLI")
         cSQL.AddFields($"CLI.CFIEN1CLI")
         cSQL.AddFields($"CLI.CFINE1CLI")
         cSQL.AddFields($"CLI.CFICP1CLI")
         cSQL.AddFields($"CLI.CFIBA1CLI")
         cSQL.AddFields($"CLI.CFICI1CLI")
         cSQL.AddFields($"CLI.CFIUF1CLI")
         cSQL.AddFields($"CLI.CFICE1CLI")
         cSQL.AddFields($"COALESCE(REG.CFIDESREG, '')", "CFIDESREG")
         cSQL.AddFields($"COALESCE(REP.CFINOMREP, '')", "CFINOMREP")
         cSQL.AddFields($"COALESCE(EML.CFICONEML, '')", "CFICONEML")

         ' Skips client code 1 and clients with a blank CFICPICLI, and keeps only clients
         ' registered by the end date or without a registration date.
         cSQL.AddWhere ("CLI.CFICODCLI<>1")
         cSQL.AddWhere ($"TRIM(CLI.CFICPICLI)<>''")
         cSQL.AddWhere ($"(CLI.CFIDCACLI IS NULL OR CLI.CFIDCACLI<='{ DToC(mxDataFim, "/")  }')")
         cSQL.OrderBy  = $"CLI.CFICODCLI"
         CLI.mxOpenQuery("TEMPCLI", cSQL.Result())

      End Using
      Application.DoEvents()

      maxNet.dbChrDosToWin(CLI.mxRetTable)
      regCabecalho()
      pbProcess.Maximum = CLI.mxRecCount()
      While Not CLI.mxEof()
         pbProcess.Value  += 1
         Application.DoEvents()

         aRow           = CLI.mxRetRow()
         oEndereco      = maxClientesConstantes.GetCliEndereco(CLI, maxClientesConstantes.eTipoEnd.Principal)
         ' Region and seller texts are filled only when their codes are above zero; a client
         ' without a seller gets maxSTD.CLIENTE.
         If mxFieldValue(aRow, "CFIREGCLI")>0 Then
            cDesRegiao  = mxFieldValue(aRow, "CFIDESREG")

         Else
            cDesRegiao  = ""

         End If
         If mxFieldValue(aRow, "CFIREPCLI")>0 Then
            cDesVende   = $"{ mxFieldValue(aRow, "CFIREPCLI") } - { mxFieldValue(aRow, "CFINOMREP") }"

         Else
            cDesVende   = maxSTD.CLIENTE

         End If
         fSay("V", 1, , False)                                                            ' Indicador de 'CADASTRO'
         fSay(Clear_NovoCPF(maxClientesConstantes.GetCliCnp(CLI)), 18, , False)           ' CNPJ do cliente
         fSay(mxFieldValue(aRow, "CFINOMCLI"), 60, , False)                               ' Razão social cliente
         fSay(mxFieldValue(aRow, "CFIFANCLI"), 60, False, False)                          ' Nome fantasia cliente
         fSay("BRA", 3, , False)                                                          ' Código do país 105
         fSay(cDesRegiao, 60, False, False)                                               ' REGIÃO COMERCIAL
         fSay(oEndereco.UF, 2, , False)                                                   ' Estado cliente
         fSay(oEndereco.Cidade, 60, , False)                                              ' Município cliente
         fSay(oEndereco.Bairro, 60, , False)                                              ' Bairro cliente
         ' Street, then ", number" and " - complement" only when present, cut to 120 characters; a
         ' street with number 10 and no complement gives "street, 10".
         fSay(($"{ oEndereco.Logradouro.Trim() }" & _
               $"{ NoEmpty(oEndereco.Numero.Trim(), ", ", "" , False) }" & _
               $"{ NoEmpty(oEndereco.Complemento, " - ", "", False) }"), 120, , False)    ' Endereço do cliente
         fSay(""                      , 60, False, False)                                 ' COMPLEMENTO DO ENDEREÇO DO CLIENTE
         fSay(""                       , 14, False, False)                                ' CNPJ DA LOJA
         fSay(cDesVende, 60, , False)                                                     ' CODIGO DO VENDEDOR RESPONSAVEL
         fSay(fDate(GetNoEmpty(mxFieldValue(aRow, "CFIDCACLI"), CtoD("01.01.2006")), "AAAAMMDD", "", False), 8, , False)                       ' DATA DE INCLUSÃO DO CLIENTE
         fSay(ClearMasc(oEndereco.CEP), 18, , False)                                      ' CEP do cliente
         fSay(mxFieldValue(aRow, "CFICONEML"), 60, , False)                               ' CONTATO DO CLIENTE
         ' Only N marks the client inactive, and under Option Compare Text a lower-case n does
         ' too. Any other value, including empty, gives A.
         fSay(If(mxFieldValue(aRow, "CFIATICLI")="N", "I", "A"), 1, , True)         ' Status do cadastro (Ativo)

         CLI.mxSkip(1)
      End While
      regFim()

   End Using
   GravaArquivo("PDVS")
   FormataPrgs()

End Sub

Private Sub ExportaNot()
   Dim aRow          As DataRow
   Dim Nots          As maxDataSet
   Dim dDatIni       As Date
   Dim dDatFim       As Date
   Dim cTipo         As String
   Dim cCodPro       As String
   Dim cCepPro       As String
   Dim cCodVen       As String
   Dim cCpfVen       As String
   ' NOTAS DO DISTRIBUIDOR...
   FormataPrgs("Vendas do distribuidor")

   ' The requested period selects the notes; the header then uses the dates actually found among
   ' them.
   dDatIni        = mxDataIni
   dDatFim        = mxDataFim
   Nots           = DadosNot(dDatIni, dDatFim, edCodFabr.Text)
   ' The header end is the latest emission date among rows that are not cancellations, client
   ' returns or transfers; those rows map to CtoD("") for the maximum and to that end date for the
   ' minimum. With an end of day 7, sales on days 3 and 7 and a transfer on day 1 give a start of
   ' day 3.
   dDatFim        = Nots.mxRetTable.AsEnumerable().Max(Function(r) If(New String() { "Cance", "DvCli", "Trans" }.Contains(r("CFISTANOT")), _
                                                                      CtoD(""), r("CFIDTENOT")))
   dDatIni        = Nots.mxRetTable.AsEnumerable().Min(Function(r) If(New String() { "Cance", "DvCli", "Trans" }.Contains(r("CFISTANOT")), _
                                                                      dDatFim, r("CFIDTENOT")))
   regCabecalho(dDatIni, dDatFim)
   pbProcess.Maximum = Nots.mxRecCount()
   While Not Nots.mxEof()
      pbProcess.Value  += 1
      Application.DoEvents()

      aRow           = Nots.mxRetRow()
      ' Maps status to operation type: DvCli to DV, Cance to C, Trans to T, Bonif to B, any other
      ' status to V. Under Option Compare Text the match ignores case.
      Select Case mxFieldValue(aRow, "CFISTANOT")
      Case "DvCli"
         cTipo       = "DV"
      Case "Cance"
         cTipo       = "C"
      Case "Trans"
         cTipo       = "T"
      Case "Bonif"
         cTipo       = "B"
      Case Else
         cTipo       = "V"

      End Select
      ' Transfers and cancelled transfers name the destination store from the LJT join as the
      ' counterparty; all other notes use the client's CFICPICLI and CEP.
      If cTipo="T" OrElse (cTipo="C" AndAlso mxFieldValue(aRow, "CFISTONOT")="Trans") Then
         cCodPro     = mxFieldValue(aRow, "CFICGCLJT")
         cCepPro     = mxFieldValue(aRow, "CFICEPLJT")

      Else
         cCodPro     = mxFieldValue(aRow, "CFICPICLI")
         cCepPro     = mxFieldValue(aRow, "CFICEPCLI")

      End If
      ' When the note has a seller code above zero, the seller is written as "code - name" along
      ' with the cleaned CPF. Otherwise it is maxSTD.CLIENTE twice and no CPF.
      If mxFieldValue(aRow, "CFIREPNOT")>0 Then
         cCodVen     = $"{ mxFieldValue(aRow, "CFIREPNOT") } - { mxFieldValue(aRow, "CFINOMREP") }"
         cCpfVen     = Clear_NovoCPF(mxFieldValue(aRow, "CFICPFREP"), 19, False)

      Else
         cCodVen     = $"{ maxSTD.CLIENTE } - { maxSTD.CLIENTE }"
         cCpfVen     = ""

      End If
      fSay("V", 1, , False)                                                                           ' Indicador de 'CADASTRO'
      fSay(Clear_NovoCPF(mxFieldValue(aRow, "CFICGCLOJ")), 18, , False)                               ' CNPJ da LOJA
      fSay(Clear_NovoCPF(mxFieldValue(aRow, "CFICNPFAB")), 18, , False)                               ' CNPJ do fabricante
      fSay(GetNoEmpty(mxFieldValue(aRow, "CFIBARLIS"), mxFieldValue(aRow, "CFIPROITN")), 18, , False) ' EAN 13 do produto
      fSay(""                                                    , 60, False, False)
      fSay(""                                                     , 8, False, False)
      ' Quantity and value are written as absolute numbers, so only the type column tells returns
      ' and cancellations apart. Quantity is scaled by 1000 and value by 100, so 3 and 12.34
      ' become 3000 and 1234.
      fSay(StrDef(Math.Abs(mxFieldValue(aRow, "CFIQTDITN")) * 1000, 15, 0), 15, , False)              ' QUANTIDADE DO ITEM
      fSay(StrDef(Math.Abs(mxFieldValue(aRow, "CFIPRCITN")) *  100, 15, 0), 15, , False)              ' PREÇO UNITÁRIO DO ITEM EM DINHEIRO
      fSay("BRL", 3, , False)                                                                         ' CÓDIGO DA MOEDA UTILIZADA NA OPERAÇÃO
      fSay(mxFieldValue(aRow, "CFINUMNOT"), 14, , False)                                              ' NÚMERO DA NOTA FISCAL
      fSay(fDate(mxFieldValue(aRow, "CFIDTENOT"), "AAAAMMDD", "", False), 8, , False)                 ' DATA DA EMISSÃO DA NOTA
      fSay(cTipo, 2, , False)                                                                         ' TIPO DE OPERACAO DA TRANSACAO ('R' =remessa ou '5.410'; 'V' ou demais = '5.910'; 'T' = '5.409', ou 'C','DV', 'B')
      fSay(TiraMascara(mxFieldValue(aRow, "CFINOPITN")), 4, False, False)                             ' NATUREZA DA OPERACAO.
      ' 1 when IsCpf accepts the counterparty document, otherwise 2.
      fSay(If(IsCpf(cCodPro), "1", "2"), 1, , False)                                                  ' Tipo de cadastro (1-CPF, 2-CNPJ)
      fSay(Clear_NovoCPF(cCodPro), 18, , False)                                                       ' CNPJ cliente
      fSay(mxFieldValue(aRow, "CFINCLNOT"), 60, , False)                                              ' RAZÃO SOCIAL DO CLIENTE
      fSay(ClearMasc(cCepPro), 8, , False)                                                            ' CEP do cliente
      fSay(""                                                     , 14, False, False)       ' CNPJ DA LOJA TRANSFERENCIA
      fSay(cCodVen, 60, , False)                                                                      ' CODIGO DO VENDEDOR RESPONSAVEL
      ' The label column is filled only when there is a seller CPF, which follows as the last
      ' column.
      fSay(If(Empty(cCpfVen), "", "CPF do vendedor"), 255, False, False)
      fSay(cCpfVen, 255, False, True)
      Nots.mxSkip(1)

   End While
   ' Nots can be disposed before the file is written because all its lines are already in aLinha.
   Nots.Dispose()
   regFim()
   GravaArquivo("SELLOUT")
   FormataPrgs()

End Sub

#End Region

Private Sub ExportaTodos()

   ' Skipping when the button is disabled also guards the timer path, which calls this without
   ' checking the manufacturer list.
   If btExpTodos.Enabled Then
      ' Locks the controls so a running export can't be restarted, the list or folder can't be
      ' changed, and the form can't be minimized mid-run. The Finally unlocks them even when an
      ' export throws; the exception then skips the remaining exports and reaches the caller.
      MinimizeBox          = False
      btExpTodos.Enabled   = False
      btRelTotais.Enabled  = False
      edDataIni.Enabled    = False
      edDataFim.Enabled    = False
      edCodFabr.ReadOnly   = True
      edPathArq.ReadOnly   = True

      Try
         ExportaLoj()
         ExportaLis()
         ExportaEst()
         ExportaCli()
         ExportaNot()

      Finally
         btExpTodos.Enabled   = True
         btRelTotais.Enabled  = True
         edDataIni.Enabled    = True
         edDataFim.Enabled    = True
         edCodFabr.ReadOnly   = False
         edPathArq.ReadOnly   = False
         MinimizeBox          = True

      End Try
      ' Reached only after all five exports succeed. Moving the backing period to today keeps
      ' tmrExporta_Tick idle until the next day.
      dDataFim             = Now.Date()
      dDataIni             = DefDataIni(dDataFim)
      Application.DoEvents()

   End If

End Sub

Private Sub FormataPrgs(Optional ByVal cText As String = "")

   ' Resets the bar between exports; each export then sets Maximum to its own row count.
   pbProcess.Value   = 0
   pbProcess.Minimum = 0
   pbProcess.Maximum = 0
   pbProcess.Text    = cText
   Application.DoEvents()

End Sub

Private Sub FormataNotify(ByVal cText        As String, _
                 Optional ByVal cBallonText  As String = "")

   ' NotifyIcon.Text takes at most 63 characters: the title and the status line together exceed it.
   niExporta.Text    = cText
   niExporta.Visible = True
   ' The balloon appears at most once each time lNotify is set, and only for a non-empty balloon
   ' text.
   If lNotify AndAlso Not empty(cBallonText) Then
      niExporta.BalloonTipTitle  = Me.Text
      niExporta.BalloonTipText   = cBallonText
      niExporta.ShowBalloonTip(300)
      lNotify = False

   End If

End Sub

#End Region

#Region "Funções"
''' <summary>
''' Start of the default period: 30 days before dFim, unless dFim is the last day of its month, in
''' which case the month's first day is returned. So the 15th gives the date 30 days earlier, and
''' the 31st of a 31-day month gives the 1st.
''' </summary>
Private Function DefDataIni(ByVal dFim As Date) As Date
   Dim dRetorno      As Date

   dRetorno = SubtractDays(dFim, 30)
   If dFim=EOM(dFim) Then
      dRetorno = BOM(dFim)

   End If
   Return dRetorno

End Function

''' <summary>
''' The result feeds SQL IN lists: "12, 3a4,,5" gives "12,34,5", while Nothing or text without
''' digits gives an empty string.
''' </summary>
Private Shared Function ListaCodigos(ByVal cCodFabr As String) As String

   ' Mantém apenas dígitos e vírgulas da lista de fabricantes.
   Return String.Join(",", New String(If(cCodFabr, "").Where(Function(c) Char.IsDigit(c) OrElse c = ","c).ToArray()) _
                              .Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries))

End Function
#End Region

#Region "Métodos públicos."
''' <summary>
''' Returns the note items in the period for the configured store and listed manufacturers, grouped
''' per note, status and item, with the cursor on the first row. lTotais drops the client, seller,
''' store and manufacturer detail and groups by the first nine columns only.
''' </summary>
Public Shared Function DadosNot(ByVal dDatIni   As Date, _
                                ByVal dDatFim   As Date, _
                                ByVal cCodFabr  As String, _
                      Optional ByVal lTotais    As Boolean = False) As maxDataSet

   Dim NFS     As maxDataSet
   Dim aErase  As DataTable
   Dim aRow    As DataRow()
   Dim nRec    As List(Of Integer)

   NFS               = New maxDataSet(Nothing, eConnection.mysql, Nothing)
   Application.DoEvents()

   Using cSQL  As New maxSql

      cSQL.From      = "MXNOTCFI NFS"
      cSQL.AddJoin($"MXITNCFI ITN", $"ITN.CFICODITN=NFS.CFICODNOT AND ITN.CFINLJITN=NFS.CFINLJNOT", maxSql.eJoin.Left)
      cSQL.AddJoin($"MXLISCFI LIS", $"LIS.CFICODLIS=ITN.CFIPROITN", maxSql.eJoin.Left)
      If Not lTotais Then
         cSQL.AddJoin($"MXFABCFI FAB", $"FAB.CFICODFAB=LIS.CFICFALIS", maxSql.eJoin.Left)
         cSQL.AddJoin($"MXREPCFI REP", $"REP.CFICODREP=NFS.CFIREPNOT", maxSql.eJoin.Left)
         cSQL.AddJoin($"MXCLICFI CLI", $"CLI.CFICODCLI=NFS.CFICCLNOT", maxSql.eJoin.Left)
         ' The destination store is joined only for transfers and cancelled transfers, where
         ' CFICCLNOT holds a store code.
         cSQL.AddJoin($"MXLOJCFI LJT", "LJT.CFICODLOJ=NFS.CFICCLNOT" & _
                                      " AND (NFS.CFISTANOT='Trans'" & _
                                      " OR (NFS.CFISTANOT='Cance' AND NFS.CFISTONOT='Trans'))", maxSql.eJoin.Left)
      End If

      cSQL.AddFields($"NFS.CFINLJNOT")
      cSQL.AddFields($"NFS.CFICODNOT")
      cSQL.AddFields($"NFS.CFINUMNOT")
      cSQL.AddFields($"NFS.CFIPEDNOT")
      cSQL.AddFields($"NFS.CFIDTENOT")
      ' Sales and closed notes whose item has CFINOPITN 5.910 are relabelled Bonif, in both the
      ' current and the original status.
      cSQL.AddFields("(CASE WHEN NFS.CFISTANOT IN ('Venda','Fecha') AND ITN.CFINOPITN='5.910' THEN 'Bonif' ELSE NFS.CFISTANOT END)", "CFISTANOT")
      cSQL.AddFields("(CASE WHEN NFS.CFISTONOT IN ('Venda','Fecha') AND ITN.CFINOPITN='5.910' THEN 'Bonif' ELSE NFS.CFISTONOT END)", "CFISTONOT")
      If Not lTotais Then
         cSQL.AddFields($"NFS.CFIREPNOT")
         cSQL.AddFields($"NFS.CFICCLNOT")
         cSQL.AddFields($"NFS.CFINCLNOT")
         cSQL.AddFields(ACC_CAMPO_BARLIS, "CFIBARLIS")
      End If
      cSQL.AddFields($"ITN.CFIPROITN")
      cSQL.AddFields($"ITN.CFINOPITN")
      cSQL.AddFields($"SUM(ITN.CFIQTDITN)", "CFIQTDITN")
      cSQL.AddFields("SUM(Preco_item(TRUE, ''"          & _
                                           ", COALESCE(ITN.CFIPRCITN, 0)" & _
                                           ", COALESCE(ITN.CFIQTDITN, 0)" & _
                                           ", COALESCE(ITN.CFIRDSITN, 0)" & _
                                           ", 0, 0, 0, 'E'))", "CFIPRCITN")

      If lTotais Then
         cSQL.GroupBy  = "1,2,3,4,5,6,7,8,9"
      Else
         cSQL.AddFields($"COALESCE(CLI.CFICPICLI, '')", "CFICPICLI")
         cSQL.AddFields($"COALESCE(CLI.CFICE1CLI, '')", "CFICEPCLI")
         cSQL.AddFields($"COALESCE(LJT.CFICGCLOJ, '')", "CFICGCLJT")
         cSQL.AddFields($"COALESCE(LJT.CFICEPLOJ, '')", "CFICEPLJT")
         cSQL.AddFields($"COALESCE(FAB.CFICNPFAB, '')", "CFICNPFAB")
         cSQL.AddFields($"COALESCE( (SELECT LOJ.CFICGCLOJ FROM MXLOJCFI LOJ WHERE LOJ.CFICODLOJ=NFS.CFINLJNOT LIMIT 1), '')", "CFICGCLOJ")
         cSQL.AddFields($"COALESCE(REP.CFINOMREP, '')", "CFINOMREP")
         cSQL.AddFields($"COALESCE(REP.CFICPFREP, '')", "CFICPFREP")
         ' Positional grouping over every column except the two sums, which are 14 and 15 here and
         ' 10 and 11 in the totals variant. Inserting an AddFields call before them requires
         ' renumbering.
         cSQL.GroupBy  = "1,2,3,4,5,6,7,8,9,10,11,12,13,16,17,18,19,20,21,22,23"
      End If

      cSQL.AddWhere ($"NFS.CFIDTENOT"     , New Object() {    dDatIni,     dDatFim},  maxSql.eTipo.Entre)
      cSQL.AddWhere ($"NFS.CFINLJNOT"     , New Object() {N_LOJA}                   , maxSql.eTipo.Igual)
      ' Keeps sales, closed notes, client returns and transfers, plus cancellations of those.
      cSQL.AddWhere ("(NFS.CFISTANOT IN ('Venda','Fecha','DvCli','Trans')" & _
                       " OR (NFS.CFISTANOT='Cance' AND NFS.CFISTONOT IN ('Venda','Fecha','DvCli','Trans')))")
      cSQL.AddWhere ($"NOT ITN.CFIPROITN", , maxSql.eTipo.Livre, {"99.99.999", "99.99.998"})
      cSQL.AddWhere ($"LIS.CFICFALIS IN ({ ListaCodigos(cCodFabr) })")
      cSQL.OrderBy  = "CFIDTENOT, CFINLJNOT, CFINUMNOT, CFISTONOT, CFIPROITN"
      NFS.mxOpenQuery("TEMPNOT", cSQL.Result())

   End Using
   Application.DoEvents()

   ' If a cancelled note's number also has non-cancelled rows, its cancelled rows are removed. A
   ' note found only as cancelled keeps its Cance rows and also gets a copy of each with the
   ' original status restored.
   aRow           = NFS.mxRetTable.Select("CFISTANOT=" & QuotedStr("Cance"))
   If aRow.Count()>0 Then
      aErase      = aRow.CopyToDataTable()
      nRec        = New List(Of Integer)

      ' Working copy of the cancelled rows: rows whose number also appears with another status are
      ' dropped from it, and their numbers are recorded in nRec.
      dtDeleteRow(aErase, Function (r)
                            If NFS.mxRetTable.Select($"CFINUMNOT={ r("CFINUMNOT") } AND CFISTANOT<>'Cance'").Count()>0 Then
                               nRec.Add(r("CFINUMNOT"))
                               Return True

                            Else
                               Return False

                            End If
                          End Function)
      Application.DoEvents()

      ' Removes from the result the cancelled rows of the numbers recorded in nRec.
      dtDeleteRow(NFS.mxRetTable, Function(r)
                                    Return (r("CFISTANOT")="Cance" AndAlso nRec.IndexOf(r("CFINUMNOT"))>=0)
                                  End Function)
      Application.DoEvents()

      ' aErase now holds only notes found solely as cancelled; each is added back with its
      ' original status and an empty original status.
      For Each aReg As DataRow In aErase.Rows()
         aReg( "CFISTANOT") = aReg("CFISTONOT")
         aReg( "CFISTONOT") = ""

         With New maxNet.dbAddRow(NFS.mxRetTable)
            Repl_Field(aReg, .mxRow)
            .Commit()
         End With

      Next
      aErase.Clear()
      ' Re-sorts in the query's order so each added row sits next to its cancelled row. An empty
      ' CFISTONOT sorts before the original status, which puts the restored row ahead of its Cance
      ' row.
      aErase   = NFS.mxRetTable.Select("", "CFIDTENOT, CFINLJNOT, CFINUMNOT, CFISTONOT, CFIPROITN").CopyToDataTable()
      NFS.mxRetTable.Clear()
      NFS.mxRetTable.Merge(aErase.Copy())

   End If

   Application.DoEvents()
   ' Rewinds the cursor, because callers read the rows with mxEof, mxRetRow and mxSkip.
   NFS.mxTop()
   Return NFS

End Function
#End Region

End Class
