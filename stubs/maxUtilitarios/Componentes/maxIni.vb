' Stand-in for maxUtilitarios.Componentes.maxIni: reads the INI file MXCFGCFI.INI (see maxLojAux.maxCFGINI).
Namespace maxUtilitarios.Componentes
    Public Class maxIni
        Public Function HB_IniGetVar(cSection As String, cKey As String, Optional cDefault As String = "") As String
            Return Configuracoes.maxLojAux.maxCFGINI.HB_IniGetVar(cSection, cKey, cDefault)
        End Function
    End Class
End Namespace
