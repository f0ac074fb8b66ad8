' Stand-in for maxLib.maxComercial.maxNotasFiscais: sends the Magento shop the invoiced status of its
' orders (to the MAGENTO service folder, see maxMagento) and marks each invoice sent (CFIAECNOT 'S').
Imports maxUtilitarios
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxComercial
    Public Class maxNotasFiscais
        ''' <summary>Returns one line per invoice: sent, or the shop's refusal.</summary>
        Public Shared Function GravaStatusMagento(oConn As maxConexao, aRecnos As List(Of Long)) As String
            Dim aMsg As New List(Of String)
            For Each nRecno In aRecnos
                Dim dt As New DataTable
                Using cmd = oConn.NewCommand("SELECT A.CFINUMNOT, B.CFISEUPED FROM MXNOTCFI A, MXPEDCFI B WHERE A.CFIPEDNOT = B.CFICODPED AND A.CFINLJNOT = B.CFINLJPED AND A.SR_RECNO = @r"), da As New Npgsql.NpgsqlDataAdapter(cmd)
                    cmd.Parameters.AddWithValue("r", nRecno)
                    da.Fill(dt)
                End Using
                If dt.Rows.Count = 0 Then Continue For
                Dim cId As String = dt.Rows(0)("CFISEUPED").ToString.Trim
                Dim cErro As String = maxServicoWeb.Enviar("MAGENTO", "status_fatura", New With {.id = cId, .status = "complete", .nota = dt.Rows(0)("CFINUMNOT")})
                If cErro <> "" Then
                    aMsg.Add(String.Format("Falha no envio do status da venda {0} - {1}", cId, cErro))
                    Continue For
                End If
                Using cmd = oConn.NewCommand("UPDATE MXNOTCFI SET CFIAECNOT = 'S' WHERE SR_RECNO = @r")
                    cmd.Parameters.AddWithValue("r", nRecno)
                    cmd.ExecuteNonQuery()
                End Using
                aMsg.Add(String.Format("Status da venda {0} enviado.", cId))
            Next
            Return String.Join(vbCrLf, aMsg)
        End Function
    End Class
End Namespace
