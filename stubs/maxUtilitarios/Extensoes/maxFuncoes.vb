' Stand-in for maxUtilitarios.Extensoes.maxFuncoes (the maker's framework): general helpers.
Imports System.Runtime.CompilerServices

Namespace maxUtilitarios.Extensoes
    Public Module maxFuncoes

        ''' <summary>Gives the variable cDefault when it is empty, and returns it.</summary>
        <Extension>
        Public Function vDef(ByRef cValue As String, cDefault As String) As String
            If maxValid.Empty(cValue) Then cValue = cDefault
            Return cValue
        End Function

        ''' <summary>Shows a message to the user (an error icon with lErro).</summary>
        Public Sub ShowMsg(cMsg As String, Optional lErro As Boolean = False)
            Windows.Forms.MessageBox.Show(cMsg, Componentes.Configuracoes.maxSTD.SISTEMA, Windows.Forms.MessageBoxButtons.OK, If(lErro, Windows.Forms.MessageBoxIcon.Error, Windows.Forms.MessageBoxIcon.Information))
        End Sub

        ''' <summary>Gives the variable dDefault when it is the empty date, and returns it.</summary>
        Public Function vDef(ByRef dValue As Date, dDefault As Date) As Date
            If maxValid.Empty(dValue) Then dValue = dDefault
            Return dValue
        End Function

        ''' <summary>The first day of the date's month.</summary>
        <Extension>
        Public Function BOM(dValue As Date) As Date
            Return New Date(dValue.Year, dValue.Month, 1)
        End Function

        ''' <summary>The last day of the date's month.</summary>
        <Extension>
        Public Function EOM(dValue As Date) As Date
            Return BOM(dValue).AddMonths(1).AddDays(-1)
        End Function

        <Extension>
        Public Function SubtractDays(dValue As Date, nDays As Integer) As Date
            Return dValue.AddDays(-nDays)
        End Function

        ''' <summary>A folder path ending with the separator ("" stays "").</summary>
        Public Function ConfPath(cPath As String) As String
            cPath = If(cPath, "").Trim
            Return If(cPath = "" OrElse cPath.EndsWith("\") OrElse cPath.EndsWith("/"), cPath, cPath & IO.Path.DirectorySeparatorChar)
        End Function

        ''' <summary>
        ''' Stand-in for the WhatsApp sender (a device-like outside service): each message is written
        ''' as JSON {fone, texto} into the folder of INI setting [Servicos] WHATSAPP ("enviados").
        ''' </summary>
        Public Class WhatsAppMsg
            Public ReadOnly Property mxIsBusy As Boolean
            Public Property isValido As Boolean
            Public Property mxMsgErro As String = ""

            Public Sub Send(cFone As String, cTexto As String)
                Try
                    maxServicoWeb.Gravar("WHATSAPP", "mensagem", New With {.fone = cFone, .texto = cTexto})
                    isValido = True
                Catch ex As Exception
                    mxMsgErro = "<ERRO> - WhatsApp: " & ex.Message
                End Try
            End Sub
        End Class

        ''' <summary>
        ''' Fills a message template: each &lt;FIELD&gt; naming a column of the row nRecno of table
        ''' MX&lt;cAlias&gt;CFI (e.g. &lt;CFINCLPED&gt;) becomes its value; other tags stay.
        ''' </summary>
        Public Sub AnalisaHTML(ByRef cTexto As String, cAlias As Object, nRecno As Long)
            Dim dt As New DataTable
            Using oConn As New Componentes.BancoDados.maxConexao(Componentes.BancoDados.eConnection.Default, NameOf(AnalisaHTML))
                Using cmd = oConn.NewCommand($"SELECT * FROM {Componentes.BancoDados.maxConexao.TableName(cAlias.ToString)} WHERE SR_RECNO = @recno")
                    cmd.Parameters.AddWithValue("recno", nRecno)
                    dt.Load(cmd.ExecuteReader())
                End Using
            End Using
            If dt.Rows.Count = 0 Then Return
            Dim oRow = dt.Rows(0)
            cTexto = Text.RegularExpressions.Regex.Replace(cTexto, "<(\w+)>", Function(m) If(dt.Columns.Contains(m.Groups(1).Value), If(TypeOf oRow(m.Groups(1).Value) Is Date, CDate(oRow(m.Groups(1).Value)).ToString("dd/MM/yyyy"), oRow(m.Groups(1).Value).ToString.Trim), m.Value))
        End Sub
    End Module
End Namespace
