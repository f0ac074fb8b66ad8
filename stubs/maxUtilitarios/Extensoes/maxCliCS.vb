' Stand-in for maxUtilitarios.Extensoes.maxCliCS (the maker's framework): whether the store is one of
' the ERP's named customers, by INI setting [ModoSistema] Cliente (maxSTD.CLIENTE).
Namespace maxUtilitarios.Extensoes
    Public Module maxCliCS

        Public ReadOnly Property PANTANAL As Boolean
            Get
                Return String.Equals(Componentes.Configuracoes.maxSTD.CLIENTE.Trim, NameOf(PANTANAL), StringComparison.OrdinalIgnoreCase)
            End Get
        End Property
    End Module
End Namespace
