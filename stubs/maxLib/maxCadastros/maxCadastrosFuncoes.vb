' Stand-in for maxLib.maxCadastros.maxCadastrosFuncoes: look-ups in the registers.
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxCadastros
    Public Module maxCadastrosFuncoes
        ''' <summary>True when the painter (a partner of MXPINCFI, by its CPF) is registered.</summary>
        Public Function pinLocaliza(cCodigo As String) As Boolean
            Using oConn As New maxConexao(eConnection.Default, NameOf(pinLocaliza))
                Using cmd = oConn.NewCommand("SELECT COUNT(*) FROM MXPINCFI WHERE TRIM(CFICPFPIN) = @cod")
                    cmd.Parameters.AddWithValue("cod", If(cCodigo, "").Trim)
                    Return CLng(cmd.ExecuteScalar()) > 0
                End Using
            End Using
        End Function
    End Module
End Namespace
