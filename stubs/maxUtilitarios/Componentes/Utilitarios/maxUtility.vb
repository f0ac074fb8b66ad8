' Stand-in for maxUtilitarios.Componentes.Utilitarios.maxUtility (the maker's framework). The
' alerts (e-mail) are a plain stand-in: each is written as a text file into the folder of INI
' setting [Servicos] EMAIL (default servicos/email beside the program), "enviados" subfolder.
Namespace maxUtilitarios.Componentes.Utilitarios
    Public Module maxUtility
        Private cOrigem As String = ""

        ''' <summary>Names the process whose alerts follow (the sender of EnviarNotificacao).</summary>
        Public Sub TimerAlerta(cProcesso As String)
            cOrigem = cProcesso
        End Sub

        Public Sub EnviarNotificacao(cAssunto As String, Optional cMensagem As String = "")
            maxServicoWeb.Gravar("EMAIL", "alerta", String.Format("De: {0}{3}Assunto: {1}{3}{3}{2}", cOrigem, cAssunto, cMensagem, vbCrLf), "txt")
        End Sub

        ''' <summary>A definition of the utility: INI [cSecao] cChave, xDefault when not set, typed as its default (a "D" definition with a Date default gives a Date).</summary>
        Public Function csUtiDefinir(Of T)(cSecao As String, cChave As String, cTipo As String, nTam As Integer, nX As Short, xDefault As T) As T
            Dim c As String = Configuracoes.maxLojAux.maxCFGINI.HB_IniGetVar(cSecao, cChave, "")
            Return If(c.Trim = "", xDefault, CType(Convert.ChangeType(c, GetType(T), Globalization.CultureInfo.InvariantCulture), T))
        End Function

        ''' <summary>Stores a definition of the utility: INI [cSecao] cChave (a date as yyyy-MM-dd).</summary>
        Public Sub csUtiGravar(cSecao As String, cChave As String, xValor As Object)
            Configuracoes.maxLojAux.maxCFGINI.HB_IniSetVar(cSecao, cChave, If(TypeOf xValor Is Date, CDate(xValor).ToString("yyyy-MM-dd"), CStr(xValor)))
        End Sub
    End Module
End Namespace
