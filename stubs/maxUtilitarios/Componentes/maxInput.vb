' Stand-in for maxUtilitarios.Componentes.maxInput: user-facing messages.
Namespace maxUtilitarios.Componentes
    Public Class maxInput
        ''' <summary>A message whose ';' mark line breaks: "a;;b" gives a, an empty line, b.</summary>
        Public Shared Function formataMsg(cMsg As String) As String
            Return If(cMsg, "").Replace(";", vbCrLf)
        End Function
    End Class
End Namespace
