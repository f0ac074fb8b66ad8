' Stand-in for maxUtilitarios.Componentes.BancoDados.dbEvent (the maker's framework): the kind of
' change a record goes through.
Namespace maxUtilitarios.Componentes.BancoDados
    Public Enum dbEvent
        Incluir = 1
        Editar = 2
    End Enum
End Namespace
