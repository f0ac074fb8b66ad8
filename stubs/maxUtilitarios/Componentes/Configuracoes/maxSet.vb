' Stand-in for maxUtilitarios.Componentes.Configuracoes.maxSet (the maker's framework).
Namespace maxUtilitarios.Componentes.Configuracoes
    Public Class maxSet
        ''' <summary>Loads the INI settings.</summary>
        Public Shared Sub Init()
            maxLojAux.maxCFGINI.StartReadINI()
        End Sub
    End Class
End Namespace
