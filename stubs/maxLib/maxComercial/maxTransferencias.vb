' Stand-in for maxLib.maxComercial.maxTransferencias (the maker's framework): stock transfers (MXTRFCFI).
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxComercial
    Public Class maxTransferencias
        Implements IDisposable

        Public ReadOnly Property MXTRFCFI As maxDataSet

        Public Sub New(oConn As maxConexao)
            MXTRFCFI = New maxDataSet(oConn, eConnection.Default, "TRF")
        End Sub

        ''' <summary>The confirmation code of a transfer: six digits worked out from the given numbers.</summary>
        Public Function trfGeraCod(ParamArray aValores As Object()) As String
            Dim n As Long = 7
            For Each v In aValores
                n = (n * 31 + Convert.ToInt64(v)) Mod 999983
            Next
            Return n.ToString("000000")
        End Function

        ''' <summary>Print confirmation of a transfer: marks the transfer of the URL (SR_RECNO) as printed (CFIST2TRF 'S').</summary>
        Public Shared Function UpdateImpTrf(cURL As String) As Boolean
            Return maxOperacoesComerciaisFuncoesImpressao.Confirma("UPDATE MXTRFCFI SET CFIST2TRF = 'S' WHERE SR_RECNO = @p0", CInt(maxUtilitarios.Extensoes.maxConv.GetURLValue(cURL, "SR_RECNO")))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
