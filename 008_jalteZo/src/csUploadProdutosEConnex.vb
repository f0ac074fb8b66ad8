' Runs a repeating upload of pending product records to eConnex and shows its progress in a
' csPanelService panel placed in the owner control. Each cycle is meant to run in Tick: it stops
' the timer, waits until the background worker is idle, then runs Execute on it. Execute fills the
' query built by defineSqlLIS with the last uploaded sequence, exports the product, sends its
' changed images and advances that sequence. When the worker finishes, the timer restarts unless
' the header shows the process as stopped. Starting and stopping the process also start and end a
' separate stock uploader, and the database connection is shared with the image helper through
' mxConn.
Imports DevComponents.DotNetBar.TabStrip
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Componentes.Utilitarios
Imports maxUtilitarios.Extensoes
Imports maxLib.maxECommerce

Public Class csUploadProdutosEConnex


    Dim oUX As csPanelService
    Dim MyOwner As Control
    Dim cMsgAlerta As String = "Processo 'Upload eConnex'"
    Dim cHeader As String = "Upload eConnex"

    ''' <summary>
    ''' Last CFIUPDLIS sequence that was uploaded; it starts at 0, so the first run selects any row
    ''' whose sequence is above 0.
    ''' </summary>
    Dim nUpdLIS As Long

    ''' <summary>
    ''' Upper bound read on every run; nUpdLIS is never advanced past it.
    ''' </summary>
    Dim nUpdMAX As Long

    ''' <summary>
    ''' Query template; the &lt;SEQ_UPDLIS&gt; placeholder is replaced by nUpdLIS on each run.
    ''' </summary>
    Dim cSqlLIS As String

    Dim mxErroMsg As String
    Dim mxErro As Exception

    Dim cDataBase As String = ""
    Dim tmrExecute As Timer
    Dim bwExecute As System.ComponentModel.BackgroundWorker

    Dim oEstoque As csUploadEstoqueProdutosEConnex

    Dim _oImage As maxImage

    Dim oConn As maxConexao

    Dim dtUpd As DataTable

    ''' <summary>
    ''' Active state as of the previous Tick, so notifications go out only when that state changes.
    ''' </summary>
    Dim lProcessoAtivo As Boolean

    Dim wsEConnex As maxEConnex


    ''' <summary>
    ''' Reuses the cached connection and rebuilds it when it is missing, disposed or flagged with an
    ''' error; after a rebuild, an image helper that already exists is rebound so its queries use
    ''' the live connection.
    ''' </summary>
    Private ReadOnly Property mxConn As maxConexao
        Get
            Dim lNewConn As Boolean = False
            If oConn Is Nothing Then
                lNewConn = True
            ElseIf oConn.IsDisposed OrElse oConn.mxErro Then
                oConn.Dispose()
                oConn = Nothing
                lNewConn = True
            End If
            If lNewConn Then
                oConn = New maxConexao(eConnection.Fb, "csUploadProdutosEConnex", Nothing, True)
                If _oImage IsNot Nothing Then
                    _oImage.SetConn(oConn)
                End If
            End If
            Return oConn
        End Get
    End Property

    ''' <summary>
    ''' Created once, bound to whatever oConn holds at that moment and rebound when mxConn replaces
    ''' it, so mxConn must be read first, as Execute does.
    ''' </summary>
    Private ReadOnly Property mxImage As maxImage
        Get
            If _oImage Is Nothing Then
                _oImage = New maxImage("IMA")
                _oImage.SetConn(oConn)
            End If
            Return _oImage
        End Get
    End Property

    Public Sub New(Owner As Control)
        Owner.Margin = New Padding(10, 10, 0, 0)
        oUX = New csPanelService

        tmrExecute = New Timer() With {.Interval = 1000}
        With oUX
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            .btConfig.Visible = False
            .btService.Visible = False
            If mxIntegraUploadECommerce_Ativo Then
                .btService.Text = "Parar"
            Else
                .btService.Text = "Ativar"
            End If
        End With

        TimerAlerta("EConnexUpload")

        AddHandler oUX.btService.Click, AddressOf btService

        Owner.Controls.Add(oUX)
        MyOwner = Owner

    End Sub

    ''' <summary>
    ''' Stopping the timer first keeps cycles from overlapping; while the process is inactive, the
    ''' timer is restarted here so polling continues, and while active, the completion handler
    ''' restarts it.
    ''' </summary>
    Private Sub Tick(source As Object, e As EventArgs)
        tmrExecute.Stop()
        If mxIntegraUploadEConnex_Ativo Then
            oUX.ToolStripStatusLabel1.Text = "Processando dados ...."
            oUX.btService.Text = "Parar"

            oUX.mxHeader = cHeader & " - Ativo"
            oUX.pnService.TitleStyle.ForeColor.Color = Color.Black

            ' DoEvents keeps the UI responsive while an earlier run finishes; RunWorkerAsync on a
            ' busy worker would throw.
            Do While bwExecute.IsBusy
                Application.DoEvents()
                mxSleep(1)
            Loop

            bwExecute.RunWorkerAsync(oUX)

            If Not lProcessoAtivo Then
                EnviarNotificacao(cMsgAlerta, oUX.mxHeader)
            End If
        Else
            EncerrarProcesso(Me)
            tmrExecute.Start()
        End If
        lProcessoAtivo = mxIntegraUploadEConnex_Ativo
    End Sub

    ''' <summary>
    ''' Runs on the worker thread with the panel passed through RunWorkerAsync.
    ''' </summary>
    Private Sub bwExecute_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs)
        Execute(CType(e.Argument, csPanelService))
    End Sub


    Private Sub bwExecute_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs)
        oUX.ToolStripStatusLabel1.Text = ""
        If e.Error IsNot Nothing Then
            oUX.AddMsg(e.Error.Message)
        End If
        ' EncerrarProcesso sets the header to "Upload eConnex - Parado", so a stop made during a
        ' run prevents the restart.
        If Not oUX.mxHeader.ToUpper.Contains("PARADO") Then
            tmrExecute.Start()
        End If
    End Sub

    ''' <summary>
    ''' The button caption serves as the state: "Parar" means running, so a click stops the process
    ''' and clears the saved flag through lGrava.
    ''' </summary>
    Private Sub btService(sender As Object, e As EventArgs)
        If oUX.btService.Text.Equals("Parar") Then
            EncerrarProcesso(Me, True)
        Else
            mxIntegraUploadEConnex_Ativo = True
            IniciarProcesso()
        End If
    End Sub

    Public Sub IniciarProcesso()
        If mxIntegraUploadEConnex_Ativo Then
            oUX.mxHeader = cHeader & " - Ativo"
            oUX.pnService.TitleStyle.ForeColor.Color = Color.Black
        Else
            oUX.mxHeader = cHeader & " - Parado"
            oUX.pnService.TitleStyle.ForeColor.Color = Color.DarkRed
        End If
        oUX.TextBox1.Text = ""
        oUX.btService.Text = "Parar"

        ' Each start creates a new stock uploader that shares the same owner and panel.
        IniciarProcessoEstoque()
    End Sub

    Private Sub IniciarProcessoEstoque()
        oEstoque = New csUploadEstoqueProdutosEConnex(MyOwner, oUX)
        oEstoque.IniciaProcesso()
    End Sub

    ''' <summary>
    ''' The status text is only shown when the main form calls this while the process is active, and
    ''' DoEvents paints it before the stock process ends.
    ''' </summary>
    Public Sub EncerrarProcesso(sender As Object, Optional lGrava As Boolean = False)
        If sender Is m_frmMain Then
            If mxIntegraUploadEConnex_Ativo Then
                oUX.ToolStripStatusLabel1.Text = "Encerrando processo ..."
                Application.DoEvents()
            End If
        End If
        ' Requires that IniciarProcessoEstoque has already created oEstoque.
        oEstoque.EncerraProcesso()
        If lGrava Then
            mxIntegraUploadEConnex_Ativo = False
        End If
        oUX.mxHeader = cHeader & " - Parado"
        oUX.btService.Text = "Ativar"
        oUX.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        If lProcessoAtivo Then
            EnviarNotificacao(cMsgAlerta, oUX.mxHeader)
        End If

    End Sub

    Private Sub defineSqlLIS()
        Using oSqlLIS As New maxSql
            With oSqlLIS
                .From = "MXLISCFI"
                ' Left joins keep products that have no group, manufacturer or NCM; those
                ' description columns then come back null.
                .AddJoin("MXGRPCFI", "CFIGRPLIS=CFICODGRP", maxSql.eJoin.Left)
                .AddJoin("MXFABCFI", "CFICFALIS=CFICODFAB", maxSql.eJoin.Left)
                .AddJoin("MXNCMCFI", "CFINCMLIS=CFICODNCM", maxSql.eJoin.Left)

                .AddFields(String.Join(",", maxDataBase.aCamposEConnex))
                .AddFields("MXLISCFI.SR_RECNO")

                .AddFields("CFIDESGRP")
                .AddFields("CFINOMFAB")
                .AddFields("CFIDESNCM")
                .AddFields("CFIUPILIS")
                .AddWhere("NOT " & oSqlLIS.sqlInvalidCod("PDV;8;9;IV", "CFICODLIS"))

                .AddWhere("CFIHECLIS IN ('E','S')")
                ' For example, nUpdLIS = 150 yields CFIUPDLIS > 150.
                .AddWhere("CFIUPDLIS > <SEQ_UPDLIS>")

                .OrderBy = "CFIUPDLIS, CFICODLIS"
                ' One product per run, the lowest pending sequence first.
                .Limit = 1

                cSqlLIS = .Result
            End With
        End Using
    End Sub


    Private Sub Execute(oAux As csPanelService)

        Dim cSql As String = cSqlLIS
        Dim cErroMsg As String = ""

        wsEConnex = New maxEConnex(mxConn, CFINLJCTR)

        cSql = cSql.Replace("<SEQ_UPDLIS>", NumToStr(nUpdLIS))

        mxConn.ExecuteSQL(cSql, dtUpd)

        ' Reads the sequence ceiling from the SQC table and falls back to the current nUpdLIS when
        ' no row matches.
        nUpdMAX = mxConn.mxGetField("SQC", "CFICODSQC", "CFIARQSQC='LIS' AND CFIREFSQC='UPD'", nUpdLIS)

        If ContemDados(dtUpd) Then
            cErroMsg = wsEConnex.ExportLIS(dtUpd)
            If Empty(cErroMsg) Then
                oAux.AddMsg("Upload de " & FormatNumber(dtUpd.Rows.Count, 0) & " produtos concluído.")

                ' Marks a row as done by moving nUpdLIS to the lower of the row's sequence and
                ' nUpdMAX, saving it through SequenciaUpload and clearing CFIUPILIS. For example,
                ' with a row at 205 and a ceiling of 200, both become 200, so the next query (>
                ' 200) no longer selects that row.
                Dim AddMsg = Sub(drSeq As DataRow)
                                 nUpdLIS = Math.Min(drSeq.Item("CFIUPDLIS"), nUpdMAX)
                                 SequenciaUpload("ECX", "LIS", nUpdLIS)
                                 mxConn.ExecuteSQL($"UPDATE MXLISCFI SET CFIUPILIS=0, CFIUPDLIS={nUpdLIS} WHERE SR_RECNO={drSeq.Item("SR_RECNO")}")
                             End Sub

                For Each dr As DataRow In dtUpd.Rows
                    ' CFIUPILIS = 1 flags changed images, which are sent in CFISEQIMA order.
                    If dr.Item("CFIUPILIS") = 1 Then
                        ' Alterado imagens
                        Dim lImageErr As Boolean = False
                        For Each imagem In mxImage.GetImagensProduto(dr.Item("CFICODLIS")).AsEnumerable().OrderBy(Function(ord) ord.Item("CFISEQIMA"))

                            cErroMsg = ""

                            ' Makes up to five attempts with mxSleep(1000) between failures;
                            ' cErroMsg keeps the error from the last attempt.
                            For nTry As Integer = 1 To 5
                                cErroMsg = wsEConnex.mxEnviaImagens(CType(dr.Item("CFICODLIS"), String), imagem.Item("CFIBINIMA"), CType(imagem.Item("CFISEQIMA"), Integer))
                                If Empty(cErroMsg) Then
                                    oAux.AddMsg($"Upload da imagem {imagem.Item("CFISEQIMA")} do produto '{dr.Item("CFICODLIS")}' concluído.")
                                    Exit For
                                Else
                                    oAux.AddMsg(cErroMsg)
                                    mxSleep(1000)
                                End If
                            Next

                            ' If any image still fails, the row is not marked, so it stays pending
                            ' with CFIUPILIS = 1, nUpdLIS does not move, and the next run retries
                            ' it.
                            If Not Empty(cErroMsg) Then
                                lImageErr = True
                            End If
                        Next
                        If Not lImageErr Then
                            AddMsg(dr)
                        End If

                    Else
                        AddMsg(dr)
                    End If


                Next
            Else
                ' A failed export is only reported; nUpdLIS stays the same, so the same product is
                ' selected again.
                oAux.AddMsg(cErroMsg)
            End If
        End If

    End Sub


End Class
