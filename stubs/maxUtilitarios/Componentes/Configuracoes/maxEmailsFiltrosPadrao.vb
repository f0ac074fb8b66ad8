' Stand-in for maxUtilitarios.Componentes.Configuracoes.maxEmailsFiltrosPadrao (the maker's framework):
' the kinds of document an e-mail is sent for.
Namespace maxUtilitarios.Componentes.Configuracoes
    Public Class maxEmailsFiltrosPadrao
        Public Enum eMod
            maxOrcamento
            Romaneio
            PedidoEntregaSeparacao
            Transferencia
        End Enum
    End Class
End Namespace
