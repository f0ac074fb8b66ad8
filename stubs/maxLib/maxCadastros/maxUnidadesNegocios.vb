' Stand-in for maxLib.maxCadastros.maxUnidadesNegocios (the maker's framework): a store (MXLOJCFI) or the
' head office (CFIMATLOJ) of a store, and its data as printed in report headers.
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxCadastros
    Public Class maxUnidadesNegocios
        Implements IDisposable

        Public Enum eTipoLoj
            LOJCFI
            Matriz
        End Enum

        Public Property mxConn As maxConexao
        Private ReadOnly _tipo As eTipoLoj
        Private ReadOnly _loja As Integer

        Public Sub New(eTipo As eTipoLoj, nLoja As Object, Optional lX As Boolean = True)
            _tipo = eTipo
            _loja = CInt(nLoja)
        End Sub

        ''' <summary>The store's row: its columns plus the printed lines CFIEND2LOJ, CFIFON2LOJ, CFIHPG2LOJ, CFICGC2LOJ, CFIINE2LOJ.</summary>
        Public Function Info_Loja(Optional lX As Boolean = False, Optional lY As Boolean = False, Optional lZ As Boolean = False) As DataTable
            Dim cLoja = If(_tipo = eTipoLoj.Matriz, "(SELECT COALESCE(NULLIF(M.CFIMATLOJ, 0), M.CFICODLOJ) FROM MXLOJCFI M WHERE M.CFICODLOJ = @loj)", "@loj")
            Dim cSql = "SELECT " & String.Join(", ", "CFIRAZLOJ CFIFANLOJ CFINOMLOJ CFIENDLOJ CFINENLOJ CFICPLLOJ CFIBAILOJ CFICIDLOJ CFIESTLOJ CFICEPLOJ CFIFONLOJ CFICGCLOJ CFIINELOJ CFIEMLLOJ CFIHPGLOJ".Split(" "c).Select(Function(c) $"COALESCE({c}, '') AS {c}")) &
                ", concat_ws(' - ', concat_ws(', ', CFIENDLOJ, NULLIF(CFINENLOJ, ''), NULLIF(CFICPLLOJ, '')), CFIBAILOJ, CFICIDLOJ || '/' || CFIESTLOJ, 'CEP ' || CFICEPLOJ) AS CFIEND2LOJ" &
                ", COALESCE('Fone: ' || NULLIF(CFIFONLOJ, ''), '') AS CFIFON2LOJ, concat_ws(' ', CFIHPGLOJ, CFIEMLLOJ) AS CFIHPG2LOJ" &
                ", COALESCE('CNPJ: ' || NULLIF(CFICGCLOJ, ''), '') AS CFICGC2LOJ, COALESCE('IE: ' || NULLIF(CFIINELOJ, ''), '') AS CFIINE2LOJ" &
                $" FROM MXLOJCFI WHERE CFICODLOJ = {cLoja} LIMIT 1"
            Dim oConn = If(mxConn, New maxConexao(eConnection.Default, NameOf(maxUnidadesNegocios)))
            Try
                Dim dt As New DataTable
                Using cmd = oConn.NewCommand(cSql), da As New Npgsql.NpgsqlDataAdapter(cmd)
                    cmd.Parameters.AddWithValue("loj", _loja)
                    da.Fill(dt)
                End Using
                Return dt
            Finally
                If mxConn Is Nothing Then oConn.Dispose()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
