Imports maxLib.maxCadastros
Imports maxUtilitarios.Componentes.BancoDados
Imports Xunit

' 009: AtualizaIndicante.ProcessaIndicante on rows each test makes (a CPF and customer codes of its own).
Public Class maxLibmaxCadastrosTests
    ''' <summary>
    ''' A single generator shared by all instances, so every test instance draws from the same
    ''' sequence.
    ''' </summary>
    Private Shared ReadOnly oRnd As New Random()
    ''' <summary>
    ''' Six digits and then five digits give an 11-digit CPF. For example, 123456 and 78901 give
    ''' "12345678901".
    ''' </summary>
    Private ReadOnly cCpf As String = oRnd.Next(100000, 999999).ToString & oRnd.Next(10000, 99999).ToString
    ''' <summary>
    ''' nBase is a multiple of 10 from 500000 to 890000. The tests use codes up to nBase + 5.
    ''' </summary>
    Private ReadOnly nBase As Integer = 500000 + oRnd.Next(0, 40000) * 10

    ''' <summary>
    ''' Loads the configuration, opens its own connection and returns ProcessaIndicante's result.
    ''' nAnterior is the previous customer code, used by Editar. The connection is disposed on
    ''' return.
    ''' </summary>
    Private Function Run(nEvent As dbEvent, cCpfPin As String, nCodCli As Integer, Optional nAnterior As Integer = 0) As Boolean
        Call New maxUtilitarios.Componentes.Configuracoes.maxCFG().StartCFG()
        Using oConn As New maxConexao(eConnection.Default, NameOf(maxLibmaxCadastrosTests), Nothing, True)
            Return New AtualizaIndicante With {.mxConn = oConn}.ProcessaIndicante(nEvent, cCpfPin, nCodCli, nAnterior)
        End Using
    End Function

    Private Sub NewPartner()
        ' The partner has commission 7 and no linked customer yet (CFICLIPIN 0). Its e-mail is
        ' built from the CPF so the copy can be checked.
        Sql("INSERT INTO MXPINCFI (CFICPFPIN, CFINOMPIN, CFIESTPIN, CFICOMPIN, CFIEMLPIN, CFICLIPIN) VALUES (@p0, 'PARCEIRO', 'SP', 7, @p1, 0)", cCpf, cCpf & "@example.com")
    End Sub

    <Fact>
    Public Sub IncluirCreatesTheCustomerAndLinksReferredCustomersAndOrders()
        NewPartner()
        ' The referred customer and the order store the formatted CPF, while the partner stores
        ' the raw digits.
        Dim cFmt = maxUtilitarios.Extensoes.maxStr.FormataCnpjCpf(cCpf)
        Sql("INSERT INTO MXCLICFI (CFICODCLI, CFINOMCLI, CFICC5CLI) VALUES (@p0, 'INDICADO', @p1)", nBase + 1, cFmt)
        Sql("INSERT INTO MXPEDCFI (CFICODPED, CFINLJPED, CFICLBPED) VALUES (@p0, 1, @p1)", nBase + 2, cFmt)

        Assert.True(Run(dbEvent.Incluir, cCpf, 0))

        ' The new customer must carry the raw CPF, the 'S' flag, person type 'F', the formatted
        ' CPF and the partner's commission 7.
        Dim nNew = CInt(Sql("SELECT CFICODCLI FROM MXCLICFI WHERE CFICPICLI = @p0 AND CFIINDCLI = 'S' AND CFICPFCLF = @p1 AND CFIPESCLI = 'F' AND CFICMPCLI = 7", cCpf, cFmt))
        ' The referred customer is linked to the new customer.
        Assert.Equal(CObj(nNew), Sql("SELECT CFICINCLI FROM MXCLICFI WHERE CFICODCLI = @p0", nBase + 1))
        Assert.Equal(CObj(nNew), Sql("SELECT CFICLIPIN FROM MXPINCFI WHERE CFICPFPIN = @p0", cCpf))
        Assert.Equal(CObj(cCpf & "@example.com"), Sql("SELECT CFICONEML FROM MXEMLCFI WHERE CFIARQEML = 'CLI' AND CFICODEML = @p0 AND CFITIPEML = 'PRI'", nNew))
        Assert.Equal(CObj(-1), Sql("SELECT CFIFPIMPI FROM MXMPICFI WHERE CFIPEDMPI = @p0 AND CFINLJMPI = 1 AND CFICINMPI = @p1", nBase + 2, nNew))
    End Sub

    <Fact>
    Public Sub EditarMovesTheFlagFromThePreviousCustomer()
        NewPartner()
        Sql("INSERT INTO MXCLICFI (CFICODCLI, CFINOMCLI, CFIINDCLI) VALUES (@p0, 'ANTERIOR', 'S'), (@p1, 'NOVO', '')", nBase + 3, nBase + 4)

        ' nBase + 4 is the new customer and nBase + 3 the previous one, which holds the flag.
        Assert.True(Run(dbEvent.Editar, cCpf, nBase + 4, nBase + 3))

        Assert.Equal(CObj(""), Sql("SELECT CFIINDCLI FROM MXCLICFI WHERE CFICODCLI = @p0", nBase + 3))
        Assert.Equal(CObj("S"), Sql("SELECT CFIINDCLI FROM MXCLICFI WHERE CFICODCLI = @p0 AND CFICMPCLI = 7", nBase + 4))
        Assert.Equal(CObj(nBase + 4), Sql("SELECT CFICLIPIN FROM MXPINCFI WHERE CFICPFPIN = @p0", cCpf))
    End Sub

    <Fact>
    Public Sub EditarOfTheSameCustomerKeepsItsFlag()
        NewPartner()
        Sql("INSERT INTO MXCLICFI (CFICODCLI, CFINOMCLI, CFIINDCLI) VALUES (@p0, 'MESMO', 'S')", nBase + 5)

        ' When the previous and new codes are the same, the flag must survive.
        Assert.True(Run(dbEvent.Editar, cCpf, nBase + 5, nBase + 5))

        Assert.Equal(CObj("S"), Sql("SELECT CFIINDCLI FROM MXCLICFI WHERE CFICODCLI = @p0", nBase + 5))
    End Sub

    <Fact>
    Public Sub ACpfWithNoPartnerWritesNothing()
        ' With no partner for the CPF, the call still returns True.
        Assert.True(Run(dbEvent.Incluir, cCpf, 0))

        Assert.Equal(CObj(0L), Sql("SELECT COUNT(*) FROM MXCLICFI WHERE CFICPICLI = @p0", cCpf))
    End Sub
End Class
