' Stand-in for maxUtilitarios.Componentes.BancoDados.mxData: dates from the database server.
Namespace maxUtilitarios.Componentes.BancoDados
    Public Module mxData
        ''' <summary>The database server's current date and time.</summary>
        Public Function DefDateTime(oConn As maxConexao) As Date
            Return CDate(oConn.ExecScalar("SELECT LOCALTIMESTAMP(0)"))
        End Function
    End Module
End Namespace
