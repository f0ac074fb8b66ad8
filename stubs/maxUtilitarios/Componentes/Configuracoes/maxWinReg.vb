' Stand-in for maxUtilitarios.Componentes.Configuracoes.maxWinReg (the maker's framework): values
' under HKEY_CURRENT_USER\Software\NorriLia\Control Shop (under Mono: ~/.mono/registry).
Imports Microsoft.Win32

Namespace maxUtilitarios.Componentes.Configuracoes
    Public Class maxWinReg
        Public Const CS_WIN_REGISTRY As String = "Software\NorriLia\Control Shop"

        Public Shared Function csGetValue(cName As String, Optional xDefault As Object = Nothing) As String
            Using key = Registry.CurrentUser.OpenSubKey(CS_WIN_REGISTRY)
                Dim x = If(key Is Nothing, Nothing, key.GetValue(cName))
                Return If(x Is Nothing, CStr(xDefault), x.ToString)
            End Using
        End Function

        Public Shared Sub csSetValue(cName As String, xValue As Object)
            Using key = Registry.CurrentUser.CreateSubKey(CS_WIN_REGISTRY)
                key.SetValue(cName, If(xValue, "").ToString)
            End Using
        End Sub
    End Class
End Namespace
