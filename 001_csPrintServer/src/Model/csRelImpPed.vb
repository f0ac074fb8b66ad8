Namespace Model
    ''' <summary>
    ''' One row of the order print (data source csRelImpPed).
    ''' </summary>
    Public Class csRelImpPed
        Implements IcsRelImpPed

        ''' <summary>
        ''' Each property implements the IcsRelImpPed member of the same name. ReportViewer exposes
        ''' public properties as report fields by name, so renaming one breaks every RDLC expression
        ''' that reads it. csRelImpRom inherits all of them, so they appear in the packing list
        ''' source too.
        ''' </summary>
        Public Property RazaoSocialEmpresa As String Implements IcsRelImpPed.RazaoSocialEmpresa
        Public Property LogradouroEmpresa As String Implements IcsRelImpPed.LogradouroEmpresa
        Public Property EnderecoEmpresa As String Implements IcsRelImpPed.EnderecoEmpresa
        Public Property TelefoneEmpresa As String Implements IcsRelImpPed.TelefoneEmpresa
        Public Property HomePageEmailEmpresa As String Implements IcsRelImpPed.HomePageEmailEmpresa
        Public Property CNPJEmpresa As String Implements IcsRelImpPed.CNPJEmpresa
        Public Property InscricaoEmpresa As String Implements IcsRelImpPed.InscricaoEmpresa
        ''' <summary>
        ''' An unset String property stays Nothing and an unset Decimal stays 0, so a column left
        ''' unfilled shows as blank or as 0 in the report.
        ''' </summary>
        Public Property Titulo As String Implements IcsRelImpPed.Titulo
        Public Property Status As String Implements IcsRelImpPed.Status
        Public Property Reserva As String Implements IcsRelImpPed.Reserva
        Public Property Data As String Implements IcsRelImpPed.Data
        Public Property Hora As String Implements IcsRelImpPed.Hora
        Public Property Validade As String Implements IcsRelImpPed.Validade
        Public Property Observacao As String Implements IcsRelImpPed.Observacao
        Public Property CondicaoPagamento As String Implements IcsRelImpPed.CondicaoPagamento
        Public Property RepresentanteComercial As String Implements IcsRelImpPed.RepresentanteComercial
        Public Property Vencimentos As String Implements IcsRelImpPed.Vencimentos
        Public Property ChequeDias As String Implements IcsRelImpPed.ChequeDias
        Public Property ChequeDatas As String Implements IcsRelImpPed.ChequeDatas
        Public Property DescricaoParcelas As String Implements IcsRelImpPed.DescricaoParcelas
        ''' <summary>
        ''' ClienteCodigo is the only Decimal among the Cliente columns, and the others are text set
        ''' as given.
        ''' </summary>
        Public Property ClienteCodigo As Decimal Implements IcsRelImpPed.ClienteCodigo
        Public Property ClienteNome As String Implements IcsRelImpPed.ClienteNome
        Public Property ClienteEndereco As String Implements IcsRelImpPed.ClienteEndereco
        Public Property ClienteTelefone As String Implements IcsRelImpPed.ClienteTelefone
        Public Property ClienteFax As String Implements IcsRelImpPed.ClienteFax
        Public Property ClienteEmail As String Implements IcsRelImpPed.ClienteEmail
        Public Property ClienteContato As String Implements IcsRelImpPed.ClienteContato
        Public Property ClienteCNPJCPF As String Implements IcsRelImpPed.ClienteCNPJCPF
        Public Property ClienteInscricaoRG As String Implements IcsRelImpPed.ClienteInscricaoRG
        Public Property ClientePessoa As String Implements IcsRelImpPed.ClientePessoa
        ''' <summary>
        ''' SR_RECNO is Decimal here, and a Long such as the record number of csParamPrinter widens
        ''' to it without loss.
        ''' </summary>
        Public Property CFICODPED As Decimal Implements IcsRelImpPed.CFICODPED
        Public Property CFINLJPED As Decimal Implements IcsRelImpPed.CFINLJPED
        Public Property SR_RECNO As Decimal Implements IcsRelImpPed.SR_RECNO
        ''' <summary>
        ''' Each row is one instance of this flat class, so the company, order and customer columns
        ''' above are repeated on every item row.
        ''' </summary>
        Public Property ItemEstoque As String Implements IcsRelImpPed.ItemEstoque
        Public Property ItemLocalizacao As String Implements IcsRelImpPed.ItemLocalizacao
        Public Property ItemDescricaoComposta As String Implements IcsRelImpPed.ItemDescricaoComposta
        Public Property ItemQuantidadeEntregar As Decimal Implements IcsRelImpPed.ItemQuantidadeEntregar
        Public Property ItemQuantidadeSaida As Decimal Implements IcsRelImpPed.ItemQuantidadeSaida
        Public Property ItemPrecoBruto As Decimal Implements IcsRelImpPed.ItemPrecoBruto
        Public Property ItemPrecoLiquido As Decimal Implements IcsRelImpPed.ItemPrecoLiquido
        Public Property ItemEmbalagem As String Implements IcsRelImpPed.ItemEmbalagem
        Public Property ItemValorDesconto As Decimal Implements IcsRelImpPed.ItemValorDesconto
        Public Property ItemCasasDecimais As Decimal Implements IcsRelImpPed.ItemCasasDecimais
        Public Property ItemTipoSaida As String Implements IcsRelImpPed.ItemTipoSaida
        ''' <summary>
        ''' ItemTotal, ItemTotalBruto and ItemDesconto are plain properties, and this class derives
        ''' none of them from the prices, so whatever is set is what prints.
        ''' </summary>
        Public Property ItemTotal As Decimal Implements IcsRelImpPed.ItemTotal
        Public Property ItemTotalBruto As Decimal Implements IcsRelImpPed.ItemTotalBruto
        Public Property ItemDesconto As Decimal Implements IcsRelImpPed.ItemDesconto
        ''' <summary>
        ''' ValFrete through ValDescItens also sit on every item row, so an aggregate over the rows,
        ''' such as a Sum, counts each value once per item. With three items and ValFrete 10, a Sum
        ''' gives 30.
        ''' </summary>
        Public Property ValFrete As Decimal Implements IcsRelImpPed.ValFrete
        Public Property ValDespesas As Decimal Implements IcsRelImpPed.ValDespesas
        Public Property ValDescontos As Decimal Implements IcsRelImpPed.ValDescontos
        Public Property ValTotal As Decimal Implements IcsRelImpPed.ValTotal
        Public Property ValSubTotal As Decimal Implements IcsRelImpPed.ValSubTotal
        Public Property ValDescItens As Decimal Implements IcsRelImpPed.ValDescItens
        ''' <summary>
        ''' The Format and Titulo columns are Strings paired by prefix with value columns
        ''' (ItemPrecoUnitario, ItemDescontoUnitario, ItemPrecoLiquido, ItemEstoque, Data), so the
        ''' report takes that text from the data rather than from the layout.
        ''' </summary>
        Public Property ItemPrecoUnitarioFormat As String Implements IcsRelImpPed.ItemPrecoUnitarioFormat
        Public Property ItemPrecoUnitarioTitulo As String Implements IcsRelImpPed.ItemPrecoUnitarioTitulo
        Public Property ItemDescontoUnitarioFormat As String Implements IcsRelImpPed.ItemDescontoUnitarioFormat
        Public Property ItemDescontoUnitarioTitulo As String Implements IcsRelImpPed.ItemDescontoUnitarioTitulo
        Public Property ItemPrecoLiquidoFormat As String Implements IcsRelImpPed.ItemPrecoLiquidoFormat
        Public Property ItemPrecoLiquidoTitulo As String Implements IcsRelImpPed.ItemPrecoLiquidoTitulo
        ''' <summary>
        ''' ItemPrecoTotal is text, unlike the Decimal ItemTotal, and csRelImpRom adds
        ''' ItemPrecoTotalTitulo beside it.
        ''' </summary>
        Public Property ItemPrecoTotal As String Implements IcsRelImpPed.ItemPrecoTotal
        Public Property ItemEstoqueTitulo As String Implements IcsRelImpPed.ItemEstoqueTitulo
        Public Property DataTitulo As String Implements IcsRelImpPed.DataTitulo
    End Class
End Namespace
