' Pushes product stock levels to a Magento store on a one-second polling cycle driven from a
' status panel. IniciaProcesso builds the timer, the background worker, the data set and the SQL
' template, and loads the saved upload sequence. Each Tick stops the timer and hands the panel to
' the worker, whose Execute uploads every stock row whose sequence is above the saved one. The
' completion handler restarts the timer. The saved sequence in nUpeEst and the rows' CFIUPEEST
' values decide which rows each run picks up.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports maxLib
Imports maxLib.maxECommerce
Imports maxLib.maxProdutos
Imports maxUtilitarios
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Componentes.Utilitarios
Imports maxUtilitarios.Extensoes

Public Class csUploadEstoqueProdutosECommerce

    Private Const cHeader As String = "Upload csECommerce"
    Private Const cMsgAlerta As String = "Processo 'upload estoque csECommerce'"
    Private oConn As maxConexao
    Private oDS As maxPrincipal.maxDataSetRepository
    Private cMsgAux As String
    Private wsMagento As maxMagento
    Private mxErroMsg As String
    Private mxErro As Exception
    Private lOk As Boolean
    Private lErro As Boolean
    Private lUpdCancel As Boolean
    Private oEst As maxEstoque
    Private dtUpd As DataTable
    Private cDataBase As String = ""

    Private tmUploadEst As Timer
    Private bwUploadProEst As BackgroundWorker
    ''' <summary>
    ''' Query template built once by defineSqlLIS; Execute replaces its &lt;NLJEST&gt; and
    ''' &lt;SEQ_UPEEST&gt; placeholders on each run.
    ''' </summary>
    Private cSqlLIS As String
    ''' <summary>
    ''' Last stock upload sequence already sent; loaded by IniciaProcesso and advanced only by
    ''' successful rows in Execute.
    ''' </summary>
    Private nUpeEst As Long
    ''' <summary>
    ''' Upper limit for nUpeEst during one run, read from the sequence table before any row is sent.
    ''' </summary>
    Private nUpdMAX As Long
    Private oUE As csPanelService
    ''' <summary>
    ''' True only while the polling timer is running; it is False from the start of a Tick until the
    ''' worker completes.
    ''' </summary>
    Public ReadOnly Property mxEnabled As Boolean
        Get
            Return tmUploadEst.Enabled
        End Get
    End Property

    ''' <summary>
    ''' Creates the connection lazily, and disposes and replaces it when it is disposed or flags an
    ''' error, so callers always get a fresh or working instance.
    ''' </summary>
    Private ReadOnly Property mxConn As maxConexao
        Get
            Dim lCria As Boolean = False

            If oConn Is Nothing Then
                lCria = True
            ElseIf oConn.IsDisposed OrElse oConn.mxErro Then
                oConn.Dispose()
                oConn = Nothing
                lCria = True
            End If

            If lCria Then
                oConn = New maxConexao(eConnection.Produto, "csUploadEstoqueProdutosECommerce")
            End If

            Return oConn
        End Get
    End Property
    ''' <summary>
    ''' Active state seen on the previous Tick, so notifications fire only when the state changes.
    ''' </summary>
    Private lProcessoAtivo As Boolean

    Public Sub New(Owner As Control, oPanelService As csPanelService)
        oUE = oPanelService
    End Sub

    ''' <summary>
    ''' Runs on the worker thread; the argument is the panel passed by RunWorkerAsync in Tick.
    ''' </summary>
    Private Sub bwExecuteEst(sender As Object, e As DoWorkEventArgs)
        Call Execute(CType(e.Argument, csPanelService))
    End Sub

    ''' <summary>
    ''' Restores the status text saved in Tick and restarts the timer that Tick stopped, so uploads
    ''' never overlap.
    ''' </summary>
    Private Sub bwExecuteEst_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        If e.Error IsNot Nothing Then oUE.AddMsg(e.Error.Message)
        oUE.ToolStripStatusLabel1.Text = cMsgAux

        tmUploadEst.Start()
    End Sub

    Private Sub Tick(source As Object, e As EventArgs)
        tmUploadEst.Stop()

        If mxIntegraUploadECommerce_Ativo Then
            cMsgAux = oUE.ToolStripStatusLabel1.Text
            oUE.ToolStripStatusLabel1.Text = "Verificando estoque ..."
            oUE.mxHeader = "Upload csECommerce - Ativo"
            oUE.pnService.TitleStyle.ForeColor.Color = Color.Black

            ' Pumps UI messages while waiting, because RunWorkerAsync throws if the worker is
            ' still busy.
            Do While bwUploadProEst.IsBusy
                Application.DoEvents()
                mxSleep()
            Loop

            bwUploadProEst.RunWorkerAsync(oUE)

            ' Sends the alert only on the switch from inactive to active, not on every tick.
            If lProcessoAtivo = False Then
                EnviarNotificacao(cMsgAlerta, oUE.mxHeader)
            End If
        Else
            EncerraProcesso()

            ' The timer keeps running while inactive so a later reactivation is picked up.
            tmUploadEst.Start()
        End If

        lProcessoAtivo = mxIntegraUploadECommerce_Ativo
    End Sub

    Private Sub btService(sender As Object, e As EventArgs)
        ' The button caption doubles as the state flag: "Parar" means running.
        If oUE.btService.Text.Equals("Parar") Then
            EncerraProcesso()
        Else
            IniciaProcesso()
        End If
    End Sub

    ''' <summary>
    ''' Must run before any Tick, since it creates the timer, the worker, oDS, oEst and cSqlLIS that
    ''' the other methods use.
    ''' </summary>
    Public Sub IniciaProcesso()
        oUE.TextBox1.Text = ""
        oUE.btService.Text = "Parar"

        tmUploadEst = New Timer
        tmUploadEst.Interval = 1000
        bwUploadProEst = New BackgroundWorker

        AddHandler tmUploadEst.Tick, AddressOf Tick
        AddHandler bwUploadProEst.DoWork, AddressOf bwExecuteEst
        AddHandler bwUploadProEst.RunWorkerCompleted, AddressOf bwExecuteEst_RunWorkerCompleted

        oDS = New maxPrincipal.maxDataSetRepository(mxConn)

        oEst = New maxEstoque
        oEst.mxConn = mxConn
        oEst.MXLISCFI = oDS.MXLISCFI

        Call defineSqlLIS()

        ' Reads the stored ECO/EST sequence; only rows above it are uploaded.
        nUpeEst = SequenciaUpload("ECO", "EST")

        tmUploadEst.Start()
    End Sub

    Public Sub EncerraProcesso()
        oUE.mxHeader = "Upload csECommerce - Parado"

        oUE.btService.Text = "Ativar"
        oUE.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        If wsMagento Is Nothing = False Then
            wsMagento = Nothing
        End If

        If lProcessoAtivo Then
            EnviarNotificacao(cMsgAlerta, oUE.mxHeader)
        End If
    End Sub

    ''' <summary>
    ''' Selects e-commerce products with a description and at least one department, category or
    ''' manufacturer, joined to their stock rows.
    ''' </summary>
    Private Sub defineSqlLIS()
        Dim aNiv As New List(Of String)

        aNiv.Add(maxECommerce.Parametros.mxNivel1)
        aNiv.Add(maxECommerce.Parametros.mxNivel2)
        aNiv.Add(maxECommerce.Parametros.mxNivel3)
        aNiv.Add(maxECommerce.Parametros.mxNivel4)

        Using oSql = New maxSql
            ' Distinct on product code so the outer joins do not repeat a product.
            oSql.mxDistincao = "LIS.CFICODLIS"


            oSql.From = <SQL><![CDATA[MXLISCFI LIS]]></SQL>.Value
            oSql.AddJoin(<SQL><![CDATA[MXDEPCFI DEP]]></SQL>.Value, <SQL><![CDATA[LIS.CFIDEPLIS=DEP.CFICODDEP]]></SQL>.Value, maxSql.eJoin.LeftOUT)
            oSql.AddJoin(<SQL><![CDATA[MXCTGCFI CT1]]></SQL>.Value, <SQL><![CDATA[LIS.CFICT1LIS=CT1.CFICODCTG]]></SQL>.Value, maxSql.eJoin.LeftOUT)
            oSql.AddJoin(<SQL><![CDATA[MXCTGCFI CT2]]></SQL>.Value, <SQL><![CDATA[LIS.CFICT2LIS=CT2.CFICODCTG]]></SQL>.Value, maxSql.eJoin.LeftOUT)
            oSql.AddJoin(<SQL><![CDATA[MXFABCFI FAB]]></SQL>.Value, <SQL><![CDATA[LIS.CFICFALIS=FAB.CFICODFAB]]></SQL>.Value, maxSql.eJoin.LeftOUT)
            oSql.AddJoin(<SQL><![CDATA[MXESTCFI EST]]></SQL>.Value, <SQL><![CDATA[LIS.CFICODLIS=EST.CFIPROEST]]></SQL>.Value, maxSql.eJoin.LeftOUT)
            oSql.AddFields("LIS.CFICODLIS")
            oSql.AddFields("EST.CFIUPEEST")
            oSql.AddFields("LIS.SR_RECNO", "LIS_RECNO")
            oSql.AddFields("EST.SR_RECNO", "EST_RECNO")
            oSql.AddWhere(<SQL><![CDATA[EST.CFINLJEST = <NLJEST>]]></SQL>.Value, Nothing, maxSql.eTipo.Texto)
            oSql.AddWhere("NOT " & oSql.sqlInvalidCod("PDV;8;9;IV", "LIS.CFICODLIS"), Nothing, maxSql.eTipo.Texto)
            oSql.AddWhere(<SQL><![CDATA[LIS.CFIMLJLIS='S']]></SQL>.Value, Nothing, maxSql.eTipo.Texto)
            oSql.AddWhere(<SQL><![CDATA[TRIM(LIS.CFIDECLIS)<>'']]></SQL>.Value, Nothing, maxSql.eTipo.Texto)
            oSql.AddWhere(<SQL><![CDATA[(LIS.CFIDEPLIS>0 OR LIS.CFICT1LIS>0 OR LIS.CFICT2LIS>0 OR LIS.CFICFALIS>0)]]></SQL>.Value, Nothing, maxSql.eTipo.Texto)

            ' Adds a filter only for levels configured in the four parameters. For Aux(1) =
            ' "CFICFALIS", Substring(3, 3) gives "CFA", which becomes the FAB alias; "CFIDEPLIS"
            ' gives "DEP". The level passes when the product has no value there or the joined
            ' row's flag is 'S'.
            For Each Aux In maxECommerce.mxNiveisCompleto
                If aNiv.IndexOf(Aux(0)) >= 0 Then
                    oSql.AddWhere(String.Format("(LIS.{0}=0 OR {1}.CFINIV{2}='S')", Aux(1), Aux(1).Substring(3, 3).Replace("CFA", "FAB"), Aux(3)), Nothing, maxSql.eTipo.Texto)
                End If
            Next
            oSql.AddWhere(<SQL><![CDATA[EST.CFIUPEEST > <SEQ_UPEEST>]]></SQL>.Value, Nothing, maxSql.eTipo.Texto)
            oSql.OrderBy = "LIS.CFICODLIS"

            cSqlLIS = oSql.Result(False)
        End Using
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and uploads each selected product's stock, advancing the sequence
    ''' as rows succeed.
    ''' </summary>
    Private Sub Execute(oAux As csPanelService)
        wsMagento = New maxMagento()

        Dim nLojaPrincipal As Int16 = maxECommerce.Parametros.mxLojaEstoque
        Dim nTabela = GetNoEmpty(maxECommerce.Parametros.mxTabelaEstoque, 1S)
        Dim nEstoque As Decimal = Nothing
        Dim dtResult As DataTable
        Dim dtAgora As DateTime = Now
        Dim cDif As String
        Dim cMsg As String = ""
        Dim lFalha As Boolean = False

        Dim cSql As String = cSqlLIS
        cSql = cSql.Replace("<SEQ_UPEEST>", NumToStr(nUpeEst))
        cSql = cSql.Replace("<NLJEST>", NumToStr(nLojaPrincipal))

        mxConn.ExecuteSQL(cSql, dtUpd)
        ' The query orders by code; re-sorting by CFIUPEEST processes rows in sequence order,
        ' which the sequence advance below depends on.
        dtUpd.DefaultView.Sort = "CFIUPEEST"
        dtUpd = dtUpd.DefaultView.ToTable()

        ' The current nUpeEst is passed as the fallback when the sequence row is read.
        nUpdMAX = CType(mxConn.mxGetField("SQC", "CFICODSQC", "CFIARQSQC='EST' AND CFIREFSQC='UPE'", nUpeEst), Long)

        With wsMagento
            .mxOpenMagento()

            For nReg = 0 To dtUpd.Rows.Count - 1
                lOk = False
                lErro = False
                ' A row whose product record cannot be positioned is skipped without any message
                ' or cancel check.
                If oDS.MXLISCFI.mxGoTo(dtUpd(nReg).Item("LIS_RECNO")) Then
                    wsMagento.mxDadosProduto.Clear()

                    If proTipoKit(CStr(oDS.MXLISCFI.mxFieldValue("CFICODLIS")), CStr(oDS.MXLISCFI.mxFieldValue("CFITIPLIS")), mxConn) Then
                        nEstoque = kitEstoque(CStr(oDS.MXLISCFI.mxFieldValue("CFICODLIS")), nTabela, nLojaPrincipal, mxConn)
                    Else
                        nEstoque = CDec(oEst.EstCampo("EST", nLojaPrincipal, nTabela))
                    End If

                    ' Reduces the stock by the safety margin through Percent, and Int rounds the
                    ' result down to a whole number.
                    nEstoque = Int(Percent(nEstoque, maxECommerce.Parametros.mxMargemSegEstoque * -1))

                    wsMagento.mxDadosProduto.cCodigo = dtUpd(nReg).Item("CFICODLIS")
                    wsMagento.mxDadosProduto.nEstoque = Convert.ToInt64(nEstoque)


                    lErro = Not wsMagento.ProdutoAtualizarEstoque()

                    If lErro Then
                        ' If the product cannot be loaded from Magento, the row is skipped without
                        ' setting lFalha, so later successes still move the sequence past it.
                        dtResult = wsMagento.ProdutoCarregar(dtUpd(nReg).Item("CFICODLIS"))

                        If dtResult Is Nothing OrElse Not dtResult.ContemDados Then
                            Continue For
                        End If

                        If wsMagento.mxErro Is Nothing = False Then
                            oAux.AddMsg(wsMagento.mxErro.Message & " - " & wsMagento.mxDadosProduto.cCodigo)
                        Else
                            oAux.AddMsg(wsMagento.mxErroMsg & " - " & wsMagento.mxDadosProduto.cCodigo)
                        End If

                        ' From here on the saved sequence stops advancing for this run, so the
                        ' failed row stays above it and is retried next run.
                        lFalha = True
                        Call mxErrorLog("csECommerceUploadProdutos:Upload_Product", wsMagento.mxErroMsg, False, False)
                        mxErroMsg = ""
                        mxErro = Nothing

                    Else
                        ' Move the saved sequence forward to this row's value while no earlier row
                        ' of this run has failed, but never past the limit read at the start of the
                        ' run.
                        If Not lFalha Then
                            nUpeEst = Math.Min(dtUpd.Rows(nReg)("CFIUPEEST"), nUpdMAX)

                            SequenciaUpload("ECO", "EST", nUpeEst)
                        End If

                        ' Marks the row with the saved sequence so the next query drops it.
                        ' Example: saved 100, limit 110, rows 101, 102 and 103. Row 101 succeeds
                        ' and the saved value becomes 101. Row 102 fails. Row 103 succeeds but is
                        ' written as 101, so the next run picks up only 102.
                        mxConn.ExecuteSQL(String.Format("UPDATE MXESTCFI SET CFIUPEEST={0} WHERE SR_RECNO={1}", nUpeEst, dtUpd.Rows(nReg).Item("EST_RECNO")))

                        oAux.AddMsg("Atualizado estoque do produto : " & wsMagento.mxDadosProduto.cCodigo)

                    End If


                    ' Cancelling jumps past the cache refresh but still closes the session.
                    If lUpdCancel Then
                        GoTo Fim
                    End If
                End If
            Next

            If dtUpd.Rows.Count > 0 Then
                ' The cache script runs through the panel's Invoke, on the panel's thread, and
                ' only when the query returned rows.
                oAux.Invoke(
                    Sub()
                        wsMagento.mxExecuteScriptMagento2("cache")
                    End Sub)
            End If

Fim:
            wsMagento.mxCloseMagento()
        End With

        Dim dtFim As DateTime = Now
        cDif = DateAndTime.DateDiff(DateInterval.Second, dtAgora, dtFim).ToString

        ' lErro is reset for each row, so this final log reflects only the last row processed.
        If lErro Then
            cMsg = GetNoEmpty(cMsg, "Falha no processo de atualização.") + ";;" +
                   "Sua conexão com a internet parece estar instável ou perdemos conexão com o servidor.;" +
                   "Por favor, tente novamente mais tarde."

            cMsg = maxInput.formataMsg(cMsg)

            Call mxErrorLog("csECommerceUploadProdutos:Upload_Product", cMsg & vbCrLf & vbCrLf & mxErroMsg, False, False)
        End If
    End Sub
End Class
