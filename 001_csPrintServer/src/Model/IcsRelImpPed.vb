Namespace Model
    ''' <summary>
    ''' One row of the order print: the columns of cs_imp_Reserva, which ConvertItem copies.
    ''' </summary>
    Public Interface IcsRelImpPed
        ''' <summary>
        ''' Every member is a read-write property, so code that fills rows through this interface,
        ''' such as ConvertItem, can set any column on csRelImpPed and on csRelImpRom, which
        ''' inherits its implementation. A member added here must also be added to csRelImpPed with
        ''' Implements, or the build fails.
        ''' </summary>
        Property RazaoSocialEmpresa As String
        Property LogradouroEmpresa As String
        Property EnderecoEmpresa As String
        Property TelefoneEmpresa As String
        Property HomePageEmailEmpresa As String
        Property CNPJEmpresa As String
        Property InscricaoEmpresa As String
        Property Titulo As String
        Property Status As String
        Property Reserva As String
        ''' <summary>
        ''' Data, Hora and Validade are Strings, so dates and times must already be formatted when
        ''' they are set, and the report receives that text unchanged.
        ''' </summary>
        Property Data As String
        Property Hora As String
        Property Validade As String
        Property Observacao As String
        Property CondicaoPagamento As String
        Property RepresentanteComercial As String
        Property Vencimentos As String
        Property ChequeDias As String
        Property ChequeDatas As String
        Property DescricaoParcelas As String
        Property ClienteCodigo As Decimal
        Property ClienteNome As String
        Property ClienteEndereco As String
        Property ClienteTelefone As String
        Property ClienteFax As String
        Property ClienteEmail As String
        Property ClienteContato As String
        Property ClienteCNPJCPF As String
        Property ClienteInscricaoRG As String
        Property ClientePessoa As String
        ''' <summary>
        ''' CFICODPED, CFINLJPED and SR_RECNO are Decimal, while the example passes the record
        ''' number to csParamPrinter as a Long through CLng.
        ''' </summary>
        Property CFICODPED As Decimal
        Property CFINLJPED As Decimal
        Property SR_RECNO As Decimal
        Property ItemEstoque As String
        Property ItemLocalizacao As String
        Property ItemDescricaoComposta As String
        Property ItemQuantidadeEntregar As Decimal
        Property ItemQuantidadeSaida As Decimal
        Property ItemPrecoBruto As Decimal
        Property ItemPrecoLiquido As Decimal
        Property ItemEmbalagem As String
        Property ItemValorDesconto As Decimal
        Property ItemCasasDecimais As Decimal
        Property ItemTipoSaida As String
        Property ItemTotal As Decimal
        Property ItemTotalBruto As Decimal
        Property ItemDesconto As Decimal
        ''' <summary>
        ''' The Val members and the item amounts are Decimal, so money values keep exact decimal
        ''' digits with no binary rounding.
        ''' </summary>
        Property ValFrete As Decimal
        Property ValDespesas As Decimal
        Property ValDescontos As Decimal
        Property ValTotal As Decimal
        Property ValSubTotal As Decimal
        Property ValDescItens As Decimal
        ''' <summary>
        ''' The Format and Titulo members are text, as is ItemPrecoTotal, unlike the Decimal
        ''' ItemTotal.
        ''' </summary>
        Property ItemPrecoUnitarioFormat As String
        Property ItemPrecoUnitarioTitulo As String
        Property ItemDescontoUnitarioFormat As String
        Property ItemDescontoUnitarioTitulo As String
        Property ItemPrecoLiquidoFormat As String
        Property ItemPrecoLiquidoTitulo As String
        Property ItemPrecoTotal As String
        Property ItemEstoqueTitulo As String
        Property DataTitulo As String
    End Interface
End Namespace
