' Creates or updates a client in MXCLICFI from the MXPINCFI row found by CPF, then links that
' CPF's clients and orders to the resulting client code. ProcessaIndicante is the entry point.
' Inside one named transaction it sets up the client, calls ProcessaIndicados and
' ProcessaMovimentos with the code, and finally writes the code back onto the MXPINCFI row. The
' entry method and ProcessaMovimentos share the lazily built oDS repository, so the MXPINCFI row
' positioned at the start also supplies CFICOMPIN later.
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Extensoes
Imports maxUtilitarios.Extensoes.maxKeys
Imports maxLib.maxPrincipal

Public Class AtualizaIndicante

    ''' <summary>
    ''' The same name is passed to mxBeginTrans and mxEndTrans, so both calls must use this
    ''' constant.
    ''' </summary>
    Private Const cTransName As String = "RelacaoIndicantes"

#Region "MAX_DATASET_CRIACAO"
    Private _DS As maxDataSetRepository
    ''' <summary>
    ''' Built on first access from mxConn, so mxConn must be set before the first call; later calls
    ''' on this instance reuse it.
    ''' </summary>
    Private ReadOnly Property oDS() As maxDataSetRepository
        Get
            If (_DS Is Nothing) Then _DS = New maxDataSetRepository(mxConn)
            Return _DS
        End Get
    End Property
#End Region

    Public mxConn As maxConexao

    ''' <summary>
    ''' Returns True when the connection records no error, so the result means success. If the CPF
    ''' has no MXPINCFI row, nothing is written. For Incluir the passed nCodCli is replaced by the
    ''' new client's code. For events other than Incluir or Editar the client table is untouched,
    ''' but linking still runs with the given code.
    ''' </summary>
    Public Function ProcessaIndicante(nEvent As dbEvent, cCpfPin As String, nCodCli As Integer, Optional nClienteAnterior As Integer = 0) As Boolean
        Dim lError = False

        Try
            mxConn.mxBeginTrans(cTransName, {"CLI", "EML", "PIN", "PED", "MPI", "CSC"})

            ' Positions MXPINCFI on this CPF's row; the fields copied below and the CFICOMPIN read
            ' in ProcessaMovimentos come from it.
            If oDS.MXPINCFI.mxSeek({"CFICPFPIN"}, {cCpfPin}) Then
                With oDS.MXCLICFI
                    If nEvent = dbEvent.Incluir Then
                        .AddCodigo(0, "CFICODCLI", 999999999999, Integer.MinValue, False, False, False)
                        .mxReplace("CFICPICLI", oDS.MXPINCFI("CFICPFPIN"))
                        .mxReplace("CFICPFCLF", maxStr.FormataCnpjCpf(oDS.MXPINCFI("CFICPFPIN")))
                        .mxReplace("CFINRGCLF", oDS.MXPINCFI("CFINRGPIN"))
                        .mxReplace("CFILOJCLI", Configuracoes.maxCFG.CFINLJCTR)
                        .mxReplace("CFIFANCLI", oDS.MXPINCFI("CFIFANPIN"))
                        .mxReplace("CFINOMCLI", oDS.MXPINCFI("CFINOMPIN"))
                        .mxReplace("CFIEN1CLI", oDS.MXPINCFI("CFIENDPIN"))
                        .mxReplace("CFIBA1CLI", oDS.MXPINCFI("CFIBAIPIN"))
                        .mxReplace("CFICI1CLI", oDS.MXPINCFI("CFICIDPIN"))
                        .mxReplace("CFIUF1CLI", oDS.MXPINCFI("CFIESTPIN"))
                        .mxReplace("CFICE1CLI", oDS.MXPINCFI("CFICEPPIN"))
                        .mxReplace("CFINE1CLI", oDS.MXPINCFI("CFINENPIN"))
                        .mxReplace("CFICP1CLI", oDS.MXPINCFI("CFICPLPIN"))
                        .mxReplace("CFIFO1CLI", oDS.MXPINCFI("CFIFO1PIN"))
                        .mxReplace("CFIFO2CLI", oDS.MXPINCFI("CFIFO2PIN"))
                        .mxReplace("CFICELCLI", oDS.MXPINCFI("CFICELPIN"))
                        .mxReplace("CFIDCACLI", oDS.MXPINCFI("CFIDCAPIN"))
                        .mxReplace("CFIDNCCLF", oDS.MXPINCFI("CFIDNCPIN"))
                        .mxReplace("CFIPESCLI", "F")
                        .mxReplace("CFICMPCLI", oDS.MXPINCFI("CFICOMPIN"))
                        .mxReplace("CFIDICCLI", Configuracoes.maxCFG.CFIDIPCTR)
                        .mxReplace("CFIINDCLI", "S")

                        .mxUnlock()

                        ' An e-mail is recorded only when the source row has one, keyed by "CLI"
                        ' and the client code just set up.
                        If Not maxValid.Empty(oDS.MXPINCFI("CFIEMLPIN")) Then
                            Dim maxEmail As New maxDefEmail(mxConn)
                            maxEmail.mxArq = "CLI"
                            maxEmail.mxCod = oDS.MXCLICFI("CFICODCLI")
                            maxEmail.Grava(oDS.MXPINCFI("CFIEMLPIN"))
                        End If

                        ' Overwrites the parameter so the linking steps below use the new client's
                        ' code.
                        nCodCli = oDS.MXCLICFI("CFICODCLI")

                    ElseIf nEvent = dbEvent.Editar Then
                        ' Moves the "S" flag from the old client to the new one. With
                        ' nClienteAnterior 10 and nCodCli 25, client 10 gets an empty CFIINDCLI
                        ' and 25 gets "S". With 0 or an equal code, nothing is cleared.
                        If nClienteAnterior > 0 AndAlso nCodCli <> nClienteAnterior Then
                            If .mxSeek({"CFICODCLI"}, {nClienteAnterior}) Then
                                .mxRecLock()
                                .mxReplace("CFIINDCLI", "")
                                .mxUnlock()
                            End If
                        End If
                        If .mxSeek({"CFICODCLI"}, {nCodCli}) Then
                            .mxRecLock()
                            .mxReplace("CFIINDCLI", "S")
                            .mxReplace("CFICMPCLI", oDS.MXPINCFI("CFICOMPIN"))
                            .mxReplace("CFIDICCLI", Configuracoes.maxCFG.CFIDIPCTR)
                            .mxUnlock()
                        End If
                    End If
                End With

                ProcessaIndicados(cCpfPin, nCodCli)

                ProcessaMovimentos(cCpfPin, nCodCli)

                'apenas atualiza os clientes dos pedidos e ignorar os itens, pois já comprados...

                If Not oDS.MXPINCFI.mxSeek({"CFICPFPIN"}, {cCpfPin}) Then
                Else
                    ' Re-seeks the CPF row before storing the client code in CFICLIPIN.
                    oDS.MXPINCFI.mxLockReplace("", "CFICLIPIN", nCodCli, True)
                End If

            End If

        Catch ex As Exception
            mxConn.mxSetErro(ex)
        Finally
            ' The transaction is ended in Finally so it is closed even after an exception. The
            ' exception is recorded on the connection (logged, and the transaction rolled back)
            ' and not rethrown, so callers learn about a failure through the return value alone.
            mxConn.mxEndTrans(cTransName)
            lError = Not mxConn.mxErro
        End Try

        Return lError
    End Function

    Private Sub ProcessaMovimentos(cCpfPin As String, nCodCli As Integer)

        ' Orders match when CFICLBPED holds the CPF in formatted form; single quotes are doubled
        ' so the value stays inside the SQL literal.
        oDS.MXPEDCFI.mxOpenQuery("PED", String.Format("SELECT * FROM MXPEDCFI WHERE CFICLBPED = '{0}'", Replace(maxStr.FormataCnpjCpf(cCpfPin), "'", "''")))

        If maxDataBase.ContemDados(oDS.MXPEDCFI.mxRetTable) Then
            Do While Not oDS.MXPEDCFI.mxEof

                ' Looked up by order code plus store number. An existing row only gets CFICINMPI
                ' changed; otherwise a row is appended for the order.
                If oDS.MXMPICFI.mxSeek({"CFIPEDMPI", "CFINLJMPI"}, {oDS.MXPEDCFI("CFICODPED"), oDS.MXPEDCFI("CFINLJPED")}) Then
                    oDS.MXMPICFI.mxLockReplace("", "CFICINMPI", nCodCli, True)
                Else
                    oDS.MXMPICFI.mxAppend()
                    oDS.MXMPICFI.mxReplace("CFICINMPI", nCodCli)
                    oDS.MXMPICFI.mxReplace("CFIPEDMPI", oDS.MXPEDCFI("CFICODPED"))
                    oDS.MXMPICFI.mxReplace("CFINLJMPI", oDS.MXPEDCFI("CFINLJPED"))
                    oDS.MXMPICFI.mxReplace("CFICMPMPI", oDS.MXPINCFI("CFICOMPIN"))
                    oDS.MXMPICFI.mxReplace("CFIFPIMPI", -1)
                    oDS.MXMPICFI.mxUnlock()
                End If

                oDS.MXPEDCFI.mxSkip()
            Loop
        End If

    End Sub

    Private Sub ProcessaIndicados(cCpfPin As String, nCodCli As Integer)
        Dim oTable = New maxDataSet(mxConn)
        ' Uses its own dataset rather than oDS; each client whose CFICC5CLI holds the formatted
        ' CPF gets CFICINCLI set to the code.
        oTable.mxOpenQuery("CLI", String.Format("SELECT * FROM MXCLICFI WHERE CFICC5CLI = '{0}'", Replace(maxStr.FormataCnpjCpf(cCpfPin), "'", "''")))

        If maxDataBase.ContemDados(oTable.mxRetTable) Then
            Do While Not oTable.mxEof
                oTable.mxLockReplace("", "CFICINCLI", nCodCli, True)
                oTable.mxSkip()
            Loop
        End If
    End Sub

End Class
