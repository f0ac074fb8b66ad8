' Stand-in for maxLib.maxComercial.maxOperacoesComerciaisFuncoesImpressao (the maker's framework): print
' rules of orders and transfers. The customer contact lines printed follow INI section [Impressao]
' (PED_IMPCLI_FON, PED_IMPCLI_CEL, PED_IMPCLI_FAX: S or N, default S); the signature line is printed for
' the order statuses listed in [Impressao] StatusAssinatura ('|'-separated, default none).
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes

Namespace maxLib.maxComercial
    Public Class maxOperacoesComerciaisFuncoesImpressao

        ''' <summary>One printed line of an item.</summary>
        Public Structure sDefIte
            Public mxCodigo As String
            Public mxEmbalagem As String
            Public mxQuantidade As Decimal
            Public mxPreco As Decimal
        End Structure

        Public Shared ReadOnly Property PED_IMPCLI_FON As Boolean
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("Impressao", NameOf(PED_IMPCLI_FON), "S") = "S"
            End Get
        End Property

        Public Shared ReadOnly Property PED_IMPCLI_CEL As Boolean
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("Impressao", NameOf(PED_IMPCLI_CEL), "S") = "S"
            End Get
        End Property

        Public Shared ReadOnly Property PED_IMPCLI_FAX As Boolean
            Get
                Return maxLojAux.maxCFGINI.HB_IniGetVar("Impressao", NameOf(PED_IMPCLI_FAX), "S") = "S"
            End Get
        End Property

        Public Shared Function lImpAssinatura(cStatus As Object) As Boolean
            Return maxUtilitarios.Extensoes.maxStr.FoundStr(cStatus, maxLojAux.maxCFGINI.HB_IniGetVar("Impressao", "StatusAssinatura", ""), False)
        End Function

        ''' <summary>The printed lines of an item: the item as it is, in one line.</summary>
        Public Function ImpDefIte(cCodigo As Object, cEmbalagem As Object, nQuantidade As Object, nPreco As Object) As List(Of sDefIte)
            Return New List(Of sDefIte) From {New sDefIte With {
                .mxCodigo = maxUtilitarios.Extensoes.maxConv.UtoC(cCodigo), .mxEmbalagem = maxUtilitarios.Extensoes.maxConv.UtoC(cEmbalagem),
                .mxQuantidade = If(IsDBNull(nQuantidade), 0D, CDec(nQuantidade)), .mxPreco = If(IsDBNull(nPreco), 0D, CDec(nPreco))}}
        End Function

        ''' <summary>Print confirmation of an order: marks CFIIMPPED 'S' for the order of the URL (CFICODPED, CFINLJPED).</summary>
        Public Shared Function pedAtuStatusImpressao(cURL As String) As Boolean
            Return Confirma("UPDATE MXPEDCFI SET CFIIMPPED = 'S' WHERE CFICODPED = @p0 AND CFINLJPED = @p1",
                            CDec(maxUtilitarios.Extensoes.maxConv.GetURLValue(cURL, "CFICODPED")), CDec(maxUtilitarios.Extensoes.maxConv.GetURLValue(cURL, "CFINLJPED")))
        End Function

        ''' <summary>A print confirmation: runs cSql (values @p0, @p1, ...) on its own connection; True when it marked a row.</summary>
        Friend Shared Function Confirma(cSql As String, ParamArray aValores As Object()) As Boolean
            Using oConn As New maxConexao(eConnection.Default, NameOf(Confirma)), cmd = oConn.NewCommand(cSql)
                For i = 0 To aValores.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, aValores(i))
                Next
                Return cmd.ExecuteNonQuery() > 0
            End Using
        End Function
    End Class
End Namespace
