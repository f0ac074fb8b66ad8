' Polls once a second on a Windows Forms timer and, while the eConnex upload setting is on, uses a
' background worker to send product stock and cost price to the eConnex web service.
' IniciaProcesso must run first: it creates the timer, the worker, the repository and the stock
' object, and builds the SQL template that Execute fills in. Each tick stops the timer and starts
' the worker, and the completion handler restarts the timer, so passes never overlap. Progress is
' tracked by an upload sequence: only stock rows whose CFIUPEEST is above _nUpeEst are sent, and
' successful rows move that sequence forward.
Imports maxLib.maxECommerce
Imports maxLib.maxProdutos
Imports maxUtilitarios
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.Utilitarios
Imports maxUtilitarios.Extensoes

Public Class csUploadEstoqueProdutosEConnex

#Region "Componentes de servico"

    Private Const cMsgAlerta As String = "Processo 'upload estoque eConnex'"

    ''' <summary>
    ''' Base panel title; the code appends " - Ativo" or " - Parado" to show the current state.
    ''' </summary>
    Private _cHeader As String = "Upload eConnex"
    Private _cMsgAux As String
    Private _mxErroMsg As String
    Private _mxErro As Exception

    Private _lOk As Boolean
    Private _lErro As Boolean
    Private _lUpdCancel As Boolean

    Private _oEst As maxEstoque
    Private _dtUpd As DataTable
    Private _oConn As BancoDados.maxConexao
    Private _cDataBase As String = ""
    Private _tmUploadEst As Timer
    Private _bwUploadProEst As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Query text built once by defineSqlLIS, still holding the &lt;SEQ_UPEEST&gt; placeholder that
    ''' Execute replaces on each pass.
    ''' </summary>
    Private _cSqlLIS As String

    ''' <summary>
    ''' Upload sequence already sent; Execute selects rows above it and raises it as rows succeed.
    ''' </summary>
    Private _nUpeEst As Long
    ''' <summary>
    ''' Upper limit for _nUpeEst during one pass, read from the SQC table before the loop.
    ''' </summary>
    Private _nUpdMAX As Long

    Private _oDS As maxLib.maxPrincipal.maxDataSetRepository
    Private _oUX As csPanelService
    Private _wsEConnex As maxEConnex
    ''' <summary>
    ''' Whether the integration was enabled on the previous tick, so a notification is sent only
    ''' when the state changes.
    ''' </summary>
    Private _lProcessoAtivo As Boolean

    Public ReadOnly Property mxEnabled As Boolean
        Get
            Return _tmUploadEst.Enabled
        End Get
    End Property

    ''' <summary>
    ''' Returns the shared connection, creating it on first use and replacing it once it is disposed
    ''' or has flagged an error.
    ''' </summary>
    Private ReadOnly Property mxConn() As BancoDados.maxConexao
        Get
            Dim lRecria As Boolean
            If _oConn Is Nothing Then
                lRecria = True
            ElseIf _oConn.IsDisposed OrElse _oConn.mxErro Then
                _oConn.Dispose()
                _oConn = Nothing
                lRecria = True
            End If

            If lRecria Then _oConn = New BancoDados.maxConexao(BancoDados.eConnection.Provider, "csUploadEstoqueProdutosEConnex", Nothing, True)

            Return _oConn
        End Get
    End Property

    Public Sub New(ByVal Owner As Control, oPanelService As csPanelService)
        _oUX = oPanelService
    End Sub

    ''' <summary>
    ''' Toggles the service based on the button caption, which IniciaProcesso and EncerraProcesso
    ''' switch between "Parar" and "Ativar".
    ''' </summary>
    Private Sub btService(sender As Object, e As EventArgs)
        If _oUX.btService.Text.Equals("Parar") Then
            EncerraProcesso()
        Else
            IniciaProcesso()
        End If
    End Sub

    Public Sub IniciaProcesso()
        _oUX.TextBox1.Text = ""
        _oUX.btService.Text = "Parar"

        ' A new timer and worker are created on each start, and the handlers below are attached to
        ' them before the timer is started.
        _tmUploadEst = New Timer
        _tmUploadEst.Interval = 1000

        _bwUploadProEst = New ComponentModel.BackgroundWorker

        AddHandler _tmUploadEst.Tick, AddressOf Tick
        AddHandler _bwUploadProEst.DoWork, AddressOf bwExecuteEst
        AddHandler _bwUploadProEst.RunWorkerCompleted, AddressOf bwExecuteEst_RunWorkerCompleted

        ' _oEst receives the same MXLISCFI object that Execute later positions with mxGoTo, so it
        ' must be built from this repository.
        _oDS = New maxLib.maxPrincipal.maxDataSetRepository(mxConn, Nothing, Nothing)

        _oEst = New maxEstoque
        _oEst.mxConn = mxConn
        _oEst.MXLISCFI = _oDS.MXLISCFI

        defineSqlLIS()
        ' Loads the stored OEC/EST sequence before the first tick, giving Execute its first lower
        ' bound.
        _nUpeEst = maxDataBase.SequenciaUpload("OEC", "EST", Long.MinValue, Nothing)
        _tmUploadEst.Start()
    End Sub

    Public Sub EncerraProcesso()
        ' Stops polling first so no further pass is started while the panel shows the stopped
        ' state.
        _tmUploadEst.Stop()
        _oUX.mxHeader = _cHeader & " - Parado"
        _oUX.btService.Text = "Ativar"
        _oUX.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        If _wsEConnex IsNot Nothing Then _wsEConnex = Nothing

        ' Notifies only if the previous tick saw the integration enabled.
        If _lProcessoAtivo Then maxUtility.EnviarNotificacao(cMsgAlerta, _oUX.mxHeader)
    End Sub

    Private Sub defineSqlLIS()
        Using sql As New maxSql
            sql.mxDistincao = "LIS.CFICODLIS"
            sql.From = "MXLISCFI LIS"
            sql.AddJoin("MXESTCFI EST", "LIS.CFICODLIS=EST.CFIPROEST", maxSql.eJoin.Inner)
            sql.AddFields("LIS.CFICODLIS", "", Nothing)
            sql.AddFields("EST.CFIUPEEST", "", Nothing)
            sql.AddFields("LIS.SR_RECNO", "LIS_RECNO", Nothing)
            sql.AddFields("EST.SR_RECNO", "EST_RECNO", Nothing)
            ' Excludes codes matched by sqlInvalidCod with these patterns and keeps only products
            ' that have a row in MXPECCFI.
            sql.AddWhere("NOT " + sql.sqlInvalidCod("PDV;8;9;IV", "LIS.CFICODLIS"), Nothing, maxSql.eTipo.[And], Nothing)
            sql.AddWhere("EXISTS(SELECT CFISINPEC FROM MXPECCFI WHERE CFIPROPEC=LIS.CFICODLIS)", Nothing, maxSql.eTipo.[And], Nothing)
            ' The placeholder is replaced with the current _nUpeEst in Execute, so only stock
            ' changed since the last recorded upload is returned.
            sql.AddWhere("EST.CFIUPEEST > <SEQ_UPEEST>", Nothing, maxSql.eTipo.[And], Nothing)
            sql.OrderBy = "LIS.CFICODLIS"
            _cSqlLIS = sql.Result(False)
        End Using
    End Sub

    Private Sub Tick(ByVal source As Object, ByVal e As System.EventArgs)
        ' Stopped here and restarted only in the completion handler or the disabled branch, so
        ' ticks cannot pile up while a pass runs.
        _tmUploadEst.Stop()

        If Configuracoes.maxSTD.mxIntegraUploadEConnex_Ativo Then
            ' Saves the status text so the completion handler can restore it.
            _cMsgAux = _oUX.ToolStripStatusLabel1.Text
            _oUX.ToolStripStatusLabel1.Text = "Verificando estoque ..."
            _oUX.mxHeader = _cHeader & " - Ativo"

            _oUX.pnService.TitleStyle.ForeColor.Color = Color.Black

            ' Waits for any earlier pass to finish, pumping messages so the UI stays responsive,
            ' because RunWorkerAsync on a busy worker throws.
            While _bwUploadProEst.IsBusy
                Application.DoEvents()

                maxSist.mxSleep(1, False)
            End While

            _bwUploadProEst.RunWorkerAsync(_oUX)

            ' Sends the "active" notification only on the change from disabled to enabled.
            If Not _lProcessoAtivo Then maxUtility.EnviarNotificacao(cMsgAlerta, _oUX.mxHeader)
        Else
            EncerraProcesso()
            ' Restarts the timer after stopping so a later tick can notice the setting being
            ' turned back on.
            _tmUploadEst.Start()
        End If

        ' Recorded after the notifications above, which compare it with the new setting.
        _lProcessoAtivo = Configuracoes.maxSTD.mxIntegraUploadEConnex_Ativo
    End Sub

    Private Sub bwExecuteEst(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Execute(DirectCast(e.Argument, csPanelService))
    End Sub

    Private Sub bwExecuteEst_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        _oUX.ToolStripStatusLabel1.Text = _cMsgAux
        ' Exceptions thrown inside Execute arrive here through e.Error and are shown on the panel,
        ' then polling resumes.
        If e.Error IsNot Nothing Then _oUX.AddMsg(e.Error.Message, Nothing)
        _tmUploadEst.Start()
    End Sub

    Private Sub Execute(oAux As csPanelService)
        ' A new service client is created for each pass with the connection and the store number
        ' from configuration.
        _wsEConnex = New maxEConnex(mxConn, Configuracoes.maxCFG.CFINLJCTR)

        Dim sLojEst As Short = maxECommerce.Parametros.mxLojaEstoque
        Dim nTabEst As Short = maxECommerce.Parametros.mxTabelaEstoque
        Dim nEstoque As Decimal = 0
        Dim dWebInicio As Date = Now()
        Dim cResultado As String = ""
        Dim lFalha As Boolean = False

        ' ------------------------------------------------------------------------------------------------------------------------------------------
        ' -- Estoque
        ' ------------------------------------------------------------------------------------------------------------------------------------------
        Dim cSql As String = _cSqlLIS
        cSql = cSql.Replace("<SEQ_UPEEST>", maxConv.NumToStr(_nUpeEst))

        ' Rows are sorted by CFIUPEEST after loading, so the sequence advances in ascending order
        ' in the loop.
        mxConn.ExecuteSQL(cSql, _dtUpd)
        _dtUpd.DefaultView.Sort = "CFIUPEEST"
        _dtUpd = _dtUpd.DefaultView.ToTable()
        _nUpdMAX = CLng(mxConn.mxGetField("SQC", "CFICODSQC", "CFIARQSQC='EST' AND CFIREFSQC='UPE'", _nUpeEst, Nothing))

        For nI As Integer = 0 To _dtUpd.Rows.Count - 1
            _lOk = False
            _lErro = False

            ' -- Verifica se cadastro não bloqueado
            If _oDS.MXLISCFI.mxGoTo(_dtUpd.AsEnumerable()(nI)("LIS_RECNO"), False) AndAlso _oDS.mxConn.mxGetField("PEC", "CFISINPEC", $"CFINLJPEC={Configuracoes.maxCFG.CFINLJCTR} AND CFIPROPEC='{Convert.ToString(_oDS.MXLISCFI.mxFieldValue("CFICODLIS")).Replace("'", "''")}'", "N", Nothing) <> "S" Then
                ' -- Verifica se produto KIT
                If maxProduto.proTipoKit(_oDS.MXLISCFI.mxFieldValue("CFICODLIS"), _oDS.MXLISCFI.mxFieldValue("CFITIPLIS"), mxConn) Then
                    ' Kit products take their stock from kitEstoque; other products take the EST
                    ' field through _oEst for the configured store and table.
                    nEstoque = maxKit.kitEstoque(_oDS.MXLISCFI.mxFieldValue("CFICODLIS"), nTabEst, sLojEst, mxConn)
                Else
                    nEstoque = _oEst.EstCampo("EST", sLojEst, nTabEst)
                End If

                ' Negative stock is sent as zero; for example -3 becomes 0.
                nEstoque = If(nEstoque >= 0, nEstoque, 0)

                ' ------------------------------------------------------------------------------------------------------------------------------------------
                ' -- Atualização
                ' ------------------------------------------------------------------------------------------------------------------------------------------
                cResultado = _wsEConnex.mxAtualizarEstoque(_oDS.MXLISCFI.mxFieldValue("CFICODLIS"), nEstoque, _oDS.MXLISCFI.mxFieldValue("CFIPCULIS"))
                ' A row fails when the service returns any text, or when it returns nothing but
                ' the HTTP status is not OK.
                _lErro = If(maxValid.Empty(cResultado), _wsEConnex.mxJson.mxStatusCode <> Net.HttpStatusCode.OK, True)

                If _lErro Then
                    oAux.AddMsg(cResultado, Nothing)
                    lFalha = True
                    ' After any failure lFalha stays set, so later rows in this pass no longer
                    ' advance the stored sequence.
                    maxLog.mxErrorLog("csEConnexUploadProdutos:Estoque", cResultado, False, False, True)

                    _mxErroMsg = ""
                    _mxErro = Nothing
                Else
                    ' Advance the recorded sequence to this row's value while no earlier row of
                    ' this pass has failed, but never past the counter read before the loop; for
                    ' example, a row at 120 with a counter of 100 records 100.
                    If Not lFalha Then
                        _nUpeEst = Math.Min(_dtUpd.Rows(nI)("CFIUPEEST"), _nUpdMAX)
                        maxDataBase.SequenciaUpload("OEC", "EST", _nUpeEst, Nothing)
                    End If

                    ' Stamps this stock row with the current _nUpeEst; once a failure has
                    ' occurred, later rows receive the last value recorded before it.
                    mxConn.ExecuteSQL($"UPDATE MXESTCFI SET CFIUPEEST={_nUpeEst} WHERE SR_RECNO={_dtUpd.Rows(nI)("EST_RECNO")}", "", 0)

                    oAux.AddMsg("Atualizado estoque e preço de custo do produto : " + _oDS.MXLISCFI.mxFieldValue("CFICODLIS"), Nothing)
                End If

                If _lUpdCancel Then Exit For
            End If
        Next
        ' ------------------------------------------------------------------------------------------------------------------------------------------
        ' -- Estoque
        ' ------------------------------------------------------------------------------------------------------------------------------------------
        Dim dWebFim As Date = Now()
        Dim nSegundos As Long = DateDiff(DateInterval.Second, dWebInicio, dWebFim)
        Dim cWeb As String = nSegundos.ToString()

        ' _lErro reflects only the last row processed, so a final summary is logged only when that
        ' row failed.
        If _lErro Then
            cResultado = maxInput.formataMsg(maxConv.GetNoEmpty(cResultado, "Falha no processo de atualização.") + ";;" + "Sua conexão com a internet parece estar instável ou perdemos conexão com o servidor.;" + "Por favor, tente novamente mais tarde.")
            maxLog.mxErrorLog("csEConnexUploadProdutos:Estoque", cResultado + vbNewLine + vbNewLine + _mxErroMsg, False, False, True)
        End If
    End Sub

#End Region

End Class
