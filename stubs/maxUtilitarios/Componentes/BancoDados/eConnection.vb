' Stand-in for maxUtilitarios.Componentes.BancoDados.eConnection (the maker's framework): which
' server a connection goes to. Every kind but postgreRemoto goes to the main database
' (maxConexaoParametros.Values(eServer.master)); postgreRemoto goes to the replica.
Namespace maxUtilitarios.Componentes.BancoDados
    Public Enum eConnection
        [Default] = 0
        Principal
        Master
        Report
        PostgreSQL
        ADO
        MySql
        cdbDefault
        Fb
        Provider
        Produto
        postgreRemoto
        postgres
    End Enum
End Namespace
