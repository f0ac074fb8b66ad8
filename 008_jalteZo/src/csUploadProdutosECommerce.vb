' Uploads local products to a Magento store on a repeating timer, and shows its progress and its
' start/stop state in a service panel placed inside the owner control. IniciarProcesso builds the
' product query, reads the last sent sequence and starts a one-second timer. Each Tick stops the
' timer and runs Execute on a BackgroundWorker, and the completion handler restarts the timer
' unless the panel header says the service is stopped. Execute sends invoice status, selects
' products changed since the stored sequence, opens the site and resolves category ids; it then
' inserts or updates each product before disabling products and updating categories. Every site
' call goes through bwUploadPro_DoWork, whose result lands in the shared lErro, mxErroMsg and
' mxErro fields, so each caller must read them before the next call.
Imports System
Imports System.Text
Imports System.ComponentModel
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Imports maxUtilitarios
Imports maxUtilitarios.Componentes

Imports maxLib
Imports maxLib.maxPrincipal

Imports DevComponents.DotNetBar

Public Class csUploadProdutosECommerce
    Private Const cHeader As String = "Upload csECommerce"
    Private Const cMsgAlerta As String = "Processo 'Upload e-commerce'"

    ''' <summary>
    ''' Shared database connection, to be read through mxConn, which replaces it after disposal or
    ''' an error. The methods that use oConn directly depend on mxConn having been read first, as
    ''' IniciarProcesso does when it creates the repository.
    ''' </summary>
    Private oConn As Componentes.BancoDados.maxConexao

    Private oDS As maxDataSetRepository

    ''' <summary>
    ''' Site client, recreated by AbreContextoMagento in each pass that has products to send. Its
    ''' mxDadosProduto and mxDadosCategoria are filled field by field before each operation, so each
    ''' operation sees whatever was set last.
    ''' </summary>
    Private wsMagento As maxLib.maxECommerce.maxMagento

    ''' <summary>
    ''' Keyword values read straight from the site's category table. When this table has rows,
    ''' AbreContextoMagento copies them over the Codigo of the dtCat rows whose Id equals their
    ''' entity_id, and CategoriaCarregar is called with False instead of True.
    ''' </summary>
    Private dtCatMagento As DataTable

    ''' <summary>
    ''' Details of the last failed site operation. After logging mxErroMsg, callers reset both
    ''' fields so that a later failure does not repeat an old message.
    ''' </summary>
    Private mxErroMsg As String
    Private mxErro As Exception

    Private lOk As Boolean
    ''' <summary>
    ''' Outcome of the last bwUploadPro_DoWork call, reset at the start of every call; a caller must
    ''' test it before starting the next operation.
    ''' </summary>
    Private lErro As Boolean
    ''' <summary>
    ''' When True, the product loop in Execute leaves after the current product and goes straight to
    ''' the status block, which skips product disabling and category updates.
    ''' </summary>
    Private lUpdCancel As Boolean

    ''' <summary>
    ''' dtUpd holds the local products selected for sending, dtLis the site's products keyed by
    ''' Codigo, dtCat the site's categories and dtGcl the site's customer groups.
    ''' </summary>
    Private dtUpd, dtLis, dtCat, dtGcl, dtLisConf As DataTable
    Private oRowConf, oRow As DataRow

    Private cDataBase As String = ""

    Private tmrExecute As Timer
    Private bwExecute As BackgroundWorker

    Private nLoja, nCodEst As Short
    ''' <summary>
    ''' Product query built by defineSqlLIS. It keeps the &lt;SEQ_UPDLIS&gt; placeholder, which
    ''' Execute fills with nUpdLIS on every pass because that value advances as products are sent.
    ''' </summary>
    Private cSqlLIS As String
    ''' <summary>
    ''' nUpdLIS is the upload sequence already sent; products whose CFIUPDLIS is above it are
    ''' selected.
    ''' </summary>
    Private nUpdLIS, nUpdMAX As Int64

    Private _oImage As Componentes.maxImage

    ''' <summary>
    ''' Site category ids of the current product, from the top level down. The list is cleared per
    ''' product, and CategoriaAcha reads it so that a match must sit under the last id found.
    ''' </summary>
    Private aIdAux As New List(Of Int32)

    ''' <summary>
    ''' Filled once on first use and then kept, so level parameters changed later are not seen by
    ''' this instance.
    ''' </summary>
    Private _mxNiveis As List(Of String) = Nothing

    Private oEst As maxProdutos.maxEstoque
    Private oEstoque As csUploadEstoqueProdutosECommerce

    Private oUE As csPanelService
    Private MyOwner As Control

    ''' <summary>
    ''' Active flag as seen at the end of the previous Tick. Comparing it with the current flag lets
    ''' start and stop notifications go out only when the state changes.
    ''' </summary>
    Private lProcessoAtivo As Boolean

#Region "Properties"
    Public ReadOnly Property mxEnabled As Boolean
        Get
            Return Configuracoes.maxSTD.mxIntegraUploadECommerce_Ativo
        End Get
    End Property

    ''' <summary>
    ''' Returns the shared connection. It creates one when none exists, and disposes and recreates
    ''' it when it was disposed or reports an error, so the next caller after a failure gets a new
    ''' connection.
    ''' </summary>
    Private ReadOnly Property mxConn() As Componentes.BancoDados.maxConexao
        Get
            Dim lNew As Boolean = False

            If (oConn Is Nothing) Then
                lNew = True

            ElseIf (oConn.IsDisposed OrElse oConn.mxErro) Then
                oConn.Dispose() : oConn = Nothing
                lNew = True

            End If

            If (lNew) Then
                oConn = New Componentes.BancoDados.maxConexao(, "csUploadProdutosECommerce", , True)

            End If

            Return oConn

        End Get
    End Property

    ''' <summary>
    ''' Created on first use and bound to whatever oConn holds at that moment.
    ''' </summary>
    Private ReadOnly Property mxImage As Componentes.maxImage
        Get
            If (_oImage Is Nothing) Then
                _oImage = New Componentes.maxImage("IMA")
                _oImage.SetConn(oConn)

            End If

            Return _oImage

        End Get
    End Property

    ''' <summary>
    ''' Level 1 falls back to DEPARTAMENTO when its parameter is empty. Each further level is added
    ''' only when all levels above it are set, so an empty level 2 drops levels 3 and 4. Values are
    ''' upper-cased and trimmed because Execute uses them as column names of dtUpd, such as the
    ''' CATEGORIA alias from cSqlLIS, and Delete_Product compares them with those same names.
    ''' </summary>
    Private ReadOnly Property mxNiveis As List(Of String)
        Get
            If (_mxNiveis Is Nothing) Then
                _mxNiveis = New List(Of String)
                _mxNiveis.Add(Extensoes.maxConv.GetNoEmpty(maxECommerce.maxECommerce.Parametros.mxNivel1.ToUpper.Trim, "DEPARTAMENTO"))

                If (Not Extensoes.maxValid.Empty(maxECommerce.maxECommerce.Parametros.mxNivel2)) Then
                    _mxNiveis.Add(maxECommerce.maxECommerce.Parametros.mxNivel2.ToUpper.Trim)

                    If (Not Extensoes.maxValid.Empty(maxECommerce.maxECommerce.Parametros.mxNivel3)) Then
                        _mxNiveis.Add(maxECommerce.maxECommerce.Parametros.mxNivel3.ToUpper.Trim)

                        If (Not Extensoes.maxValid.Empty(maxECommerce.maxECommerce.Parametros.mxNivel4)) Then
                            _mxNiveis.Add(maxECommerce.maxECommerce.Parametros.mxNivel4.ToUpper.Trim)

                        End If

                    End If

                End If

            End If

            Return _mxNiveis

        End Get

    End Property

    ''' <summary>
    ''' Maps the configured Magento version to an attribute id; any version other than 1.5 or 1.8
    ''' yields an empty string.
    ''' </summary>
    Private ReadOnly Property mxAttributeIdCategoria() As String
        Get
            Select Case maxECommerce.maxECommerce.Parametros.mxVersaoMagento
                Case "1.5"
                    Return "39"

                Case "1.8"
                    Return "47"

                Case Else
                    Return ""

            End Select

        End Get
    End Property
#End Region

    ''' <summary>
    ''' Places the service panel in Owner and wires its button. The timer is created here with a
    ''' one-second interval, but its Tick handler is attached only by IniciarProcesso, so no upload
    ''' runs until that method is called.
    ''' </summary>
    Sub New(ByVal Owner As Control)
        Owner.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)
        oUE = New csPanelService()
        tmrExecute = New Timer() With {.Interval = 1000}

        With oUE
            .Dock = DockStyle.Fill
            .mxHeader = cHeader
            .mxToolBarVisible = False
            .btConfig.Visible = False
            .btService.Visible = False

            If (Configuracoes.maxSTD.mxIntegraUploadECommerce_Ativo) Then
                .btService.Text = "Parar"

            Else
                .btService.Text = "Ativar"

            End If

        End With

        Utilitarios.maxUtility.TimerAlerta("MagentoUpload")
        AddHandler oUE.btService.Click, AddressOf btService

        Owner.Controls.Add(oUE)
        MyOwner = Owner

    End Sub

#Region "Upload de produtos"
    ''' <summary>
    ''' Runs on the worker thread; the argument is the panel passed to RunWorkerAsync in Tick.
    ''' </summary>
    Private Sub bwExecute_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Execute(e.Argument)

    End Sub

    ''' <summary>
    ''' Runs when a pass ends. An exception that escaped Execute arrives in e.Error and is shown in
    ''' the panel. The timer restarts only while the header lacks PARADO, so once EncerrarProcesso
    ''' has set the stopped header, the cycle ends until IniciarProcesso starts the timer again.
    ''' </summary>
    Private Sub bwExecute_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        oUE.ToolStripStatusLabel1.Text = ""
        If (e.Error IsNot Nothing) Then oUE.AddMsg(e.Error.Message)
        If (Not oUE.mxHeader.ToUpper.Contains("PARADO")) Then
            tmrExecute.Start()
        End If
    End Sub

    ''' <summary>
    ''' Runs one named site operation on the calling thread and reports only through the shared
    ''' fields. lErro is True when the operation returns False or throws; Load operations set only
    ''' their table, so callers also test that table for Nothing. On failure, mxErroMsg prefers the
    ''' client's exception, otherwise the first non-empty of the local message and the client's
    ''' message. On success both error fields are cleared, and an unrecognised name does nothing and
    ''' reports success.
    ''' </summary>
    Private Sub bwUploadPro_DoWork(ByVal e As String)
        lErro = False
        lOk = False

        'Executa...
        wsMagento.mxErroMsg = ""
        wsMagento.mxErro = Nothing

        Try
            'Executa...
            Select Case e
                Case "Open"
                    lErro = Not (wsMagento.mxOpenMagento(mxErroMsg, mxErro))

                Case "LoadCTG"
                    ' CategoriaCarregar gets True only when dtCatMagento has no rows.
                    dtCat = wsMagento.CategoriaCarregar((Not Extensoes.maxDataBase.ContemDados(dtCatMagento)))

                Case "LoadLIS"
                    dtLis = wsMagento.ProdutoCarregar()

                Case "LoadTPR"
                    dtGcl = wsMagento.GruposCarregar()

                Case "InsertCTG"
                    lErro = Not (wsMagento.CategoriaAtualizar(True))

                Case "UpdateCTG"
                    lErro = Not (wsMagento.CategoriaAtualizar(False))

                Case "DeleteCTG"
                    lErro = Not (wsMagento.CategoriaExcluir(True))

                Case "InsertLIS"
                    lErro = Not (wsMagento.ProdutoAtualizar(True))

                Case "UpdateLIS"
                    lErro = Not (wsMagento.ProdutoAtualizar(False))

                Case "DeleteLIS"
                    lErro = Not (wsMagento.ProdutoExcluir(True))

            End Select

        Catch ex As Exception
            mxErroMsg = ex.Message
            mxErro = ex

            lErro = True
            lOk = True

        End Try

        If (lErro) Then
            mxErro = wsMagento.mxErro
            If (mxErro IsNot Nothing) Then
                mxErroMsg = mxErro.Message

            ElseIf (wsMagento.mxErro IsNot Nothing) Then
                mxErroMsg = wsMagento.mxErro.Message

            Else
                mxErroMsg = Extensoes.maxConv.GetNoEmpty(mxErroMsg, wsMagento.mxErroMsg)

            End If

        Else
            mxErroMsg = ""
            mxErro = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Stops the timer so that ticks cannot overlap a pass; the restart then comes from
    ''' RunWorkerCompleted. When the service flag is off, it shows the stopped state and restarts
    ''' the timer itself, so the flag keeps being polled every second.
    ''' </summary>
    Private Sub Tick(ByVal source As Object, ByVal e As EventArgs)
        tmrExecute.Stop()

        If (Configuracoes.maxSTD.mxIntegraUploadECommerce_Ativo) Then
            oUE.ToolStripStatusLabel1.Text = "Processando dados ...."
            oUE.btService.Text = "Parar"

            oUE.mxHeader = "Upload csECommerce - Ativo"
            oUE.pnService.TitleStyle.ForeColor.Color = Color.Black

            ' RunWorkerAsync throws while the worker is still busy, so this waits for the previous
            ' pass and pumps messages to keep the panel responsive.
            While (bwExecute.IsBusy)
                Application.DoEvents()
                Extensoes.maxSist.mxSleep(1, False)

            End While

            bwExecute.RunWorkerAsync(oUE)

            ' Notifies only on the change from stopped to running.
            If (Not lProcessoAtivo) Then
                Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oUE.mxHeader)
            End If

        Else
            EncerrarProcesso(Me)

            tmrExecute.Start()

        End If

        lProcessoAtivo = Configuracoes.maxSTD.mxIntegraUploadECommerce_Ativo

    End Sub

    ''' <summary>
    ''' The button text, not the stored flag, picks the action. Parar stops the service and saves
    ''' the flag as off; any other text saves it as on and repeats the full start.
    ''' </summary>
    Private Sub btService(ByVal sender As Object, ByVal e As EventArgs)

        If (oUE.btService.Text.Equals("Parar")) Then
            EncerrarProcesso(Me, lGrava:=True)

        Else
            Configuracoes.maxSTD.mxIntegraUploadECommerce_Ativo = True
            IniciarProcesso()

        End If

    End Sub

    ''' <summary>
    ''' Prepares the pass cycle. Each call creates a new worker, repository and stock reader,
    ''' rebuilds the product query, reloads the sent sequence from SequenciaUpload and starts the
    ''' timer. It must run before the first Tick, since Execute depends on cSqlLIS, nUpdLIS, oDS and
    ''' oEst, which are set here.
    ''' </summary>
    Public Sub IniciarProcesso()
        If (Configuracoes.maxSTD.mxIntegraUploadECommerce_Ativo) Then
            oUE.mxHeader = "Upload csECommerce - Ativo"
            oUE.pnService.TitleStyle.ForeColor.Color = Color.Black

        Else
            oUE.mxHeader = "Upload csECommerce - Parado"
            oUE.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        End If

        oUE.TextBox1.Text = ""
        oUE.btService.Text = "Parar"

        'Backgroud Worker e Timer
        bwExecute = New BackgroundWorker()
        ' Removing the handler before adding it keeps a single Tick handler on the shared timer
        ' when the service is started more than once.
        RemoveHandler tmrExecute.Tick, AddressOf Tick
        AddHandler tmrExecute.Tick, AddressOf Tick
        AddHandler bwExecute.DoWork, AddressOf bwExecute_DoWork
        AddHandler bwExecute.RunWorkerCompleted, AddressOf bwExecute_RunWorkerCompleted

        'DataSet
        oDS = New maxDataSetRepository(mxConn)

        'Dados e rotinas...
        oEst = New maxProdutos.maxEstoque()
        ' Uses oConn directly; it was set by the mxConn read when the repository was created just
        ' above.
        oEst.mxConn = oConn
        oEst.MXLISCFI = oDS.MXLISCFI

        defineSqlLIS()

        ' Starting sequence for the changed-product filter, read through mxConn.
        nUpdLIS = Extensoes.maxDataBase.SequenciaUpload("ECO", "LIS", , mxConn)

        'Inicia processo...
        tmrExecute.Start()
        IniciarProcessoEstoque()

    End Sub

    Private Sub IniciarProcessoEstoque()
        ' The stock upload runs on its own timer, which goes on through a stop; it is started once.
        If oEstoque Is Nothing Then
            oEstoque = New csUploadEstoqueProdutosECommerce(MyOwner, oUE)
            oEstoque.IniciaProcesso()
        End If

    End Sub

    ''' <summary>
    ''' Called from Tick when the flag is off, and from the button. The closing message shows only
    ''' when the sender is the main form and the service is still active. With lGrava the stored
    ''' flag is set off, which sends the next Tick down its stopped branch. The stopped header set
    ''' here is what keeps RunWorkerCompleted from restarting the timer.
    ''' </summary>
    Public Sub EncerrarProcesso(ByVal sender As Object, Optional ByVal lGrava As Boolean = False)
        If (sender Is My.Forms.m_frmMain) Then
            If (Configuracoes.maxSTD.mxIntegraUploadECommerce_Ativo) Then
                oUE.ToolStripStatusLabel1.Text = "Encerrando processo ..."
                Application.DoEvents()

            End If

        End If

        If (lGrava) Then
            Configuracoes.maxSTD.mxIntegraUploadECommerce_Ativo = False

        End If

        oUE.mxHeader = "Upload csECommerce - Parado"
        oUE.btService.Text = "Ativar"
        oUE.pnService.TitleStyle.ForeColor.Color = Color.DarkRed

        If wsMagento IsNot Nothing Then
            wsMagento.mxCloseMagento()
        End If

        ' Notifies only if the previous Tick saw the service active, so a repeated stop from Tick
        ' sends nothing.
        If (lProcessoAtivo) Then
            Utilitarios.maxUtility.EnviarNotificacao(cMsgAlerta, oUE.mxHeader)
        End If

    End Sub

    ''' <summary>
    ''' Builds the product selection. Rows whose code is matched by sqlInvalidCod for PDV;8;9;IV are
    ''' excluded, and a product must be flagged CFIMLJLIS='S', have a non-blank description and link
    ''' to at least one of department, category, subcategory or manufacturer. The joined description
    ''' columns take the CFI* link names, the raw link codes take the level names read through
    ''' mxNiveis, and a constant UPLOAD of 1 marks each row as still to send.
    ''' </summary>
    Private Sub defineSqlLIS()
        Dim aNiveis As New List(Of String)

        aNiveis.Add(maxECommerce.maxECommerce.Parametros.mxNivel1)
        aNiveis.Add(maxECommerce.maxECommerce.Parametros.mxNivel2)
        aNiveis.Add(maxECommerce.maxECommerce.Parametros.mxNivel3)
        aNiveis.Add(maxECommerce.maxECommerce.Parametros.mxNivel4)

        Using oSQL As New Componentes.maxSql()
            With oSQL
                .mxDistincao = "LIS.CFICODLIS"
                .From = "MXLISCFI LIS"
                .AddJoin("MXDEPCFI DEP", "LIS.CFIDEPLIS=DEP.CFICODDEP")
                .AddJoin("MXCTGCFI CT1", "LIS.CFICT1LIS=CT1.CFICODCTG")
                .AddJoin("MXCTGCFI CT2", "LIS.CFICT2LIS=CT2.CFICODCTG")
                .AddJoin("MXFABCFI FAB", "LIS.CFICFALIS=FAB.CFICODFAB")

                .AddFields("1 AS UPLOAD")

                .AddFields("LIS.CFICODLIS")
                .AddFields("LIS.CFIDECLIS")
                .AddFields("LIS.CFIEMBLIS")

                .AddFields("LIS.CFIDERLIS")

                .AddFields("DEP.CFIDESDEP", "CFIDEPLIS", "C,50")
                .AddFields("CT1.CFIDESCTG", "CFICT1LIS", "C,30")
                .AddFields("CT2.CFIDESCTG", "CFICT2LIS", "C,30")
                .AddFields("FAB.CFINOMFAB", "CFICFALIS", "C,40")

                .AddFields("LIS.CFIDEPLIS", "DEPARTAMENTO", "N,5")
                .AddFields("LIS.CFICT1LIS", "CATEGORIA", "N,5")
                .AddFields("LIS.CFICT2LIS", "SUBCATEGORIA", "N,5")
                .AddFields("LIS.CFICFALIS", "FABRICANTE", "N,5")

                .AddFields("LIS.CFIPRFLIS") 'COMPRIMENTO
                .AddFields("LIS.CFILARLIS") 'LARGURA
                .AddFields("LIS.CFIALTLIS") 'ALTURA

                .AddFields("LIS.CFIESPLIS")
                .AddFields("LIS.CFIDSTLIS")
                .AddFields("LIS.CFIVIDLIS")

                .AddFields("LIS.CFIPRCLIS")
                .AddFields("LIS.CFIPR1LIS")
                .AddFields("LIS.CFIPR2LIS")

                .AddFields("LIS.CFIDPRLIS")

                .AddFields("LIS.CFIBRULIS")

                .AddFields("LIS.CFIUPDLIS")
                .AddFields("LIS.CFIUPILIS")
                .AddFields("LIS.SR_RECNO")

                .AddWhere("NOT " & .sqlInvalidCod("PDV;8;9;IV", "LIS.CFICODLIS"))
                .AddWhere("LIS.CFIMLJLIS='S'")
                .AddWhere("TRIM(LIS.CFIDECLIS)<>''")

                .AddWhere("(LIS.CFIDEPLIS>0 OR LIS.CFICT1LIS>0 OR LIS.CFICT2LIS>0 OR LIS.CFICFALIS>0)")

                ' For each configured level, the product must either have no code there or link to
                ' a row whose CFINIV flag is S. The table alias is characters 4 to 6 of the level
                ' column, with CFA mapped to FAB, so a column CFICT1LIS gives CT1 and CFICFALIS
                ' gives FAB, matching the joins above.
                For Each aNivel As String() In maxECommerce.maxECommerce.mxNiveisCompleto
                    If (aNiveis.IndexOf(aNivel(0)) >= 0) Then
                        .AddWhere(String.Format("(LIS.{0}=0 OR {1}.CFINIV{2}='S')", aNivel(1), aNivel(1).Substring(3, 3).Replace("CFA", "FAB"), aNivel(3)))
                    End If
                Next

                ' Selects rows changed after the sent sequence, or rows with CFIUPILIS=1, which
                ' Execute also takes as the signal to send images.
                .AddWhere("(LIS.CFIUPDLIS > <SEQ_UPDLIS> OR LIS.CFIUPILIS = 1)")
                .OrderBy = "LIS.CFICODLIS"

                cSqlLIS = .Result()

            End With
        End Using

    End Sub

    ''' <summary>
    ''' Closes any previous client and opens a new one; when category upload is on, it also reloads
    ''' dtCat from the site. It returns False when the connection or the category read fails, after
    ''' showing the message and logging it with the last error. When category upload is off, dtCat
    ''' is left as the previous pass had it.
    ''' </summary>
    Private Function AbreContextoMagento() As Boolean
        Dim lOk As Boolean = True
        Dim cMsg As String = ""

        'Abre contexto do magento...
        If wsMagento IsNot Nothing Then
            wsMagento.mxCloseMagento()
        End If
        wsMagento = New maxLib.maxECommerce.maxMagento()

        bwUploadPro_DoWork("Open")

        If (lErro) Then
            cMsg = "Falha na conexão com o site, para detalhes verifique o arquivo de log."

        ElseIf (maxECommerce.maxECommerce.Parametros.mxUploadNiveis = "S") Then
            oUE.AddMsg("Lendo informações sobre categorias...")

            'Leitura via banco de dados
            If (Not Extensoes.maxValid.Empty(maxECommerce.maxECommerce.Parametros.mxEndereco)) Then
                If (dtCatMagento Is Nothing) Then
                    dtCatMagento = New DataTable

                End If

                maxECommerce.maxMagento.MagentoExecuteSql("SELECT entity_id, value FROM catalog_category_entity_text WHERE trim(value) <> '' and attribute_id = coalesce( (select attribute_id from eav_attribute where attribute_code = 'meta_keywords' limit 1), -1 ) ORDER BY entity_id", dtCatMagento)

            End If

            If (Not Extensoes.maxDataBase.ContemDados(dtCatMagento)) Then
                oUE.AddMsg("Lendo informações sobre categorias (webservice)...")
            End If

            'Leitira via Webservice
            bwUploadPro_DoWork("LoadCTG")
            If (lErro OrElse dtCat Is Nothing) Then
                cMsg = "Falha na leitura das categorias do site."

            ElseIf (Extensoes.maxDataBase.ContemDados(dtCatMagento) AndAlso Extensoes.maxDataBase.ContemDados(dtCat)) Then
                Dim aRows As DataRow()

                dtCat.BeginInit()
                For nRow As Int32 = 0 To dtCat.Rows.Count - 1
                    aRows = dtCatMagento.Select("entity_id=" & Extensoes.maxConv.NumToStr(dtCat.Rows(nRow)("Id")))

                    If (aRows IsNot Nothing AndAlso aRows.Length > 0) Then
                        dtCat.Rows(nRow)("Codigo") = aRows(0)("value")
                    End If

                Next
                dtCat.AcceptChanges()
                dtCat.EndInit()

            End If

        End If

        If (Not Extensoes.maxValid.Empty(cMsg)) Then
            lOk = False

            oUE.AddMsg(cMsg)
            cMsg = Componentes.maxInput.formataMsg(Extensoes.maxConv.GetNoEmpty(cMsg, "Falha no processo de atualização.") _
                          + ";;" _
                          + "Sua conexão com a internet parece estar instável ou perdemos conexão com o servidor.;" _
                          + "Por favor, tente novamente mais tarde.")

            Componentes.maxLog.mxErrorLog("csECommerceUploadProdutos:Upload_Product", cMsg & vbCrLf & vbCrLf & mxErroMsg, False, False, True)

        End If

        Return lOk

    End Function

    ''' <summary>
    ''' Runs first in every pass, before the check for changed products, so invoice status is sent
    ''' even when no product changes. It selects invoices of orders with origin E whose third
    ''' CFIFLGNOT character is S, C, D or E, with CFIAECNOT not S, CFIRRMNOT zero and a status other
    ''' than the formatted literal. It hands their record numbers to GravaStatusMagento and shows
    ''' any message that comes back.
    ''' </summary>
    Private Sub EnviaFatura(ByVal oAux As csPanelService)
        Dim dtNfCriadas As DataTable = Nothing

        mxConn.ExecuteSQL(String.Format("SELECT 
                                  A.CFINUMNOT, 
                                  A.CFIPEDNOT, 
                                  A.CFINLJNOT, 
                                  B.CFISEUPED, 
                                  A.SR_RECNO
                               FROM 
                                  MXNOTCFI A, 
                                  MXPEDCFI B
                               WHERE 
                                  A.CFIPEDNOT = B.CFICODPED AND 
                                  A.CFINLJNOT = B.CFINLJPED AND 
                                  B.CFIORIPED = 'E' AND 
                                  SUBSTR(A.CFIFLGNOT,3,1) IN ('S','C','D','E') AND 
                                  A.CFIAECNOT <> 'S' AND 
                                  A.CFISTANOT <> '{0}' AND 
                                  A.CFIRRMNOT = 0
                               ORDER BY 
                                  A.SR_RECNO", "Cance"), dtNfCriadas)

        If Extensoes.maxDataBase.ContemDados(dtNfCriadas) Then
            Dim lstNotasRec As New List(Of Int64)
            For Each dr As DataRow In dtNfCriadas.Rows
                lstNotasRec.Add(dr("SR_RECNO"))
            Next

            Dim msgResult As String = maxComercial.maxNotasFiscais.GravaStatusMagento(mxConn, lstNotasRec)
            If Not Extensoes.maxValid.Empty(msgResult) Then
                oUE.AddMsg(msgResult)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread for one pass. It returns without contacting the site when no
    ''' product qualifies, and returns after logging when the site or its categories cannot be
    ''' opened. For each selected product it resolves category ids, fills wsMagento.mxDadosProduto,
    ''' and updates the product when its code exists on the site or inserts it otherwise; a success
    ''' advances the stored sequence and clears the row's flags. Then it disables products and, only
    ''' while lErro stays False, updates categories and clears the cache.
    ''' </summary>
    Private Sub Execute(ByVal oAux As csPanelService)
        EnviaFatura(oAux)

        Dim cSql As String = cSqlLIS

        ' The outer select sorts by CFIUPDLIS first, so products are sent in increasing sequence
        ' order and nUpdLIS can move forward product by product.
        cSql = cSql.Replace("<SEQ_UPDLIS>", Extensoes.maxConv.NumToStr(nUpdLIS))
        cSql = String.Format("SELECT * FROM ({0}) LIS ORDER BY CFIUPDLIS,CFICODLIS", cSql)

        ' oConn is used directly here and relies on IniciarProcesso having created it through
        ' mxConn.
        oConn.ExecuteSQL(cSql, dtUpd)

        If (Not Extensoes.maxDataBase.ContemDados(dtUpd)) Then
            Exit Sub

        ElseIf (Not (AbreContextoMagento())) Then
            Exit Sub

        End If

        Dim cMsg As String = ""
        Dim dIni As Date = Now()

        oUE.AddMsg("Lendo informações sobre produtos ...")
        bwUploadPro_DoWork("LoadLIS")
        If (lErro OrElse dtLis Is Nothing) Then
            cMsg = "Falha na leitura dos produtos do site."

        Else
            Dim xID As Int32
            Dim nX As Int32
            Dim nId As Int32
            Dim cID As String

            Dim aCatId As List(Of String), aCat As List(Of String), aSub As List(Of String)

            ' Keying on Codigo lets Rows.Find match local product codes to site products, both
            ' below and in Delete_Product.
            dtLis.PrimaryKey = {dtLis.Columns("Codigo")}

            'Tabela de preços
            If (maxECommerce.maxECommerce.Parametros.mxUploadCliente.StartsWith("S")) Then
                bwUploadPro_DoWork("LoadTPR")

                If Extensoes.maxDataBase.ContemDados(dtGcl) Then
                    Dim oGclTable As DataTable = Nothing

                    oConn.ExecuteSQL("SELECT CFICODTPR, CFIDESTPR FROM MXTPRCFI WHERE CFICODTPR > 0 ORDER BY CFICODTPR", oGclTable)

                    If Extensoes.maxDataBase.ContemDados(oGclTable) Then
                        For Each oCGcl In oGclTable.Rows
                            If dtGcl.Select(String.Format("Id={0} AND TRIM(Name)='{1}'", oCGcl("CFICODTPR"), oCGcl("CFICODTPR").ToString.Trim)).Length = 0 Then
                                maxECommerce.maxMagento.Update_Customer_Group()

                                Exit For
                            End If
                        Next
                    End If
                Else
                    maxECommerce.maxMagento.Update_Customer_Group()

                End If

            End If


            aCatId = New List(Of String)
            aCat = New List(Of String)
            aSub = New List(Of String)

            nLoja = maxECommerce.maxECommerce.Parametros.mxLojaEstoque
            nCodEst = maxECommerce.maxECommerce.Parametros.mxTabelaEstoque
            nUpdMAX = oConn.mxGetField("SQC", "CFICODSQC", "CFIARQSQC='LIS' AND CFIREFSQC='UPD'", nUpdLIS)

            For nRow As Int32 = 0 To dtUpd.Rows.Count - 1
                ' Cleared per product so that category ids never carry over to the next one.
                aIdAux.Clear()

                ' Rows marked UPLOAD 0 after a successful send are skipped, as is any row whose
                ' record the repository cannot reach; the mxFieldValue calls below read that
                ' positioned record.
                With dtUpd.Rows(nRow)
                    aSub.Clear()

                    'Pula produtos já atualizados...
                    If (.Item("UPLOAD") <> 1) Then Continue For

                    'Posiciona no Registro...
                    If (Not (oDS.MXLISCFI.mxGoTo(.Item("SR_RECNO"), False))) Then Continue For

                    ' Walks the configured levels from the top and appends each level that has a
                    ' code to aSub. CategoriaDefInclusao returns an index into aCat for a path
                    ' already resolved, or a negative number. In the negative case the category is
                    ' found or created under the last id in aIdAux, or under the first dtCat row
                    ' at the top level, and the joined id path is stored in aCat. For example, ids
                    ' 3 and 17 give the entries '3' and '3|17', and a later product with the same
                    ' path reads 17 at position aSub.Count - 1.
                    If (maxECommerce.maxECommerce.Parametros.mxUploadNiveis = "S" AndAlso Extensoes.maxDataBase.ContemDados(dtCat)) Then
                        For nI As Int32 = 0 To mxNiveis.Count - 1
                            If (.Item(mxNiveis(nI)) > 0) Then
                                'Se não achar a categoria mais interna, volta para a mais superior, se não achar, crio a categoria...
                                aSub.Add(mxNiveis(nI))

                                nX = maxECommerce.maxMagento.CategoriaDefInclusao(dtUpd, aCatId, aSub.ToArray, nRow)

                                If (nX < 0) Then
                                    If (aIdAux.Count = 0) Then
                                        xID = dtCat.Rows(0)("Id")

                                    Else
                                        xID = aIdAux(aIdAux.Count - 1)

                                    End If

                                    nId = CategoriaInclusao(xID, mxNiveis(nI), aSub.Count, nRow)
                                    ' A failed creation stops the walk and leaves the product with
                                    ' only the ids resolved above this level.
                                    If (nId < 0) Then Exit For
                                    aIdAux.Add(nId)

                                    cID = ""
                                    For nY As Int32 = 0 To aIdAux.Count - 1
                                        cID &= aIdAux(nY).ToString & "|"
                                    Next
                                    ' Drops the trailing separator.
                                    cID = cID.Substring(0, cID.Length - 1)

                                    aCat.Add(cID)

                                Else
                                    nId = aCat(nX).Split("|"c)(aSub.Count - 1).Trim()
                                    aIdAux.Add(nId)

                                End If

                            End If
                        Next
                    End If

                    Dim nVAMLIS As Decimal

                    ' Kits take their stock from kitEstoque; other products take it from oEst for
                    ' the configured store and stock table.
                    If (maxProdutos.maxProduto.proTipoKit(oDS.MXLISCFI.mxFieldValue("CFICODLIS"), oDS.MXLISCFI.mxFieldValue("CFITIPLIS"), oConn)) Then
                        nVAMLIS = maxProdutos.maxKit.kitEstoque(oDS.MXLISCFI.mxFieldValue("CFICODLIS"), nCodEst, nLoja, oConn)

                    Else
                        nVAMLIS = oEst.EstCampo("EST", nLoja, nCodEst)

                    End If

                    wsMagento.mxDadosProduto.Clear()

                    wsMagento.mxDadosProduto.cCodigo = oDS.MXLISCFI.mxFieldValue("CFICODLIS")
                    wsMagento.mxDadosProduto.cCodigoBarras = oDS.MXLISCFI.mxFieldValue("CFIBARLIS")

                    wsMagento.mxDadosProduto.cDescricao = Extensoes.maxStr.FormataHtml(maxECommerce.maxECommerce.FormataDescricao(oDS.MXLISCFI.mxFieldValue("CFIDECLIS"), oDS.MXLISCFI.mxAlias, "CFIDECLIS", oDS.MXLISCFI.mxRecno, oDS.MXLISCFI.mxConexao), True)
                    wsMagento.mxDadosProduto.cDescricaoRapida = Extensoes.maxStr.FormataHtml(maxECommerce.maxECommerce.FormataDescricao(oDS.MXLISCFI.mxFieldValue("CFIDERLIS"), oDS.MXLISCFI.mxAlias, "CFIDERLIS", oDS.MXLISCFI.mxRecno, oDS.MXLISCFI.mxConexao), True)

                    wsMagento.mxDadosProduto.cEspecificacao = Extensoes.maxStr.FormataHtml(maxECommerce.maxECommerce.FormataDescricao(oDS.MXLISCFI.mxFieldValue("CFIESPLIS"), oDS.MXLISCFI.mxAlias, "CFIESPLIS", oDS.MXLISCFI.mxRecno, oDS.MXLISCFI.mxConexao), True)

                    If (Not (Extensoes.maxValid.Empty(.Item("FABRICANTE")))) Then
                        wsMagento.mxDadosProduto.cFabricante = .Item("FABRICANTE").ToString

                    End If

                    If (maxECommerce.maxECommerce.Parametros.mxUploadNiveis = "S") Then
                        ' Category ids are sent only when category upload is on, in top-down
                        ' order.
                        wsMagento.mxDadosProduto.aIdCategorias = aIdAux.ConvertAll(Of String)(Function(i As Int32) As String
                                                                                                 Return i.ToString
                                                                                             End Function).ToArray

                    End If

                    wsMagento.mxDadosProduto.lGerenciarEstoque = (maxECommerce.maxECommerce.Parametros.mxGerenciarEstoque = "S")
                    ' The safety margin is passed to Percent with its sign reversed, and Int cuts
                    ' the result down to a whole number, so 8.5 becomes 8.
                    wsMagento.mxDadosProduto.nEstoque = Int(Extensoes.maxNumeric.Percent(nVAMLIS, maxECommerce.maxECommerce.Parametros.mxMargemSegEstoque * -1))

                    wsMagento.mxDadosProduto.nComprimento = oDS.MXLISCFI.mxFieldValue("CFIPRFLIS") 'COMPRIMENTO
                    wsMagento.mxDadosProduto.nLargura = oDS.MXLISCFI.mxFieldValue("CFILARLIS") 'LARGURA
                    wsMagento.mxDadosProduto.nAltura = oDS.MXLISCFI.mxFieldValue("CFIALTLIS") 'ALTURA

                    wsMagento.mxDadosProduto.nPeso = oDS.MXLISCFI.mxFieldValue("CFIBRULIS")

                    wsMagento.mxDadosProduto.cYouTube = oDS.MXLISCFI.mxFieldValue("CFIVIDLIS")
                    wsMagento.mxDadosProduto.cDestaque = oDS.MXLISCFI.mxFieldValue("CFIDSTLIS")

                    ' Lists 1, 2 and 3 take CFIPRCLIS, CFIPR1LIS and CFIPR2LIS. Any other number
                    ' is a price table code looked up in MXPRCCFI for this product, with CFIPRCLIS
                    ' as the fallback.
                    Select Case maxECommerce.maxECommerce.Parametros.mxListaPrecos
                        Case 1
                            wsMagento.mxDadosProduto.nPreco = Extensoes.maxNumeric.mxRound(oDS.MXLISCFI.mxFieldValue("CFIPRCLIS"))

                        Case 2
                            wsMagento.mxDadosProduto.nPreco = Extensoes.maxNumeric.mxRound(oDS.MXLISCFI.mxFieldValue("CFIPR1LIS"))

                        Case 3
                            wsMagento.mxDadosProduto.nPreco = Extensoes.maxNumeric.mxRound(oDS.MXLISCFI.mxFieldValue("CFIPR2LIS"))

                        Case Else
                            If (oDS.MXPRCCFI.mxSeek({"CFICODPRC", "CFIPROPRC"}, {maxECommerce.maxECommerce.Parametros.mxListaPrecos, oDS.MXLISCFI.mxFieldValue("CFICODLIS")})) Then
                                wsMagento.mxDadosProduto.nPreco = Extensoes.maxNumeric.mxRound(oDS.MXPRCCFI.mxFieldValue("CFIPRCPRC"))

                            Else
                                wsMagento.mxDadosProduto.nPreco = Extensoes.maxNumeric.mxRound(oDS.MXLISCFI.mxFieldValue("CFIPRCLIS"))

                            End If

                    End Select

                    If (maxECommerce.maxECommerce.Parametros.mxUploadCliente.StartsWith("S")) Then
                        ' Entries 1 to 3 carry the three base prices, followed by one entry per
                        ' MXPRCCFI row of this product, keyed by its table code.
                        wsMagento.mxDadosProduto.aPrecos.Clear()

                        'Preços padrão
                        wsMagento.mxDadosProduto.aPrecos.Add({"1", Extensoes.maxConv.NumToStr(Extensoes.maxNumeric.mxRound(oDS.MXLISCFI.mxFieldValue("CFIPRCLIS")))})
                        wsMagento.mxDadosProduto.aPrecos.Add({"2", Extensoes.maxConv.NumToStr(Extensoes.maxNumeric.mxRound(oDS.MXLISCFI.mxFieldValue("CFIPR1LIS")))})
                        wsMagento.mxDadosProduto.aPrecos.Add({"3", Extensoes.maxConv.NumToStr(Extensoes.maxNumeric.mxRound(oDS.MXLISCFI.mxFieldValue("CFIPR2LIS")))})

                        'Preço por grupo de clientes
                        oDS.MXPRCCFI.mxSeek({"CFIPROPRC"}, {oDS.MXLISCFI.mxFieldValue("CFICODLIS")})
                        If (Extensoes.maxDataBase.ContemDados(oDS.MXPRCCFI.mxRetTable)) Then
                            While (Not (oDS.MXPRCCFI.mxEof))
                                wsMagento.mxDadosProduto.aPrecos.Add({Extensoes.maxConv.NumToStr(oDS.MXPRCCFI.mxFieldValue("CFICODPRC")), Extensoes.maxConv.NumToStr(Extensoes.maxNumeric.mxRound(oDS.MXPRCCFI.mxFieldValue("CFIPRCPRC")))})
                                oDS.MXPRCCFI.mxSkip(1)
                            End While

                            ' The base price becomes the highest of the numeric price values
                            ' plus 0.01. Val only reads a dot as the decimal
                            ' separator, hence the comma replacement. For example, "12,00"
                            ' becomes 12.01.
                            wsMagento.mxDadosProduto.nPreco = wsMagento.mxDadosProduto.aPrecos.Max(Function(x) Val(x(1).ToString.Replace(",", "."))) + 0.01
                        End If
                    End If

                    ' The discount percentage is applied, with its sign reversed, to the final
                    ' nPreco, so it comes after the customer-price adjustment above; a percentage
                    ' of zero or less sends 0.
                    If (oDS.MXLISCFI.mxFieldValue("CFIDPRLIS") > 0) Then
                        wsMagento.mxDadosProduto.nPrecoComDesconto = Extensoes.maxNumeric.mxRound(Extensoes.maxNumeric.Percent(wsMagento.mxDadosProduto.nPreco, oDS.MXLISCFI.mxFieldValue("CFIDPRLIS") * -1), 2)

                    Else
                        wsMagento.mxDadosProduto.nPrecoComDesconto = 0

                    End If

                    ' Images go only with products flagged CFIUPILIS=1, added from the highest
                    ' CFISEQIMA down.
                    If (oDS.MXLISCFI.mxFieldValue("CFIUPILIS") = 1) Then
                        wsMagento.mxDadosProduto.aImagens.Clear()

                        For Each ro As DataRow In (From ord As DataRow In mxImage.GetImagensProduto(oDS.MXLISCFI.mxFieldValue("CFICODLIS"), 6, "") Order By ord("CFISEQIMA") Descending)
                            wsMagento.mxDadosProduto.AddImagem(New maxECommerce.xDadosProdutoImagem() With {.cPath = ro("CFIDIRIMA"), .uImagem = ro("CFIBINIMA"), .nSequencia = ro("CFISEQIMA"), .cExtensaoArquivo = ro("CFIEXTIMA")})
                        Next

                    End If

                End With

                ' Reset so that the result tested below belongs to this product alone.
                lOk = False
                lErro = False

                'Inclusão/Alteração do Produto...
                oRow = dtLis.Rows.Find(wsMagento.mxDadosProduto.cCodigo)

                ' A product already on the site is updated through its site Id. Otherwise cId is
                ' emptied so that the insert does not carry the previous product's Id.
                If (Extensoes.maxDataBase.ContemDados(oRow)) Then
                    wsMagento.mxDadosProduto.cId = oRow("Id")

                    bwUploadPro_DoWork("UpdateLIS")

                Else
                    wsMagento.mxDadosProduto.cId = ""

                    bwUploadPro_DoWork("InsertLIS")

                End If

                ' A failure is shown and logged, the row's database flags stay as they were, and
                ' the loop goes on with the next product.
                If (lErro) Then
                    oUE.AddMsg(String.Format("Falha no upload do produto {0} para detalhes verifique o arquivo de log.", wsMagento.mxDadosProduto.cCodigo))
                    Componentes.maxLog.mxErrorLog("csECommerceUploadProdutos:Upload_Product", mxErroMsg, False, False, True)
                    mxErroMsg = ""
                    mxErro = Nothing

                Else
                    'Atualiza status e prepara próximo procedimento...
                    nUpdLIS = Math.Min(dtUpd.Rows(nRow).Item("CFIUPDLIS"), Extensoes.maxDataBase.SequenciaUpload("ECO", "LIS"))

                    ' Stores the new sequence, which is the smaller of this row's CFIUPDLIS and
                    ' the value SequenciaUpload currently returns; for example, 120 against 150
                    ' stores 120.
                    Extensoes.maxDataBase.SequenciaUpload("ECO", "LIS", nUpdLIS, mxConn)

                    dtUpd.Rows(nRow).Item("UPLOAD") = 0 'Desmarca registro com UPLOAD concluido...

                    ' Zeroing CFIUPILIS and CFIUPDLIS drops the row from later selections until it
                    ' changes again.
                    oConn.ExecuteSQL(String.Format("UPDATE MXLISCFI SET CFIUPILIS={0}, CFIUPDLIS={1} WHERE SR_RECNO={2}", 0, 0, oDS.MXLISCFI.mxRecno))

                    oUE.AddMsg(String.Format("Produto {0} atualizado", wsMagento.mxDadosProduto.cCodigo))

                End If

                If (lUpdCancel) Then GoTo FimProcesso

            Next nRow

            'Processos de exclusão da Categoria e Produto...
            Delete_Product()

            'Atualiza e exclui categorias...
            If (Not lErro) Then
                ' Category updates run only when category upload is on and the last disabling step
                ' left lErro False.
                If (maxECommerce.maxECommerce.Parametros.mxUploadNiveis = "S") Then
                    Update_Category()

                End If

                'Limpa Cache
                If (Not lErro) Then
                    If (dtUpd.Rows.Count > 0) Then
                        ' The cache script runs through Invoke on the panel, so it executes on the
                        ' UI thread rather than on the worker.
                        oAux.Invoke(Sub()
                                        wsMagento.mxExecuteScriptMagento2("cache")
                                    End Sub)
                    End If

                    oUE.AddMsg("Processo concluído.")

                End If

            End If

        End If

' Reached after the loop or through lUpdCancel; when lErro is still set, the failure is logged
' with the site message.
FimProcesso:
        'Controle de Status...
        Dim dFim As Date = Now()
        Dim nSeg As String = DateDiff(DateInterval.Second, dIni, dFim).ToString

        If (lErro) Then
            cMsg = Componentes.maxInput.formataMsg(Extensoes.maxConv.GetNoEmpty(cMsg, "Falha no processo de atualização.") _
                          + ";;" _
                          + "Sua conexão com a internet parece estar instável ou perdemos conexão com o servidor.;" _
                          + "Por favor, tente novamente mais tarde.")

            Componentes.maxLog.mxErrorLog("csECommerceUploadProdutos:Upload_Product", cMsg & vbCrLf & vbCrLf & mxErroMsg, False, False, True)

        End If

    End Sub

    ''' <summary>
    ''' Finds or creates the site category for one level of row nRow in dtUpd. CategoriaDefCampos
    ''' gives the local table and the code and description columns for the level, and the category
    ''' code is built from part of the code column name, '=' and the trimmed local code. Returns the
    ''' id CategoriaAcha finds, else the id of the newly inserted category, or -1 when the local
    ''' record is missing or the insert fails.
    ''' </summary>
    Private Function CategoriaInclusao(ByVal nParentID As Int32, ByVal cNivel As String, ByVal nNivel As Int32, Optional ByVal nRow As Int32 = 0) As Int32
        Dim nID As Int32 = -1

        Dim xTable As Componentes.BancoDados.maxDataSet = Nothing
        Dim cID As String = Nothing
        Dim cDES As String = Nothing

        maxECommerce.maxMagento.CategoriaDefCampos(oDS, cNivel, xTable, cID, cDES)

        If (xTable IsNot Nothing AndAlso xTable.mxSeek({cID}, {dtUpd.Rows(nRow).Item(cNivel)})) Then
            wsMagento.mxDadosCategoria.nParentId = nParentID
            wsMagento.mxDadosCategoria.cNome = maxECommerce.maxECommerce.FormataDescricao(xTable.mxFieldValue(cDES)).Trim
            wsMagento.mxDadosCategoria.cCodigo = Extensoes.maxStr.Subs(cID, 4) & "=" & xTable.mxFieldValue(cID).ToString.Trim

            'Cria categoria...
            nID = CategoriaAcha(nNivel, wsMagento.mxDadosCategoria.cCodigo, wsMagento.mxDadosCategoria.cNome)

            ' Only a category not found on the site is inserted; when the match was by code, the
            ' site's name has already replaced cNome through the ByRef argument.
            If (nID < 0) Then
                bwUploadPro_DoWork("InsertCTG")
                If (Not lErro) Then
                    nID = wsMagento.mxDadosCategoria.nId

                Else
                    oUE.AddMsg(String.Format("Falha ao incluir a categoria {0} para detalhes verifique o arquivo de log.", wsMagento.mxDadosCategoria.cCodigo))
                    Componentes.maxLog.mxErrorLog("csECommerceUploadProdutos:Upload_Product", mxErroMsg, False, False, True)
                    mxErroMsg = ""
                    mxErro = Nothing

                End If
            End If

        End If

        Return nID

    End Function

    ''' <summary>
    ''' Searches dtCat in two passes: first by Codigo and Level, then by the level's name column. In
    ''' both passes the parent must equal the last id in aIdAux, unless aIdAux is empty. The site
    ''' Level is one more than nNivel, and the name column is Name followed by that number, so
    ''' nNivel 2 compares Level 3 and reads Name3. Returns the first match's Id, or -1 when nothing
    ''' matches or dtCat is Nothing.
    ''' </summary>
    Private Function CategoriaAcha(ByVal nNivel As Int32, ByVal cCodigo As String, ByRef cDescricao As String) As Int32
        Dim nID As Int32 = -1

        If (dtCat IsNot Nothing) AndAlso nNivel >= 0 Then
            nNivel += 1
            Dim cKeyDesc As String = "Name" & Extensoes.maxConv.StrDef(CDbl(nNivel)).Trim

            For Each oCat In dtCat.Rows
                If (IsDBNull(oCat("Codigo"))) Then Continue For

                If (oCat("Codigo").ToString.Trim = cCodigo.Trim) AndAlso (oCat("Level") = nNivel) Then
                    If (aIdAux.Count <= 0) OrElse (oCat("Parent") = aIdAux(aIdAux.Count - 1)) Then
                        nID = oCat("Id")
                        ' On a code match, the caller's description is replaced with the site's
                        ' name.
                        cDescricao = oCat(cKeyDesc).ToString.Trim

                        GoTo ForBreak

                    End If
                End If

            Next

            ' This second pass is reached only when no category matched by code.
            For Each oCat In dtCat.Rows
                If (IsDBNull(oCat(cKeyDesc))) Then Continue For

                If (oCat(cKeyDesc) = cDescricao) Then
                    If (aIdAux.Count <= 0) OrElse (oCat("Parent") = aIdAux(aIdAux.Count - 1)) Then
                        nID = oCat("Id")

                        GoTo ForBreak

                    End If
                End If

            Next

ForBreak:
        End If

        Return nID

    End Function

    ''' <summary>
    ''' Disables site products in two passes. The first reads local products that must not be on
    ''' sale: CFIMLJLIS not S, a code matched by sqlInvalidCod for IV, or, for any configured level,
    ''' a linked row whose CFINIV flag is not S. Each of these found on the site is disabled and
    ''' removed from dtLis. The second pass asks which remaining site codes still qualify locally
    ''' and disables every site product missing from that answer. Failures are logged and the loop
    ''' continues, so lErro reflects only the last operation.
    ''' </summary>
    Private Sub Delete_Product()
        Dim oDRow As DataRow
        Dim dtAux As DataTable = Nothing

        Dim oSB As New Text.StringBuilder()

        oUE.AddMsg("Desabilitando produtos (1/2)...")

        Using oSQL As New Componentes.maxSql()
            oSB.Clear()
            oSB.AppendLine("SELECT")
            oSB.AppendLine(Componentes.Configuracoes.maxDIC.dicRetFields("LIS"))
            oSB.AppendLine("FROM MXLISCFI LIS")
            oSB.AppendLine("WHERE NOT" & oSQL.sqlInvalidCod("PDV;8;9", "LIS.CFICODLIS"))
            oSB.AppendLine("AND")
            oSB.AppendLine("(")
            oSB.AppendLine("   CFIMLJLIS<>'S'")
            oSB.AppendLine("OR" & oSQL.sqlInvalidCod("IV", "LIS.CFICODLIS"))

            If (mxNiveis.Contains("DEPARTAMENTO")) Then
                oSB.AppendLine("OR (LIS.CFIDEPLIS>0 AND COALESCE((SELECT DEP.CFINIVDEP FROM MXDEPCFI DEP WHERE DEP.CFICODDEP=LIS.CFIDEPLIS LIMIT 1), 'N')<>'S')")

            End If

            If (mxNiveis.Contains("CATEGORIA")) Then
                oSB.AppendLine("OR (LIS.CFICT1LIS>0 AND COALESCE((SELECT CT1.CFINIVCTG FROM MXCTGCFI CT1 WHERE CT1.CFICODCTG=LIS.CFICT1LIS LIMIT 1), 'N')<>'S')")

            End If

            If (mxNiveis.Contains("SUBCATEGORIA")) Then
                oSB.AppendLine("OR (LIS.CFICT2LIS>0 AND COALESCE((SELECT CT2.CFINIVCTG FROM MXCTGCFI CT2 WHERE CT2.CFICODCTG=LIS.CFICT2LIS LIMIT 1), 'N')<>'S')")

            End If

            If (mxNiveis.Contains("FABRICANTE")) Then
                oSB.AppendLine("OR (LIS.CFICFALIS>0 AND COALESCE((SELECT FAB.CFINIVFAB FROM MXFABCFI FAB WHERE FAB.CFICODFAB=LIS.CFICFALIS LIMIT 1), 'N')<>'S')")

            End If

            oSB.AppendLine(")")
            oSB.AppendLine("ORDER BY LIS.CFICODLIS")

        End Using

        oDS.MXLISCFI.mxOpenQuery("LIS", oSB.ToString)
        While (Not (oDS.MXLISCFI.mxEof))
            wsMagento.mxDadosProduto.cCodigo = oDS.MXLISCFI.mxFieldValue("CFICODLIS")

            oDRow = dtLis.Rows.Find(wsMagento.mxDadosProduto.cCodigo)

            If (Extensoes.maxDataBase.ContemDados(oDRow)) Then
                wsMagento.mxDadosProduto.cId = oDRow("Id").ToString
                bwUploadPro_DoWork("DeleteLIS")

                If (lErro) Then
                    oUE.AddMsg(String.Format("Falha ao desabilitar o produto {0} para detalhes verifique o arquivo de log.", oDRow("Codigo")))
                    Componentes.maxLog.mxErrorLog("csECommerceUploadProdutos:Upload_Product", mxErroMsg, False, False, True)
                    mxErroMsg = ""
                    mxErro = Nothing

                Else
                    oUE.AddMsg(String.Format("Produto {0} desabilitado.", oDRow("Codigo")))

                    ' Removing the disabled row keeps it out of the IN list and out of the second
                    ' pass.
                    dtLis.Rows.Remove(oDRow)

                End If
            Else
                Application.DoEvents()

            End If

            oDS.MXLISCFI.mxSkip(1)

        End While

        oUE.AddMsg("Desabilitando produtos (2/2)...")

        oSB.Clear()
        oSB.AppendLine("    CFICODLIS IN <CODIGO>")
        oSB.AppendLine("AND CFIMLJLIS='S'")
        oSB.AppendLine("AND NOT" & New Componentes.maxSql().sqlInvalidCod("IV", "CFICODLIS"))

        If (mxNiveis.Contains("DEPARTAMENTO")) Then
            oSB.AppendLine("AND (CFIDEPLIS=0 OR COALESCE((SELECT DEP.CFINIVDEP FROM MXDEPCFI DEP WHERE DEP.CFICODDEP=CFIDEPLIS LIMIT 1), 'N')='S')")

        End If

        If (mxNiveis.Contains("CATEGORIA")) Then
            oSB.AppendLine("AND (CFICT1LIS=0 OR COALESCE((SELECT CT1.CFINIVCTG FROM MXCTGCFI CT1 WHERE CT1.CFICODCTG=CFICT1LIS LIMIT 1), 'N')='S')")

        End If

        If (mxNiveis.Contains("SUBCATEGORIA")) Then
            oSB.AppendLine("AND (CFICT2LIS=0 OR COALESCE((SELECT CT2.CFINIVCTG FROM MXCTGCFI CT2 WHERE CT2.CFICODCTG=CFICT2LIS LIMIT 1), 'N')='S')")

        End If

        If (mxNiveis.Contains("FABRICANTE")) Then
            oSB.AppendLine("AND (CFICFALIS=0 OR COALESCE((SELECT FAB.CFINIVFAB FROM MXFABCFI FAB WHERE FAB.CFICODFAB=CFICFALIS LIMIT 1), 'N')='S')")

        End If

        ' Site codes are quoted with single quotes doubled, and duplicates are dropped; codes A'1
        ' and B give ('A''1','B'). With no site products the list is (''), so nothing matches.
        oConn.ExecuteSQL("SELECT CFICODLIS FROM MXLISCFI WHERE " + oSB.ToString.Replace("<CODIGO>", "('" + String.Join("','", (From x In dtLis Select x("Codigo").ToString.Replace("'", "''")).ToArray.Distinct) + "')") + " ORDER BY CFICODLIS", dtAux)

        For Each oDRow In dtLis.Rows
            ' A site product absent from the answer either no longer qualifies locally or does not
            ' exist locally, and is disabled.
            If Not (Extensoes.maxDataBase.dtSeek(dtAux, {"CFICODLIS"}, {oDRow("Codigo")})) Then
                wsMagento.mxDadosProduto.cId = oDRow("Id").ToString
                bwUploadPro_DoWork("DeleteLIS")

                If (lErro) Then
                    oUE.AddMsg(String.Format("Falha ao desabilitar o produto {0} para detalhes verifique o arquivo de log.", oDRow("Codigo")))
                    Componentes.maxLog.mxErrorLog("csECommerceUploadProdutos:Upload_Product", mxErroMsg, False, False, True)
                    mxErroMsg = ""
                    mxErro = Nothing

                Else
                    oUE.AddMsg(String.Format("Produto {0} desabilitado.", oDRow("Codigo")))

                End If

            Else
                Application.DoEvents()

            End If

        Next

    End Sub

    ''' <summary>
    ''' For each site category, part of its Codigo selects the local table through
    ''' CategoriaDefCampos. The category is handled only when the start of Codigo matches the code
    ''' column name; others are left untouched. When the local code read from position 8 parses,
    ''' exists and has status S, the category is renamed and activated only if it is inactive on the
    ''' site or its deepest non-empty name differs; otherwise it is disabled. Unused categories are
    ''' then removed and all positions are renumbered by name.
    ''' </summary>
    Private Sub Update_Category()
        Dim oCats As Componentes.BancoDados.maxDataSet = Nothing
        Dim cID As String = Nothing, cDES As String = Nothing, cSTA As String = Nothing
        Dim nID As Int32

        Dim oRow As DataRow

        oUE.AddMsg("Atualizando categorias...")
        For i As Int32 = 0 To dtCat.Rows.Count - 1
            oRow = dtCat.Rows(i)

            maxECommerce.maxMagento.CategoriaDefCampos(oDS, Extensoes.maxStr.Subs(oRow("Codigo").ToString, 4, 3), oCats, cID, cDES, cSTA)

            If (oCats IsNot Nothing) AndAlso (Extensoes.maxStr.Subs(cID, 4, 6) = Extensoes.maxStr.Subs(oRow("Codigo").ToString, 1, 6)) Then
                wsMagento.mxDadosCategoria.nId = oRow("Id")

                nID = 0
                If Integer.TryParse(Extensoes.maxStr.Subs(oRow("Codigo").ToString, 8), nID) AndAlso oCats.mxSeek({cID}, {nID}) AndAlso (oCats.mxFieldValue(cSTA).ToString = "S") Then
                    wsMagento.mxDadosCategoria.cNome = maxECommerce.maxECommerce.FormataDescricao(oCats.mxFieldValue(cDES)).Trim
                    wsMagento.mxDadosCategoria.lAtiva = True

                    ' The site's current name is the deepest non-empty value from Name5 down to
                    ' Name1.
                    If (oRow("Ativa") = 0) OrElse (Extensoes.maxConv.GetNoEmpty(oRow("Name5"), Extensoes.maxConv.GetNoEmpty(oRow("Name4"), Extensoes.maxConv.GetNoEmpty(oRow("Name3"), Extensoes.maxConv.GetNoEmpty(oRow("Name2"), oRow("Name1")))))).ToString.Trim <> wsMagento.mxDadosCategoria.cNome Then
                        bwUploadPro_DoWork("UpdateCTG")
                        If (lErro) Then
                            oUE.AddMsg(String.Format("Falha ao atualizar a categoria {0} para detalhes verifique o arquivo de log.", oRow("Codigo")))
                            Componentes.maxLog.mxErrorLog("csECommerceUploadProdutos:Upload_Product", mxErroMsg, False, False, True)
                            mxErroMsg = ""
                            mxErro = Nothing

                        Else
                            oUE.AddMsg(String.Format("Categoria {0} atualizada.", oRow("Codigo")))

                        End If
                    End If

                Else
                    ' Reached when the local code does not parse, is missing, or has a status
                    ' other than S.
                    bwUploadPro_DoWork("DeleteCTG")
                    If (lErro) Then
                        oUE.AddMsg(String.Format("Falha ao desabilitar a categoria {0} para detalhes verifique o arquivo de log.", oRow("Codigo")))
                        Componentes.maxLog.mxErrorLog("csECommerceUploadProdutos:Upload_Product", mxErroMsg, False, False, True)
                        mxErroMsg = ""
                        mxErro = Nothing

                    Else
                        oUE.AddMsg(String.Format("Categoria {0} desabilitado.", oRow("Codigo")))

                    End If
                End If

            End If

            oRow = Nothing
        Next

        If (maxECommerce.maxECommerce.Parametros.mxUploadNiveis = "S") Then
            oUE.AddMsg("Excluindo categorias sem uso...")
            wsMagento.CategoriaExcluirSemUso(1)
        End If

        'Ordena categorias por ordem alfabética...
        Dim csql As New Text.StringBuilder()
        csql.AppendLine("BEGIN;")
        csql.AppendLine("SET @i=0;")
        csql.AppendLine("SET @j=0;")

        csql.AppendLine("DROP TABLE IF EXISTS AAA_NEW_POSITION;")
        csql.AppendLine("CREATE TABLE AAA_NEW_POSITION")
        csql.AppendLine("  SELECT")
        csql.AppendLine("    e.entity_id AS 'entity_id',")
        csql.AppendLine("    vn.value AS 'name',")
        csql.AppendLine("    e.position AS 'old_position',")
        csql.AppendLine("    @i:=@i+1 AS 'new_position'")
        csql.AppendLine("  FROM catalog_category_entity e")
        csql.AppendLine("  LEFT JOIN catalog_category_entity_varchar vn ON")
        csql.AppendLine("    e.entity_id = vn.entity_id AND")
        csql.AppendLine("    vn.attribute_id = (SELECT attribute_id FROM eav_attribute WHERE entity_type_id = (SELECT entity_type_id FROM catalog_category_entity LIMIT 1) AND attribute_code='name' LIMIT 1)")
        csql.AppendLine("  ORDER BY vn.value ASC;")

        csql.AppendLine("ALTER TABLE AAA_NEW_POSITION ORDER BY NAME;")

        csql.AppendLine("UPDATE AAA_NEW_POSITION SET new_position= @j:=@j+1 ORDER BY NAME;")
        csql.AppendLine("UPDATE catalog_category_entity e LEFT JOIN AAA_NEW_POSITION np ON e.entity_id = np.entity_id SET e.position = np.new_position;")

        csql.AppendLine("COMMIT;")

        Dim dtEntity As DataTable = Nothing
        maxLib.maxECommerce.maxMagento.MagentoExecuteSql(csql.ToString(), dtEntity)
    End Sub

#End Region

End Class
