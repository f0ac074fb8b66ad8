' Stand-in for maxUtilitarios.Componentes.maxInput: user-facing messages.
Namespace maxUtilitarios.Componentes
    Public Class maxInput
        ''' <summary>The result of a check: valid or not, with its messages.</summary>
        Public Class Retorno
            Public Property mxValido As Boolean
            Public Property mxMensagem As String = ""
            Public Property mxMensagem2 As String = ""
        End Class

        ''' <summary>A message whose ';' mark line breaks: "a;;b" gives a, an empty line, b.</summary>
        Public Shared Function formataMsg(cMsg As String) As String
            Return If(cMsg, "").Replace(";", vbCrLf)
        End Function
    End Class
End Namespace
