' Stand-in for maxUtilitarios.Extensoes.maxKeys (the maker's framework): imported by the parts,
' none of its members is called.
Namespace maxUtilitarios.Extensoes
    Public Module maxKeys
    End Module
End Namespace
