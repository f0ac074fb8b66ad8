' Stand-in for maxLib.maxComercial.maxPagueMax, the PagueMAX payments web-service wrapper. The
' service's answer is transacoes.json (list of {id, referencia, data "yyyy-MM-dd", valor, status})
' in the folder of INI setting [Servicos] PAGUEMAX. AtualizarDados keeps the payments of the period
' in table MXPMXCFI (service id CFIIDTPMX, reference CFIREFPMX, date CFIDATPMX, value CFIVALPMX,
' status CFISTAPMX) and records the day processed in setting PagueMax/DatProc. The settings
' (maxPagueMaxConfig) are module PGM of MXCUNCFI (e.g. VFA: days before DatProc to read again).
Imports maxUtilitarios
Imports maxUtilitarios.Extensoes
Imports maxUtilitarios.Componentes.BancoDados
Imports Newtonsoft.Json.Linq

Namespace maxLib.maxComercial
    Public Class maxPagueMax
        Implements IDisposable
        Private Const SERVICO As String = "PAGUEMAX"
        Private ReadOnly oConn As maxConexao

        Public Sub New(oConn As maxConexao)
            Me.oConn = oConn
        End Sub

        ''' <summary>Updates the payments dated cDatIni to cDatFim ("yyyyMMdd") and records cDatFim as processed.</summary>
        Public Sub AtualizarDados(cDatIni As String, cDatFim As String)
            Dim aTrans As JArray = maxServicoWeb.Ler(Of JArray)(SERVICO, "transacoes.json")
            If aTrans Is Nothing Then Return
            For Each o As JObject In aTrans
                Dim dData As Date = CDate(o("data"))
                If dData.ToString("yyyyMMdd") < cDatIni OrElse dData.ToString("yyyyMMdd") > cDatFim Then Continue For
                Using cmd = oConn.NewCommand("UPDATE MXPMXCFI SET CFIREFPMX = @ref, CFIDATPMX = @dat, CFIVALPMX = @val, CFISTAPMX = @sta WHERE CFIIDTPMX = @id")
                    cmd.Parameters.AddWithValue("id", CStr(o("id")))
                    cmd.Parameters.AddWithValue("ref", If(CStr(o("referencia")), ""))
                    cmd.Parameters.AddWithValue("dat", dData)
                    cmd.Parameters.AddWithValue("val", CDec(o("valor")))
                    cmd.Parameters.AddWithValue("sta", If(CStr(o("status")), ""))
                    If cmd.ExecuteNonQuery() = 0 Then
                        cmd.CommandText = "INSERT INTO MXPMXCFI (CFIIDTPMX, CFIREFPMX, CFIDATPMX, CFIVALPMX, CFISTAPMX) VALUES (@id, @ref, @dat, @val, @sta)"
                        cmd.ExecuteNonQuery()
                    End If
                End Using
            Next
            maxUtilitarios.Componentes.Utilitarios.maxUtility.csUtiGravar("PagueMax", "DatProc", cDatFim.StoD)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>The PagueMAX settings (module PGM of MXCUNCFI), read on mxConn.</summary>
        Public Class maxPagueMaxConfig
            Public Property mxConn As maxConexao
            Public Property mxValores As Dictionary(Of String, String)

            Public Function GetPGM() As Dictionary(Of String, String)
                mxConn.mxOpen()
                Return maxCUN.Valores("PGM", , mxConn)
            End Function

            Public Function pgmDefVars(cVar As String) As String
                Return maxCUN.Valor(mxValores, cVar)
            End Function
        End Class
    End Class
End Namespace
