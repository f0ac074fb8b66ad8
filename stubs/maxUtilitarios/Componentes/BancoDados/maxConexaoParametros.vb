' Stand-in for maxUtilitarios.Componentes.BancoDados.maxConexaoParametros (the maker's framework):
' the servers the connections go to. The main one starts from the registry values UnidadePadrao
' (host, default 127.0.0.1) and BDPadrao (database, default cs_cardapio); user erp, password erp,
' port 5432.
Namespace maxUtilitarios.Componentes.BancoDados
    Public Class maxConexaoParametros

        Public Enum eServer
            master = 0
        End Enum

        Public Enum Mods
            Replicacao_repli = 1
        End Enum

        Public Class Loja
            Public Property Host As String
            Public Property Port As String
            Public Property Database As String
            Public Property User As String
            Public Property Password As String

            Public Sub New()
                SetDefault()
            End Sub

            ''' <summary>Back to this machine's defaults (registry values or the built-in ones).</summary>
            Public Sub SetDefault()
                Host = If(Configuracoes.maxWinReg.csGetValue("UnidadePadrao"), "")
                If Host.Trim = "" Then Host = "127.0.0.1"
                Database = If(Configuracoes.maxWinReg.csGetValue("BDPadrao"), "")
                If Database.Trim = "" Then Database = "cs_cardapio"
                Port = "5432"
                User = "erp"
                Password = "erp"
            End Sub

            ''' <summary>Takes "host|port|database|user|password".</summary>
            Public Sub Convert(cParams As String)
                Dim a = (cParams & "||||").Split("|"c)
                Host = a(0) : Port = a(1) : Database = a(2) : User = a(3) : Password = a(4)
            End Sub

            Public Function ConnectionString() As String
                Return $"Host={Host};Port={If(Port = "", "5432", Port)};Database={Database};User Id={User};Password={Password};"
            End Function
        End Class

        Private Shared ReadOnly _values As New Dictionary(Of Integer, Loja)

        Public Shared ReadOnly Property Values(nIndex As Integer) As Loja
            Get
                SyncLock _values
                    If Not _values.ContainsKey(nIndex) Then _values(nIndex) = New Loja
                    Return _values(nIndex)
                End SyncLock
            End Get
        End Property

        ''' <summary>The server a kind of connection goes to.</summary>
        Public Shared Function ForConnection(eConn As eConnection) As Loja
            Return Values(If(eConn = eConnection.postgreRemoto, Mods.Replicacao_repli, eServer.master))
        End Function
    End Class
End Namespace
