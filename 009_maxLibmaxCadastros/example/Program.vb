' Example of 009: links a partner ("indicante") to a customer through AtualizaIndicante.
' Usage: maxLibmaxCadastrosExample.exe Incluir <cpf>
'        maxLibmaxCadastrosExample.exe Editar <cpf> <customer code> [<previous customer code>]
Imports maxUtilitarios.Componentes.BancoDados

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.WriteLine("Usage: Incluir <cpf> | Editar <cpf> <customer code> [<previous customer code>]")
            Return 2
        End If
        Dim nEvent = DirectCast([Enum].Parse(GetType(dbEvent), args(0), True), dbEvent)
        Dim nCodCli = If(args.Length > 2, CInt(args(2)), 0)
        Dim nAnterior = If(args.Length > 3, CInt(args(3)), 0)
        ' As the programs do at start: the store's settings (CFINLJCTR, CFIDIPCTR) from MXCTRCFI.
        Call New maxUtilitarios.Componentes.Configuracoes.maxCFG().StartCFG()
        Using oConn As New maxConexao(eConnection.Default, "maxLibmaxCadastrosExample", Nothing, True)
            Dim oInd As New maxLib.maxCadastros.AtualizaIndicante With {.mxConn = oConn}
            Dim lOk = oInd.ProcessaIndicante(nEvent, args(1), nCodCli, nAnterior)
            Console.WriteLine($"ProcessaIndicante({nEvent}, {args(1)}, {nCodCli}, {nAnterior}) = {lOk}{If(oConn.mxErro, " - " & oConn.mxErroMsg, "")}")
            Return If(lOk, 0, 1)
        End Using
    End Function
End Module
