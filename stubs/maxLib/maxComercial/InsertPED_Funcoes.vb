' Stand-in for maxLib.maxComercial.InsertPED_Funcoes: checks of the order writer.
Imports maxUtilitarios.Componentes

Namespace maxLib.maxComercial
    Public Module InsertPED_Funcoes
        ''' <summary>An order may be altered while the stored one (oDS.MXPEDCFI's current row) is a quote or a reservation.</summary>
        Public Function vldAlteraOper(oDS As maxPrincipal.maxDataSetRepository, oPED As DataRow) As maxInput.Retorno
            Dim cSta As String = oDS.MXPEDCFI.mxFieldValue("CFISTAPED").ToString.Trim
            If {"Orçam", "Reser"}.Contains(cSta) Then Return New maxInput.Retorno With {.mxValido = True}
            Return New maxInput.Retorno With {.mxMensagem = String.Format("Operação {0} com status '{1}' não pode ser alterada.", oPED("CFICODPED"), cSta)}
        End Function
    End Module
End Namespace
