' Stand-in for maxUtilitarios.Componentes.BancoDados.maxConexaoUtilit (the maker's framework).
Namespace maxUtilitarios.Componentes.BancoDados
    Public Class maxConexaoUtilit
        ''' <summary>Points the main server at this machine's registry values when none is set.</summary>
        Public Shared Sub DefineConnectionLocaWEB()
            With maxConexaoParametros.Values(maxConexaoParametros.eServer.master)
                If String.IsNullOrWhiteSpace(.Host) Then .SetDefault()
            End With
        End Sub
    End Class
End Namespace
