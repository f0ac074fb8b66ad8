' Builds a totals report for a date range. The click handler validates the two dates, disables the
' inputs and passes both dates to a BackgroundWorker. Its DoWork loads item rows through DadosNot,
' groups them by status and produces one formatted row per status plus a grand-total row.
' RunWorkerCompleted binds that table to the grid, configures its columns, restores the inputs and
' highlights the last row. Under Option Compare Text, string comparisons here ignore case,
' including the status Select Case.
Option Compare Text
Option Explicit On
Option Infer On

Imports maxUtilitarios.Extensoes

Public Class csRelTotais

    ''' <summary>
    ''' Passed unchanged to DadosNot along with the two dates.
    ''' </summary>
    Public Property mxCodFabr As String

    Friend WithEvents bwProcessar As System.ComponentModel.BackgroundWorker

    Private Sub csRelTotais_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' The worker only exists once Load runs. Assigning the WithEvents field is what connects
        ' the DoWork and RunWorkerCompleted handlers.
        bwProcessar = New ComponentModel.BackgroundWorker

        edDatFim.Value = (Now.Date.BOM.SubtractDays(1))
        edDatIni.Value = edDatFim.Value.BOM
    End Sub

    Private Sub edDatIni_Leave(sender As Object, e As System.EventArgs) Handles edDatIni.Leave
        ' The end date is only disabled while a report runs. At other times, leaving the start
        ' date resets the end date from the start date's EOM.
        If edDatFim.Enabled Then edDatFim.Value = edDatIni.Value.EOM
    End Sub

    Private Sub btConfirma_Click(sender As System.Object, e As System.EventArgs) Handles btConfirma.Click
        ' An empty date sends focus to the start date, and a start after the end sends focus to
        ' the end date. In either case no work is queued.
        If edDatIni.Empty OrElse edDatFim.Empty Then
            edDatIni.Focus()
            Exit Sub
        End If
        If edDatIni.Value > edDatFim.Value Then
            edDatFim.Focus()
            Exit Sub
        End If

        ' The inputs stay disabled until RunWorkerCompleted. This stops a second click from
        ' calling RunWorkerAsync while the worker is busy, a call that would throw.
        btConfirma.Enabled = False
        edDatIni.Enabled = False
        edDatFim.Enabled = False

        gvTotais.Visible = False
        lbStatus.Visible = True
        lbStatus.Refresh()

        gvTotais.DataSource = Nothing

        ' Both dates travel as a Date array, which DoWork reads back as e.Argument(0) and
        ' e.Argument(1).
        bwProcessar.RunWorkerAsync(New Date() {edDatIni.Value, edDatFim.Value})
    End Sub


    Private Sub bwProcessar_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwProcessar.DoWork
        Dim nTotGer As Decimal = 0
        Dim nQtdGer As Decimal = 0

        Dim dsNot As maxUtilitarios.Componentes.BancoDados.maxDataSet
        Dim nTotal, nQtde As Decimal

        dsNot = DadosNot(CDate(e.Argument(0)), CDate(e.Argument(1)), mxCodFabr, True)
        Dim dtTotais = New DataTable
        dtTotais.Columns.Add("STA", GetType(String))
        dtTotais.Columns.Add("TOT", GetType(String))
        dtTotais.Columns.Add("QTD", GetType(String))
        dtTotais.Columns.Add("ORD", GetType(Byte))
        Try

        ' Rows with status Fecha are relabelled Venda in place, so they join the Vendas group
        ' instead of forming their own.
        For Each oRow As DataRow In dsNot.mxRetTable.Select("CFISTANOT=" & "Fecha".QuotedStr)
            oRow("CFISTANOT") = "Venda"
        Next

        For Each oGrupo In dsNot.mxRetTable.AsEnumerable.GroupBy(Function(oGr As DataRow) New maxUtilitarios.Componentes.NTuple(Of Object)({"CFISTANOT"}.Select(Function(cCol As String) oGr(cCol))))
            Dim oRowTotais = New maxUtilitarios.Componentes.BancoDados.maxNet.dbAddRow(dtTotais)
            ' Each value is converted to text and then parsed, so the column contents must be
            ' parseable by Decimal.Parse under the current culture.
            nTotal = oGrupo.Sum(Function(r) Decimal.Parse(CStr(r("CFIPRCITN"))))
            nQtde = oGrupo.Sum(Function(r) Decimal.Parse(CStr(r("CFIQTDITN"))))

            oRowTotais.mxRow("TOT") = nTotal.FormataValor("V", 2, True)
            oRowTotais.mxRow("QTD") = nQtde.FormataValor("V", 4, True)

            Select Case oGrupo.First.Item("CFISTANOT")
                Case "Venda"
                    oRowTotais.mxRow("ORD") = 1
                    oRowTotais.mxRow("STA") = "Vendas"

                Case "Bonif"
                    oRowTotais.mxRow("ORD") = 2
                    oRowTotais.mxRow("STA") = "Bonificações"
            
                Case "Cance"
                    oRowTotais.mxRow("ORD") = 3
                    oRowTotais.mxRow("STA") = "Cancelamentos"
                    ' The row's text is formatted before this negation, so the row shows a
                    ' positive figure while the grand total subtracts it. For example, Vendas 1000
                    ' and Cancelamentos 100 give a TOTAL GERAL of 900.
                    nTotal *= -1
                    nQtde *= -1

                Case "DvCli"
                    oRowTotais.mxRow("ORD") = 4
                    oRowTotais.mxRow("STA") = "Devoluções ao cliente"
                    nTotal *= -1
                    nQtde *= -1

                Case "Trans"
                    oRowTotais.mxRow("ORD") = 5
                    oRowTotais.mxRow("STA") = "Transferências"

            End Select

            ' A status with no matching Case leaves STA and ORD empty, yet its unsigned sums still
            ' count here.
            nTotGer += nTotal
            nQtdGer += nQtde

            oRowTotais.Commit(Nothing)
            oRowTotais = Nothing
        Next

        ' ORD 6 sorts the grand total after every listed status. RunWorkerCompleted relies on this
        ' when it styles the last grid row.
        Dim oRowGer = New maxUtilitarios.Componentes.BancoDados.maxNet.dbAddRow(dtTotais)
        oRowGer.mxRow("ORD") = 6
        oRowGer.mxRow("STA") = "TOTAL GERAL"
        oRowGer.mxRow("TOT") = nTotGer.FormataValor("V", 2, True)
        oRowGer.mxRow("QTD") = nQtdGer.FormataValor("V", 4, True)
        oRowGer.Commit(Nothing)

        Finally
            ' Disposes the loaded data set whether or not the summing throws.
            dsNot.Dispose()
        End Try

        ' The grand-total row guarantees that CopyToDataTable has at least one row to copy.
        e.Result = dtTotais.Select("", "ORD").CopyToDataTable
    End Sub


    Private Sub bwProcessar_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwProcessar.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            lbStatus.Visible = False
            btConfirma.Enabled = True
            edDatIni.Enabled = True
            edDatFim.Enabled = True
        End If
        Dim dtResult As DataTable = CType(e.Result, DataTable)
        gvTotais.DataSource = dtResult

        With gvTotais.Columns("STA")
            .HeaderText = "Tipo"
            .ReadOnly = True
            .Width = 180
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        End With

        With gvTotais.Columns("TOT")
            .HeaderText = "Valor total"
            .ReadOnly = True
            .Width = 200
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End With

        With gvTotais.Columns("QTD")
            .HeaderText = "Qtde total dos itens"
            .ReadOnly = True
            .Width = 200
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End With

        ' ORD only drives the sort order, so it is hidden from view.
        gvTotais.Columns("ORD").Visible = False

        lbStatus.Visible = False
        gvTotais.Visible = True

        btConfirma.Enabled = True
        edDatIni.Enabled = True
        edDatFim.Enabled = True

        gvTotais.Refresh()
        gvTotais.Focus()

        With gvTotais.Rows(gvTotais.RowCount - 1)
            .DefaultCellStyle.BackColor = Color.WhiteSmoke
            .DefaultCellStyle.Font = New Font("Segoe UI Semibold", 10)
        End With
    End Sub

End Class
