' Stand-in for maxLib.maxPrincipal.maxDataSetRepository (the maker's framework): one dataset per
' table MX<alias>CFI, all on the same connection.
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxLib.maxPrincipal
    Public Class maxDataSetRepository
        Implements IDisposable

        Public ReadOnly mxConn As maxConexao
        Public ReadOnly MXCLECFI, MXCLICFI, MXCPGCFI, MXLISCFI, MXMPICFI, MXNFECFI, MXNOTCFI, MXPEDCFI, MXPETCFI, MXPINCFI, MXPRCCFI, MXITECFI, MXDEPCFI, MXCTGCFI, MXFABCFI As maxDataSet

        Public Sub New(oConn As maxConexao, Optional oX As Object = Nothing, Optional oY As Object = Nothing)
            mxConn = oConn
            MXCLECFI = DS("CLE") : MXCLICFI = DS("CLI") : MXCPGCFI = DS("CPG") : MXLISCFI = DS("LIS")
            MXMPICFI = DS("MPI") : MXNFECFI = DS("NFE") : MXNOTCFI = DS("NOT") : MXPEDCFI = DS("PED")
            MXPETCFI = DS("PET") : MXPINCFI = DS("PIN") : MXPRCCFI = DS("PRC")
            MXITECFI = DS("ITE") : MXDEPCFI = DS("DEP") : MXCTGCFI = DS("CTG") : MXFABCFI = DS("FAB")
        End Sub

        Private Function DS(cAlias As String) As maxDataSet
            Return New maxDataSet(mxConn, eConnection.Default, cAlias)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
