' Stand-in for maxLib.maxRestaurante.maxCysaniaImpressao (the maker's restaurant printing). The
' printers are devices: each "printer" is the file <printer>.txt in the folder named by INI setting
' [Sistema] PastaImpressoras (default: impressoras/ beside the program); what is printed is appended there.
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes

Namespace maxLib.maxRestaurante
    Public Class maxCysaniaImpressao
        Implements IDisposable

        Private Shared ReadOnly oLock As New Object

        Public Property mxConn As maxConexao
        Public Property lImprimeContaNaFiscal As Boolean

        Public Shared Function PastaImpressoras() As String
            Dim c As String = maxLojAux.maxCFGINI.HB_IniGetVar("Sistema", "PastaImpressoras", "")
            Return If(c.Trim = "", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "impressoras"), c)
        End Function

        ''' <summary>The printer's file: a path or share (\\srv\cozinha) keeps its last name.</summary>
        Public Shared Function ArquivoImpressora(cImpressora As String) As String
            Dim cNome As String = cImpressora.Trim.TrimEnd("\"c, "/"c).Split("\"c, "/"c).Last
            For Each ch In IO.Path.GetInvalidFileNameChars
                cNome = cNome.Replace(ch, "_"c)
            Next
            Return IO.Path.Combine(PastaImpressoras(), If(cNome = "", "padrao", cNome) & ".txt")
        End Function

        ''' <summary>Appends the text to the printer's file; returns the printer.</summary>
        Friend Shared Function Imprimir(cImpressora As String, cTexto As String) As String
            SyncLock oLock
                IO.Directory.CreateDirectory(PastaImpressoras())
                IO.File.AppendAllText(ArquivoImpressora(cImpressora), cTexto & vbLf & New String("-"c, 40) & vbLf)
            End SyncLock
            Return cImpressora
        End Function

        ''' <summary>Prints a ticket of the queue on the printer named by the 4th argument.</summary>
        Public Function AndroidCardapio_ImprimeTicket(cTexto As String, Optional cX As String = "", Optional nX As Integer = 0, Optional cImpressora As String = "", Optional lX As Boolean = True) As String
            Return Imprimir(cImpressora, cTexto)
        End Function

        ''' <summary>Prints the keys of the items waiting to be printed, one ticket each, on printer "aguarda".</summary>
        Public Sub TestMultiThreading(aChaves As List(Of String))
            For Each cChave In aChaves
                Imprimir("aguarda", cChave)
            Next
        End Sub

        ''' <summary>The printers' state: True when the output folder can't be reached.</summary>
        Public Function VerificaErroImpressao() As Boolean
            Try
                IO.Directory.CreateDirectory(PastaImpressoras())
                Return False
            Catch ex As Exception
                Return True
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>A table's bill, printed on printer "conta".</summary>
        Public Class ImprimeConta
            Public Property mxNomeSistema As String = ""
            Public Property mxVersaoSistema As String = ""
            Public Property mxQrCodePIX As String = ""

            Private ReadOnly oConn As maxConexao

            Public Sub New(oConn As maxConexao)
                Me.oConn = oConn
            End Sub

            ''' <summary>
            ''' Writes the bill of order cCodPed, read through the connection: its items (MXITECFI: product,
            ''' description, quantity x unit price = line total), the order's total (MXPEDCFI.CFIVALPED) and
            ''' the PIX QR code when given. The day's hours row (drThf) is not printed.
            ''' </summary>
            Public Sub ImprimeConta(drThf As DataRow, cCodPed As String, Optional lX As Boolean = True)
                Dim sb As New Text.StringBuilder
                sb.AppendLine($"{mxNomeSistema} {mxVersaoSistema}")
                sb.AppendLine($"CONTA - Pedido {cCodPed}")
                Using cmd = oConn.NewCommand("SELECT CFIPROITE, CFIDESITE, CFIQTDITE, CFIPRCITE, CFIQTDITE * CFIPRCITE FROM MXITECFI WHERE CFIPEDITE = @ped ORDER BY SR_RECNO")
                    cmd.Parameters.AddWithValue("ped", CLng(cCodPed))
                    Using r = cmd.ExecuteReader()
                        Do While r.Read()
                            sb.AppendLine($"{r(0)} {r(1)}: {r(2):0.###} x {r(3):N2} = {r(4):N2}")
                        Loop
                    End Using
                End Using
                Using cmd = oConn.NewCommand("SELECT CFIVALPED FROM MXPEDCFI WHERE CFICODPED = @ped LIMIT 1")
                    cmd.Parameters.AddWithValue("ped", CLng(cCodPed))
                    sb.AppendLine($"TOTAL {cmd.ExecuteScalar():N2}")
                End Using
                If mxQrCodePIX <> "" Then sb.AppendLine("PIX: " & mxQrCodePIX)
                Imprimir("conta", sb.ToString.TrimEnd)
            End Sub
        End Class
    End Class
End Namespace
