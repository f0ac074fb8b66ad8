' Stand-in for maxLib.maxComercial.maxPedidosEntrega: deliveries of an order.
Namespace maxLib.maxComercial
    Public Class maxPedidosEntrega
        ''' <summary>True when some item is to be delivered (CFIENTITE 'S').</summary>
        Public Shared Function petChkEntrega(tbITE As DataTable) As Boolean
            Return tbITE.Select("CFIENTITE = 'S'").Length > 0
        End Function

        Public Enum ePetFlag
            ViaSeparacao
        End Enum

        Public ReadOnly Property mxConexao As maxUtilitarios.Componentes.BancoDados.maxConexao
        ''' <summary>The tables of the delivery orders (MXPETCFI) on mxConexao.</summary>
        Public ReadOnly Property oDS As maxPrincipal.maxDataSetRepository

        Public Sub New(oConn As maxUtilitarios.Componentes.BancoDados.maxConexao)
            mxConexao = oConn
            oDS = New maxPrincipal.maxDataSetRepository(oConn)
        End Sub

        ''' <summary>Delivery date of the current delivery order (CFIDENPET) as dd/MM/yyyy; "" when none.</summary>
        Public Function petDataEntregar() As String
            Return maxUtilitarios.Extensoes.maxConv.fDate(oDS.MXPETCFI.mxFieldValue("CFIDENPET"))
        End Function

        ''' <summary>Delivery time of the current delivery order (CFIHORPET).</summary>
        Public Function petHorario() As String
            Return maxUtilitarios.Extensoes.maxConv.UtoC(oDS.MXPETCFI.mxFieldValue("CFIHORPET")).Trim
        End Function

        ''' <summary>Priority of the current delivery order (CFIPRIPET).</summary>
        Public Function petPrioridade() As String
            Return maxUtilitarios.Extensoes.maxConv.UtoC(oDS.MXPETCFI.mxFieldValue("CFIPRIPET")).Trim
        End Function

        ''' <summary>Print confirmation: records the printed copy (PETFLAG of the URL) in CFIIMPPET of the delivery order RECNO.</summary>
        Public Function petGravaImp(cURL As String) As Boolean
            Return maxOperacoesComerciaisFuncoesImpressao.Confirma("UPDATE MXPETCFI SET CFIIMPPET = @p0 WHERE SR_RECNO = @p1",
                maxUtilitarios.Extensoes.maxConv.GetURLValue(cURL, "PETFLAG"), CInt(maxUtilitarios.Extensoes.maxConv.GetURLValue(cURL, "RECNO")))
        End Function
    End Class
End Namespace
