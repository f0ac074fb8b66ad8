' Hosts the enabled background workers in a grid of panels and drives their lifecycle. On load it
' sizes a TableLayoutPanel by counting the enabled services, then builds each enabled worker and
' gives it the next empty panel. It also starts a socket server on the address chosen in Main and
' a 10-second timer that calls utiUpdControl. Shown starts the workers; FormClosed stops them,
' waits, and deletes the control file. The flags lRestaurante and USA_* decide which worker fields
' are assigned, so creation, start and stop must all test the same flags.
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Componentes.Configuracoes.maxSTD
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.maxTrv
Imports maxUtilitarios.Componentes.maxLog
Imports maxUtilitarios.Componentes.Utilitarios.maxUtility
Imports maxUtilitarios.Extensoes
Imports maxUtilitarios.Extensoes.maxSist
Imports maxUtilitarios.Extensoes.maxArquivos
Imports maxLib.maxECommerce.maxECommerce
Imports DevComponents.DotNetBar

Public Class frmMain

  ''' <summary>
  ''' Shared so code outside the form can reach the tray icon; the Resize handler keeps the latest
  ''' WindowState in its Tag.
  ''' </summary>
  Public Shared Property mxNotificacao As NotifyIcon
  Private oTBL As TableLayoutPanel
  Private oSS As csServerSocket
  Private tmCTR As Timer

  Public oPS As csPrintServerCysania
  Public oAC As csAccountCards
  Public oIF As csIFood
  Public oPL As csPlom
  Public oVE As csDownloadVendasECommerce
  Public oUE As csUploadProdutosECommerce
  Public oVX As csDownloadVendasEConnex
  Public oUX As csUploadProdutosEConnex
  Public oNX As csUploadNotaFiscalEConnex
  Public oRP As csReplicacaoDados
  Public oPM As csPagueMAX
  Public oNE As csIntegraNotasEntrada
  Public oPP As csPlomProdutos
  Public oPO As csProcessaOrcamento
  Public oWA As csEnviarWhatsApp

  Public Sub New()

    Me.InitializeComponent()
    ' The form stays invisible until Load has built the layout and sets Opacity again.
    Me.Opacity = 0
    Me.lbVersao.Text = $"Versão {maxSist.mxDadosVersao.Trim}"

  End Sub

  Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    mxNotificacao = NotifyIcon1
    ' Painting of this window is suspended while the panels and workers are built, and released by
    ' LockWindowUpdate(0) further down.
    Call LockWindowUpdate(Me.Handle)

    Me.BackColor = DefColor()

    If CNX_MASTER Then
      pnTitulo.Text += " - Master"
    ElseIf CNX_ONLINE Then
      pnTitulo.Text += $" - Unid {maxCFG.CFINLJCTR}"
    End If

    ' cMyIp is the local address that matched the configured host in Main, or empty when none
    ' matched; any '*' is removed first.
    oSS = New csServerSocket(Main.cMyIp.Replace("*", ""), Me)
    ' Order matters: FormataPainel2 must create oTBL and its empty panels before CriaServicos asks
    ' GetPanel for them.
    Call FormataPainel2()
    Call CriaServicos()
    Me.Controls.Add(oTBL)
    Me.Text = $"jalteZo - {Transf_String(maxCFG.CFINOMCTR, maxTrv.eCriptar.GSeguranca).Trim}"
    TimerAlerta("jalteZo")
    Me.Opacity = 100

    Call LockWindowUpdate(0)

    tmCTR = New Timer With {.Interval = 10000}
    AddHandler tmCTR.Tick, AddressOf tmCTR_Tick
    tmCTR.Start()

  End Sub

  Private Sub tmCTR_Tick(sender As Object, e As EventArgs)

    ' Stopping the timer for the duration of the call keeps ticks from piling up when
    ' utiUpdControl takes longer than 10 s; Finally restarts it even after an error is logged.
    tmCTR.Stop()
    Try
      Call utiUpdControl(Nothing)
    Catch ex As Exception
      Call mxErrorLog(ex, Nothing, False, False, True)
    Finally
      tmCTR.Start()
    End Try

  End Sub

  Private Sub frmMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    ' Lets pending paint messages run so the form is drawn before the workers start.
    Application.DoEvents()
    Call oSS.IniciarProcesso()

    ' Each branch mirrors a condition in CriaServicos; a worker started here without having been
    ' created there would be Nothing.
    If lRestaurante Then
      Call oPS.IniciaProcesso()
      If USA_IFOOD Then Call oIF.IniciaProcesso()
    Else
      If USA_ECOMMERCE Then
        Call oVE.IniciarProcesso()
        Call oUE.IniciarProcesso()
      End If
    End If
    Call oWA.IniciaProcesso()
    If USA_ECONNEX Then
      Call oUX.IniciarProcesso()
      Call oNX.IniciarProcesso()
      Call oVX.IniciarProcesso()
    End If
    If USA_REPLICACAO Then
      Call oRP.IniciarProcesso()
    End If
    If USA_PLOM Then
      Call oPL.IniciaProcesso()
    End If
    If USA_PLOM Then
      Call oPP.IniciaProcesso()
    End If
    If USA_NOTOUME Then
      Call oNE.IniciarProcesso()
    End If
    If USA_PAGUEMAX Then
      Call oPM.IniciarProcesso()
    End If
    If USA_ACCOUNT Then
      oAC.IniciarProcesso()
    End If
    Call oPO.IniciarProcesso()

  End Sub

  Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

    ' Minimizing hides the window so that only the tray icon remains; a double-click on the icon
    ' shows it again.
    If Not mxNotificacao Is Nothing Then mxNotificacao.Tag = Me.WindowState
    If Me.WindowState = FormWindowState.Minimized Then
      Me.Hide()
    End If

  End Sub

  Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

    If lRestaurante Then
      Call oPS.EncerrarProcesso(False)
      If USA_IFOOD Then Call oIF.EncerraProcesso(False)
    Else
      If USA_ECOMMERCE Then
        Call oVE.EncerrarProcesso(Me, False)
        Call oUE.EncerrarProcesso(Me, False)
      End If
    End If
    If USA_ECONNEX Then
      Call oUX.EncerrarProcesso(Me, False)
      Call oNX.EncerrarProcesso(Me)
      Call oVX.EncerrarProcesso(Me, False)
    End If
    If USA_PLOM Then
      Call oPL.EncerraProcesso(False)
      Call oPP.EncerraProcesso(False)
    End If
    If USA_NOTOUME Then
      Call oNE.EncerrarProcesso(Me, False)
    End If
    If USA_PAGUEMAX Then
      Call oPM.EncerrarProcesso(Me, False)
    End If
    If USA_ACCOUNT Then
      Call oAC.EncerrarProcesso(Me, False)
    End If
    If USA_REPLICACAO Then
      Call oRP.EncerrarProcesso(Me, False)
    End If

    Call oPO.EncerrarProcesso(Me, False)
    ' A 3000 ms pause runs after the other workers are stopped and before the WhatsApp worker
    ' stops and the control file is deleted.
    Call mxSleep(3000, False)
    Call oWA.EncerrarProcesso(False)
    Call tmCTR.Stop()
    Call mxFDel(cControl, Nothing, 1)

  End Sub

  Private Sub NotifyIcon1_DoubleClick(sender As Object, e As EventArgs) Handles NotifyIcon1.DoubleClick

    NotifyIcon1.BalloonTipTitle = Nothing
    NotifyIcon1.BalloonTipText = Nothing
    Me.Show()
    Me.WindowState = FormWindowState.Normal
    Application.DoEvents()

  End Sub

  ''' <summary>
  ''' Scans row by row and returns the first cell panel with no child controls, so each worker must
  ''' add its control before the next call; e.g. in a 3x2 grid the calls get (0,0), (1,0), (2,0),
  ''' (0,1) in turn. Returns Nothing once every cell is taken.
  ''' </summary>
  Private Function GetPanel() As Panel

    For i As Integer = 0 To oTBL.RowCount - 1
      For j As Integer = 0 To oTBL.ColumnCount - 1
        If Not oTBL.GetControlFromPosition(j, i).HasChildren Then
          Return oTBL.GetControlFromPosition(j, i)
        End If
      Next
    Next
    Return Nothing

  End Function

  Private Function DefColor() As Color

    If CNX_MASTER Then
      ' The master connection gets a darker blue than a unit, which also colours the grid
      ' background.
      DefColor = Color.FromArgb(35, 58, 82)
    Else
      DefColor = Color.FromArgb(2, 78, 162)
    End If

  End Function

  Private Sub CriaServicos()

    ' Call order here sets where each worker appears in the grid, since each call takes the next
    ' free panel.
    If USA_REPLICACAO Then oRP = New csReplicacaoDados(GetPanel)
    If lRestaurante Then
      oPS = New csPrintServerCysania(GetPanel)
      If USA_IFOOD Then oIF = New csIFood(GetPanel)
    ElseIf USA_ECOMMERCE Then
      oVE = New csDownloadVendasECommerce(GetPanel)
      oUE = New csUploadProdutosECommerce(GetPanel)
    End If
    oWA = New csEnviarWhatsApp(GetPanel)
    If USA_ECONNEX Then
      oUX = New csUploadProdutosEConnex(GetPanel)
      oNX = New csUploadNotaFiscalEConnex(GetPanel)
      oVX = New csDownloadVendasEConnex(GetPanel)
    End If
    If USA_PLOM Then
      oPL = New csPlom(GetPanel)
      oPP = New csPlomProdutos(GetPanel)
    End If
    If USA_NOTOUME Then oNE = New csIntegraNotasEntrada(GetPanel)
    If USA_PAGUEMAX Then oPM = New csPagueMAX(GetPanel)
    If USA_ACCOUNT Then oAC = New csAccountCards(GetPanel)
    oPO = New csProcessaOrcamento(GetPanel)

  End Sub

  Private Sub FormataPainel2()

    Dim nQtdServicos As Integer

    oTBL = New TableLayoutPanel With
           {
             .Dock = DockStyle.Fill,
             .BackColor = DefColor()
           }
    With oTBL
      .Margin = New Padding(0)
      If lRestaurante Then
        nQtdServicos = 1
        If USA_IFOOD Then nQtdServicos += 1
      ElseIf USA_ECOMMERCE Then
        nQtdServicos = 3
      Else
        nQtdServicos = 1
      End If
      ' These two increments count oWA and oPO, which CriaServicos always creates.
      nQtdServicos += 1
      nQtdServicos += 1
      If USA_ECONNEX Then nQtdServicos += 3
      If USA_PLOM Then nQtdServicos += 2
      If USA_NOTOUME Then nQtdServicos += 1
      If USA_PAGUEMAX Then nQtdServicos += 1
      If USA_ACCOUNT Then nQtdServicos += 1
      If USA_REPLICACAO Then nQtdServicos += 1

      ' Worked example: a restaurant with iFood counts 1+1+2 = 4, giving 2x2; e-commerce without
      ' other flags counts 3+2 = 5, giving 3x2. A count above 16 reaches Case Else and leaves the
      ' grid size unchanged.
      Select Case nQtdServicos
        Case Is < 2
          .ColumnCount = 1
          .RowCount = 1
        Case Is <= 2
          .ColumnCount = 2
          .RowCount = 1
        Case Is <= 4
          .ColumnCount = 2
          .RowCount = 2
        Case Is <= 6
          .ColumnCount = 3
          .RowCount = 2
        Case Is <= 9
          .ColumnCount = 3
          .RowCount = 3
        Case Is <= 12
          .ColumnCount = 4
          .RowCount = 3
        Case Is <= 16
          .ColumnCount = 4
          .RowCount = 4
        Case Else
      End Select

    End With

    For i As Integer = 0 To oTBL.ColumnCount - 1
      ' Columns share the width equally, e.g. three columns get 33.33% each; rows below follow the
      ' same rule.
      oTBL.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100 / oTBL.ColumnCount))
    Next
    For i As Integer = 0 To oTBL.RowCount - 1
      oTBL.RowStyles.Add(New RowStyle(SizeType.Percent, 100 / oTBL.RowCount))
    Next

    ' One empty, docked Panel is created per cell; these are the panels GetPanel later hands out.
    For i As Integer = 0 To oTBL.ColumnCount - 1
      For j As Integer = 0 To oTBL.RowCount - 1
        Dim oPanel As New Panel
        oPanel.Dock = DockStyle.Fill
        oPanel.Padding = New Padding(0)
        oTBL.Controls.Add(oPanel, i, j)
      Next
    Next

  End Sub

End Class
