' Runs three polling loops that drive printing from database tables. Each loop pairs a WinForms
' timer with a BackgroundWorker and its own lazily created PostgreSQL connection. A tick stops its
' timer and starts the worker, and the worker's completion handler restarts the timer, so a loop
' never runs two passes at once. The first loop prints the oldest queued text row, the second
' hands a list of pending item keys to the printing component, and the third, enabled by an INI
' setting, prints accounts for RPA records in progress. IniciaProcesso creates and starts the
' loops, and EncerrarProcesso waits for them and releases the connections.
Imports maxLib.maxRestaurante

Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Componentes.Utilitarios
Imports maxUtilitarios.Extensoes

Imports maxLib.maxRestaurante.maxCysania
Imports maxLib.maxRestaurante.maxCysaniaFuncoes

Imports System.ComponentModel

Public Class csPrintServerCysania
    ''' <summary>
    ''' One connection per loop: _oConn for loop 1, _oConn2 for loop 3, _oConn3 for loop 4. Each is
    ''' reached through its matching property, so the worker threads do not share a connection.
    ''' </summary>
    Private _oConn As maxUtilitarios.Componentes.BancoDados.maxConexao
    Private _oConn2 As maxUtilitarios.Componentes.BancoDados.maxConexao
    Private _oConn3 As maxUtilitarios.Componentes.BancoDados.maxConexao

    Private bwPS1 As BackgroundWorker
    Private bwPS3 As BackgroundWorker
    Private bwPS4 As BackgroundWorker

    Private tmPS1 As System.Windows.Forms.Timer
    Private tmPS3 As System.Windows.Forms.Timer
    Private tmPS4 As System.Windows.Forms.Timer

    Private oPS As csPanelService
    ''' <summary>
    ''' Version parts passed to VersaoCysania when loop 4 prints an account.
    ''' </summary>
    Private cNumVer As String = "10"
    Private cRlsVer As String = "18"
    Private cObrVer As String = "S"

    ''' <summary>
    ''' Docks a status panel into Owner; loops report to this panel through AddMsg and its status
    ''' label.
    ''' </summary>
    Public Sub New(Owner As Control)
        Owner.Margin = New Padding(10, 10, 0, 0)

        oPS = New csPanelService
        oPS.Dock = DockStyle.Fill
        oPS.mxHeader = "PrintServer Cysania - Ativo"
        oPS.mxToolBarVisible = False

        Owner.Controls.Add(oPS)

        maxUtilitarios.Componentes.Utilitarios.maxUtility.TimerAlerta("PrintServer")
    End Sub

    Private Sub bwPS1_DoWork(sender As Object, e As DoWorkEventArgs)
        Dim dt As DataTable = Nothing

        ' Ordering by sr_recno with limit 1 takes only the oldest queued row, so each pass prints
        ' at most one ticket.
        mxConn.ExecuteSQL("select cfitxtfil, sr_recno from mxfilcfi order by sr_recno limit 1", dt)

        If dt.ContemDados Then
            Dim cValue As String = dt.Rows(0)("cfitxtfil").ToString()
            Dim nRecnoTemp As Int64
            Int64.TryParse(dt.Rows(0)("sr_recno").ToString(), nRecnoTemp)

            ' The row is deleted before printing, so each queued row is attempted once; an
            ' exception after this reaches RunWorkerCompleted as e.Error and the row is not read
            ' again.
            mxConn.ExecuteSQL(String.Format("delete from mxfilcfi where sr_recno = {0}", nRecnoTemp))

            ' Some characters are turned into single quotes and "//" into commas before the text
            ' is printed.
            Dim lDadoImp As String = cValue.Replace("¨", "'").Replace(Chr(19), "'")
            lDadoImp = lDadoImp.Replace("//", ",")

            ' A SQL expression for the current time is replaced by the local time, already quoted,
            ' so the printed text does not depend on the database clock.
            lDadoImp = lDadoImp.Replace("(select to_char(now(), 'HH24:MI:SS'))", QuotedStr(Now.ToLongTimeString))
            ' Only the part before the first "|" is printed; without a "|" IndexOf gives -1 and
            ' Substring throws, ending the pass with an error message.
            lDadoImp = lDadoImp.Substring(0, lDadoImp.IndexOf("|"))

            ' The third "|"-separated field is the printer path, e.g. "data|x|path" gives "path";
            ' fewer than three fields throw.
            Dim lPathImp As String = cValue.Split(New Char() {"|"c})(2)

            Using oAlf As New maxCysaniaImpressao
                oAlf.mxConn = Me.mxConn

                tmPS1.Tag = oAlf.AndroidCardapio_ImprimeTicket(lDadoImp.Replace("�", "'"), , , lPathImp, False)
            End Using

            ' e.Argument is the panel passed by tmPS1_Tick, and tmPS1.Tag holds the value returned
            ' by the print call.
            CType(e.Argument, csPanelService).AddMsg(String.Format("Comanda impressa em {0}", tmPS1.Tag))
        End If
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after the worker finishes; re-enabling tmPS1 only here keeps the next
    ''' tick from starting a busy worker.
    ''' </summary>
    Private Sub bwPS1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        oPS.ToolStripStatusLabel1.Text = ""
        If e.Error IsNot Nothing Then oPS.AddMsg(String.Format("Erro ao imprimir comanda: {0}", e.Error.Message))

        tmPS1.Enabled = True
    End Sub
    ''' <summary>
    ''' Disabling the timer first stops further ticks during the pass; DoEvents lets the status
    ''' label repaint before the work starts.
    ''' </summary>
    Private Sub tmPS1_Tick(sender As Object, e As EventArgs)
        tmPS1.Enabled = False

        oPS.ToolStripStatusLabel1.Text = "Verificando dados ..."

        Application.DoEvents()

        bwPS1.RunWorkerAsync(oPS)
    End Sub

    ''' <summary>
    ''' Builds the pending list on the second connection and passes it to TestMultiThreading; errors
    ''' are not shown, and the timer restarts either way.
    ''' </summary>
    Private Sub bwPS3_DoWork(sender As Object, e As DoWorkEventArgs)
        Using oAlf As New maxCysaniaImpressao
            oAlf.mxConn = Me.mxConn2
            oAlf.TestMultiThreading(selAguardaImpressao)
        End Using
    End Sub
    Private Sub bwPS3_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        tmPS3.Start()
    End Sub
    Private Sub tmPS3_Tick(sender As Object, e As EventArgs)
        tmPS3.Stop()
        bwPS3.RunWorkerAsync()
    End Sub

    Private Sub bwPS4_DoWork(sender As Object, e As DoWorkEventArgs)
        Dim dt As DataTable = Nothing
        Dim drThf As DataRow = Nothing
        Dim nPedido As Int64

        mxConn3.ExecuteSQL($"SELECT CFICODRPA FROM MXRPACFI WHERE CFISTARPA = {EnumToInt(eStatusRPA.EmAndamentoImpressao).ToString()}", dt)

        If dt.ContemDados Then
            For Each dr In dt.Rows
                ' Takes the highest order number among matching orders for this record, or -1 when
                ' none; such a record keeps its status and is checked again on a later pass.
                nPedido = mxConn3.mxGetField("PED", "CFICODPED", $"CFIORIPED <> 'C' AND CFITPVPED <> '4' AND CFISTAPED IN ('Orçam','Or‡am','Orcam') AND CFIRPAPED = {dr("CFICODRPA")} ORDER BY CFICODPED DESC", -1)

                If nPedido > 0 Then
                    ' PostgreSQL DOW counts Sunday as 0, so adding 1 maps days to 1..7; on a
                    ' Wednesday DOW is 3 and the row with CFIDIATHF = 4 is read.
                    mxConn3.ExecuteSQL("SELECT CFIAA1THF,CFIAC1THF,CFIJA1THF,CFIJC1THF,CFIPFUTHF,CFIAA2THF,CFIAC2THF,CFIJA2THF,CFIJC2THF,CFIAA3THF,CFIAC3THF,CFIJA3THF,CFIJC3THF FROM MXTHFCFI WHERE CFIDIATHF=(EXTRACT(DOW FROM current_date) + 1)", drThf)

                    Try
                        Call New maxCysaniaImpressao.ImprimeConta(mxConn3) With {.mxNomeSistema = "Cysania Menu", .mxVersaoSistema = VersaoCysania(cNumVer, cRlsVer, cObrVer)} _
                            .ImprimeConta(drThf, NumToStr(nPedido))

                        ' Only the first printable record is handled per pass; Finally still marks
                        ' it before leaving, and the rest wait for a later tick.
                        Exit Sub
                    Finally
                        ' Marks the record done unless its status is currently
                        ' ImpressaoAguardando; this runs even when printing throws.
                        mxConn3.ExecuteSQL($"UPDATE MXRPACFI SET CFISTARPA = {EnumToInt(eStatusRPA.ImpressaoConcuida)} WHERE CFISTARPA <> {EnumToInt(eStatusRPA.ImpressaoAguardando)} AND CFICODRPA = {dr("CFICODRPA")}")
                    End Try
                End If
            Next
        End If
    End Sub
    Private Sub bwPS4_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        tmPS4.Start()
        Application.DoEvents()
    End Sub
    Private Sub tmPS4_Tick(sender As Object, e As EventArgs)
        tmPS4.Stop()
        bwPS4.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' No Interval is set, so each WinForms timer uses its default of 100 ms between passes.
    ''' </summary>
    Public Sub IniciaProcesso()
        tmPS1 = New System.Windows.Forms.Timer()
        tmPS3 = New System.Windows.Forms.Timer()
        tmPS4 = New System.Windows.Forms.Timer()

        bwPS1 = New BackgroundWorker()
        bwPS3 = New BackgroundWorker()
        bwPS4 = New BackgroundWorker()

        AddHandler tmPS1.Tick, AddressOf tmPS1_Tick
        AddHandler tmPS3.Tick, AddressOf tmPS3_Tick
        AddHandler tmPS4.Tick, AddressOf tmPS4_Tick

        AddHandler bwPS1.DoWork, AddressOf bwPS1_DoWork
        AddHandler bwPS3.DoWork, AddressOf bwPS3_DoWork
        AddHandler bwPS4.DoWork, AddressOf bwPS4_DoWork

        AddHandler bwPS1.RunWorkerCompleted, AddressOf bwPS1_RunWorkerCompleted
        AddHandler bwPS3.RunWorkerCompleted, AddressOf bwPS3_RunWorkerCompleted
        AddHandler bwPS4.RunWorkerCompleted, AddressOf bwPS4_RunWorkerCompleted

        tmPS1.Start()
        tmPS3.Start()

        ' Loop 4 starts only when ModoSistema/ImprimeContaAuto in the INI file is "S"; the default
        ' is "N".
        If maxUtilitarios.Componentes.Configuracoes.maxLojAux.maxCFGINI.HB_IniGetVar("ModoSistema", "ImprimeContaAuto", "N") = "S" Then
            tmPS4.Start()
        End If

        maxUtilitarios.Componentes.Configuracoes.maxSTD.mxPrintServer_Ativo = True
    End Sub
    ''' <summary>
    ''' The active flag is cleared only when lGrava is True; otherwise only the loops and
    ''' connections are stopped.
    ''' </summary>
    Public Sub EncerrarProcesso(Optional lGrava As Boolean = False)
        If lGrava Then maxUtilitarios.Componentes.Configuracoes.maxSTD.mxPrintServer_Ativo = False

        ' tmPS1 is Nothing when IniciaProcesso never ran; then only the connections are handled.
        If tmPS1 IsNot Nothing Then
            ' Handlers are removed first, so a timer restarted by a finishing worker can no longer
            ' start another pass.
            RemoveHandler tmPS1.Tick, AddressOf tmPS1_Tick
            RemoveHandler tmPS3.Tick, AddressOf tmPS3_Tick
            RemoveHandler tmPS4.Tick, AddressOf tmPS4_Tick

            ' A worker that ends meanwhile starts its timer again, so they are stopped after the wait.
            Do While bwPS1.IsBusy OrElse bwPS3.IsBusy OrElse bwPS4.IsBusy
                Application.DoEvents()
                System.Threading.Thread.Sleep(50)
            Loop

            tmPS1.Stop()
            tmPS3.Stop()
            tmPS4.Stop()
        End If

        ' Disposal follows the wait, so no worker is still using a connection.
        If Not mxConn Is Nothing Then mxConn.Dispose()
        If Not mxConn2 Is Nothing Then mxConn2.Dispose()
        If Not mxConn3 Is Nothing Then mxConn3.Dispose()
    End Sub
    ''' <summary>
    ''' Reads tmPS1, so IniciaProcesso must have run; it is False while a loop 1 pass is in
    ''' progress.
    ''' </summary>
    Public ReadOnly Property mxEnabled As Boolean
        Get
            Return tmPS1.Enabled
        End Get
    End Property
    Private Function selAguardaImpressao() As List(Of String)
        Dim oRtn As New List(Of String), dt As DataTable = Nothing

        ' Clears CFICORITE where it equals the sequence number as text, e.g. CFINSPITE 3 with
        ' CFICORITE '3', so those rows drop out of the select below.
        Me.mxConn2.ExecuteSQL("UPDATE MXITECFI SET CFICORITE = '' WHERE CFINSPITE > 0 AND TRIM(CFICTIITE) = '' AND TRIM(CFICORITE) <> '' AND CFICORITE = CFINSPITE::TEXT")
        Me.mxConn2.ExecuteSQL("SELECT DISTINCT CFICORITE,CFIPEDITE,CFINSPITE FROM MXITECFI WHERE CFINSPITE > 0 AND TRIM(CFICTIITE) = '' AND TRIM(CFICORITE) <> ''", dt)

        If dt.ContemDados Then
            For i2 As Int32 = 0 To dt.Rows.Count - 1
                ' Each key joins the three columns, e.g. "A", 15 and 2 give
                ' "A_Pedido15_sequencia2"; DISTINCT keeps duplicates out.
                oRtn.Add(dt.Rows(i2)(0).ToString.Trim & "_Pedido" & dt.Rows(i2)(1).ToString.Trim & "_sequencia" & dt.Rows(i2)(2).ToString.Trim)
                Application.DoEvents()
            Next
        End If
        Application.DoEvents()
        Return oRtn
    End Function

    ''' <summary>
    ''' Creates the connection on first use, and recreates it when disposed or flagged with mxErro,
    ''' pausing 3 seconds before a recreation but not before the first creation.
    ''' </summary>
    Private ReadOnly Property mxConn() As maxUtilitarios.Componentes.BancoDados.maxConexao
        Get
            Dim lRet As Boolean = False
            If _oConn Is Nothing Then
                lRet = True
            Else
                If _oConn.IsDisposed OrElse _oConn.mxErro Then
                    _oConn.Dispose()
                    _oConn = Nothing
                    lRet = True

                    maxSist.mxSleep(3000)
                End If

            End If

            If lRet Then _oConn = New maxUtilitarios.Componentes.BancoDados.maxConexao _
                                    (maxUtilitarios.Componentes.BancoDados.eConnection.PostgreSQL,
                                   "csPrintServerCysania")

            Return _oConn
        End Get
    End Property

    ''' <summary>
    ''' Same rules as mxConn, for the loop 3 connection.
    ''' </summary>
    Private ReadOnly Property mxConn2() As maxUtilitarios.Componentes.BancoDados.maxConexao
        Get
            Dim lRet As Boolean = False
            If _oConn2 Is Nothing Then
                lRet = True
            Else
                If _oConn2.IsDisposed OrElse _oConn2.mxErro Then
                    _oConn2.Dispose()
                    _oConn2 = Nothing
                    lRet = True

                    maxSist.mxSleep(3000)
                End If

            End If

            If lRet Then _oConn2 = New maxUtilitarios.Componentes.BancoDados.maxConexao _
                                    (maxUtilitarios.Componentes.BancoDados.eConnection.PostgreSQL,
                                   "csPrintServerCysania_2")

            Return _oConn2
        End Get
    End Property

    ''' <summary>
    ''' Same rules as mxConn, for the loop 4 connection.
    ''' </summary>
    Private ReadOnly Property mxConn3() As maxUtilitarios.Componentes.BancoDados.maxConexao
        Get
            Dim lRet As Boolean = False
            If _oConn3 Is Nothing Then
                lRet = True
            Else
                If _oConn3.IsDisposed OrElse _oConn3.mxErro Then
                    _oConn3.Dispose()
                    _oConn3 = Nothing
                    lRet = True

                    maxSist.mxSleep(3000)
                End If

            End If

            If lRet Then _oConn3 = New maxUtilitarios.Componentes.BancoDados.maxConexao _
                                    (maxUtilitarios.Componentes.BancoDados.eConnection.PostgreSQL,
                                   "csPrintServerCysania_3")

            Return _oConn3
        End Get
    End Property
End Class
