' Provides a service panel control with a titled header, a read-only grid, a toolbar and a text
' log. The toolbar's Config and Service buttons only re-raise their clicks as mxConfig and
' mxService for the hosting form to handle. AddMsg writes each message to the log and, for error
' messages, may also show a tray balloon, throttled by mxTrayTime.
Imports maxUtilitarios
Imports maxUtilitarios.Extensoes
Imports maxLib

Public Class csPanelService

    Public Class Operacao

        Public nPED As Integer
        Public nNLJ As Short

    End Class

    Public Event mxConfig(sender As Object, e As EventArgs)
    Public Event mxService(sender As Object, e As EventArgs)

    Public Property mxHeader As String
        Get
            Return pnService.TitleText
        End Get
        Set(value As String)
            ' The title is stored after TiraEspacos, so reading mxHeader may return a different
            ' string than was assigned.
            pnService.TitleText = value.TiraEspacos
        End Set
    End Property

    Public Property mxToolBarVisible As Boolean
        Get
            Return btToolBar.Visible
        End Get
        Set(value As Boolean)
            btToolBar.Visible = value
        End Set
    End Property

    Public ReadOnly Property mxGrid As DataGridView
        Get
            Return grService
        End Get
    End Property

    Public ReadOnly Property mxButton As DevComponents.DotNetBar.ButtonItem
        Get
            Return btService
        End Get
    End Property

    ''' <summary>
    ''' Holds the time the last tray balloon was shown; AddMsg updates it only when it shows one.
    ''' </summary>
    Private Property mxTrayTime As Date
    Public Sub New()

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()
        DefPadraoComponents(pnService)
        StatusStrip1.BackColor = Color.FromArgb(227, 235, 246)
        ' The grid is set up for display only: no editing or resizing, no headers, and single
        ' selection.
        With mxGrid

            .ReadOnly = True
            .BorderStyle = BorderStyle.None
            .BackgroundColor = Color.White

            .AllowUserToDeleteRows = False
            .AllowUserToAddRows = False
            .AllowUserToResizeRows = False
            .AllowUserToResizeColumns = False

            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .MultiSelect = False
            .SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            .CellBorderStyle = DataGridViewCellBorderStyle.None
            .DefaultCellStyle.SelectionBackColor = Color.WhiteSmoke
            .DefaultCellStyle.SelectionForeColor = Color.Black
        End With
        If Not Debugger.IsAttached Then TextBox1.HideSelection = False

    End Sub

    Private Sub btConfig_LinkClicked(sender As Object, e As EventArgs) Handles btConfig.Click
        RaiseEvent mxConfig(sender, e)
    End Sub

    Private Sub btService_LinkClicked(sender As Object, e As EventArgs) Handles btService.Click
        RaiseEvent mxService(sender, e)
    End Sub

    Public Sub AddMsg(cMsg As String, Optional oOperacao As Operacao = Nothing)

        ' Invoke runs the body synchronously on the control's UI thread, so worker threads can
        ' call AddMsg and wait until the log is updated.
        Invoke(Sub()

                   Dim cLinha As String = String.Format("{0} às {1} - {2}", Now.Date.ToShortDateString, Now.ToLongTimeString, cMsg)

                   ' Each new line is prepended, so the newest message stays at the top.
                   TextBox1.Text = String.Concat(cLinha, vbCrLf, TextBox1.Text)


                   If cMsg.mxContains({"ERRO", "Falha"}, True) Then
                       With frmMain.mxNotificacao
                           ' A balloon appears only while the notifier's Tag holds Minimized and
                           ' at least 30 seconds have passed since the last balloon.
                           If .Tag = FormWindowState.Minimized Then
                               If mxTrayTime.ElapTime >= "00:00:30" Then
                                   mxTrayTime = Date.Now
                                   .BalloonTipTitle = mxHeader.Replace(" - Ativo", "")
                                   .BalloonTipText = cMsg.Replace("<ERRO> -", "").Trim
                                   .Visible = True
                                   .ShowBalloonTip(750)
                               End If
                           End If
                       End With
                   End If
               End Sub)

    End Sub

End Class
