Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("wsDsVendas"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Private tablerel_Pedidos As rel_PedidosDataTable
    
    Private tablerel_ResumoProdutos As rel_ResumoProdutosDataTable
    
    Private tablerel_VenRepresentante As rel_VenRepresentanteDataTable
    
    Private tablerel_VenProdutosControlados As rel_VenProdutosControladosDataTable
    
    Private tablerel_VenProdutos As rel_VenProdutosDataTable
    
    Private tablerel_VenCliente As rel_VenClienteDataTable
    
    Private tablerel_VenFreteAnalitico As rel_VenFreteAnaliticoDataTable
    
    Private tablerel_VenValesFuncionarios As rel_VenValesFuncionariosDataTable
    
    Private tablerel_VenPorDia As rel_VenPorDiaDataTable
    
    Private tablerel_VenProdutoCli As rel_VenProdutoCliDataTable
    
    Private tablerlVendas As rlVendasDataTable
    
    Private tablerel_VenDiario As rel_VenDiarioDataTable
    
    Private tablerel_VenVale As rel_VenValeDataTable
    
    Private tablerel_VendasPor As rel_VendasPorDataTable
    
    Private tablerel_VenApuracaoComissao As rel_VenApuracaoComissaoDataTable
    
    Private tablerel_VenAbastecimento As rel_VenAbastecimentoDataTable
    
    Private tablerel_VenPremiacaoIndicante As rel_VenPremiacaoIndicanteDataTable
    
    Private tablerel_DescontosConcedidos As rel_DescontosConcedidosDataTable
    
    Private tablerel_VenPedidosEmitidosP As rel_VenPedidosEmitidosPDataTable
    
    Private tablerel_VenPedidosEmitidosD As rel_VenPedidosEmitidosDDataTable
    
    Private tablerel_DocumentosGerados As rel_DocumentosGeradosDataTable
    
    Private tablerel_VenOpeCanceladas As rel_VenOpeCanceladasDataTable
    
    Private tablerel_VenDevolucao As rel_VenDevolucaoDataTable
    
    Private tablerelImpPed As relImpPedDataTable
    
    Private tablere_VenClientesMensalProduto As re_VenClientesMensalProdutoDataTable
    
    Private tablerel_ApuracaoComissao As rel_ApuracaoComissaoDataTable
    
    Private tablerel_ApuracaoComissao_Produtos As rel_ApuracaoComissao_ProdutosDataTable
    
    Private tablerel_ApuracaoComissao_Representantes As rel_ApuracaoComissao_RepresentantesDataTable
    
    Private tablerel_ApuracaoComissao_Operacoes As rel_ApuracaoComissao_OperacoesDataTable
    
    Private tablerel_AbastecimentoVendas As rel_AbastecimentoVendasDataTable
    
    Private tablerel_ComSinteseComercial As rel_ComSinteseComercialDataTable
    
    Private tablerel_ImpressaoNegativoCompras As rel_ImpressaoNegativoComprasDataTable
    
    Private tablerelImpPedCabecario As relImpPedCabecarioDataTable
    
    Private tablerelImpPedCliente As relImpPedClienteDataTable
    
    Private tablerelImpPedDadosComplementares As relImpPedDadosComplementaresDataTable
    
    Private tablerelImpPedTotais As relImpPedTotaisDataTable
    
    Private tablerelImpPedParameters As relImpPedParametersDataTable
    
    Private tablerel_ImpressaoNegativoComprasParameters As rel_ImpressaoNegativoComprasParametersDataTable
    
    Private tablerel_CysaniaDescontoMatriculas As rel_CysaniaDescontoMatriculasDataTable
    
    Private tablerel_VenFreteSintetico As rel_VenFreteSinteticoDataTable
    
    Private tablereL_VenVeiculosAtendidos As reL_VenVeiculosAtendidosDataTable
    
    Private tablerel_ParceirosIndicantes As rel_ParceirosIndicantesDataTable
    
    Private tablerel_VenLotesVencimentos As rel_VenLotesVencimentosDataTable
    
    Private tablerel_ImpressaoCarneFinanciamento As rel_ImpressaoCarneFinanciamentoDataTable
    
    Private tablerel_VenLitragemPor As rel_VenLitragemPorDataTable
    
    Private tablerel_VenAnaliseVendasReposicaoEstoque As rel_VenAnaliseVendasReposicaoEstoqueDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("rel_Pedidos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_PedidosDataTable(ds.Tables("rel_Pedidos")))
            End If
            If (Not (ds.Tables("rel_ResumoProdutos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ResumoProdutosDataTable(ds.Tables("rel_ResumoProdutos")))
            End If
            If (Not (ds.Tables("rel_VenRepresentante")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenRepresentanteDataTable(ds.Tables("rel_VenRepresentante")))
            End If
            If (Not (ds.Tables("rel_VenProdutosControlados")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenProdutosControladosDataTable(ds.Tables("rel_VenProdutosControlados")))
            End If
            If (Not (ds.Tables("rel_VenProdutos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenProdutosDataTable(ds.Tables("rel_VenProdutos")))
            End If
            If (Not (ds.Tables("rel_VenCliente")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenClienteDataTable(ds.Tables("rel_VenCliente")))
            End If
            If (Not (ds.Tables("rel_VenFreteAnalitico")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenFreteAnaliticoDataTable(ds.Tables("rel_VenFreteAnalitico")))
            End If
            If (Not (ds.Tables("rel_VenValesFuncionarios")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenValesFuncionariosDataTable(ds.Tables("rel_VenValesFuncionarios")))
            End If
            If (Not (ds.Tables("rel_VenPorDia")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenPorDiaDataTable(ds.Tables("rel_VenPorDia")))
            End If
            If (Not (ds.Tables("rel_VenProdutoCli")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenProdutoCliDataTable(ds.Tables("rel_VenProdutoCli")))
            End If
            If (Not (ds.Tables("rlVendas")) Is Nothing) Then
                MyBase.Tables.Add(New rlVendasDataTable(ds.Tables("rlVendas")))
            End If
            If (Not (ds.Tables("rel_VenDiario")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenDiarioDataTable(ds.Tables("rel_VenDiario")))
            End If
            If (Not (ds.Tables("rel_VenVale")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenValeDataTable(ds.Tables("rel_VenVale")))
            End If
            If (Not (ds.Tables("rel_VendasPor")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VendasPorDataTable(ds.Tables("rel_VendasPor")))
            End If
            If (Not (ds.Tables("rel_VenApuracaoComissao")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenApuracaoComissaoDataTable(ds.Tables("rel_VenApuracaoComissao")))
            End If
            If (Not (ds.Tables("rel_VenAbastecimento")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenAbastecimentoDataTable(ds.Tables("rel_VenAbastecimento")))
            End If
            If (Not (ds.Tables("rel_VenPremiacaoIndicante")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenPremiacaoIndicanteDataTable(ds.Tables("rel_VenPremiacaoIndicante")))
            End If
            If (Not (ds.Tables("rel_DescontosConcedidos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_DescontosConcedidosDataTable(ds.Tables("rel_DescontosConcedidos")))
            End If
            If (Not (ds.Tables("rel_VenPedidosEmitidosP")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenPedidosEmitidosPDataTable(ds.Tables("rel_VenPedidosEmitidosP")))
            End If
            If (Not (ds.Tables("rel_VenPedidosEmitidosD")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenPedidosEmitidosDDataTable(ds.Tables("rel_VenPedidosEmitidosD")))
            End If
            If (Not (ds.Tables("rel_DocumentosGerados")) Is Nothing) Then
                MyBase.Tables.Add(New rel_DocumentosGeradosDataTable(ds.Tables("rel_DocumentosGerados")))
            End If
            If (Not (ds.Tables("rel_VenOpeCanceladas")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenOpeCanceladasDataTable(ds.Tables("rel_VenOpeCanceladas")))
            End If
            If (Not (ds.Tables("rel_VenDevolucao")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenDevolucaoDataTable(ds.Tables("rel_VenDevolucao")))
            End If
            If (Not (ds.Tables("relImpPed")) Is Nothing) Then
                MyBase.Tables.Add(New relImpPedDataTable(ds.Tables("relImpPed")))
            End If
            If (Not (ds.Tables("re_VenClientesMensalProduto")) Is Nothing) Then
                MyBase.Tables.Add(New re_VenClientesMensalProdutoDataTable(ds.Tables("re_VenClientesMensalProduto")))
            End If
            If (Not (ds.Tables("rel_ApuracaoComissao")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ApuracaoComissaoDataTable(ds.Tables("rel_ApuracaoComissao")))
            End If
            If (Not (ds.Tables("rel_ApuracaoComissao_Produtos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ApuracaoComissao_ProdutosDataTable(ds.Tables("rel_ApuracaoComissao_Produtos")))
            End If
            If (Not (ds.Tables("rel_ApuracaoComissao_Representantes")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ApuracaoComissao_RepresentantesDataTable(ds.Tables("rel_ApuracaoComissao_Representantes")))
            End If
            If (Not (ds.Tables("rel_ApuracaoComissao_Operacoes")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ApuracaoComissao_OperacoesDataTable(ds.Tables("rel_ApuracaoComissao_Operacoes")))
            End If
            If (Not (ds.Tables("rel_AbastecimentoVendas")) Is Nothing) Then
                MyBase.Tables.Add(New rel_AbastecimentoVendasDataTable(ds.Tables("rel_AbastecimentoVendas")))
            End If
            If (Not (ds.Tables("rel_ComSinteseComercial")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComSinteseComercialDataTable(ds.Tables("rel_ComSinteseComercial")))
            End If
            If (Not (ds.Tables("rel_ImpressaoNegativoCompras")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ImpressaoNegativoComprasDataTable(ds.Tables("rel_ImpressaoNegativoCompras")))
            End If
            If (Not (ds.Tables("relImpPedCabecario")) Is Nothing) Then
                MyBase.Tables.Add(New relImpPedCabecarioDataTable(ds.Tables("relImpPedCabecario")))
            End If
            If (Not (ds.Tables("relImpPedCliente")) Is Nothing) Then
                MyBase.Tables.Add(New relImpPedClienteDataTable(ds.Tables("relImpPedCliente")))
            End If
            If (Not (ds.Tables("relImpPedDadosComplementares")) Is Nothing) Then
                MyBase.Tables.Add(New relImpPedDadosComplementaresDataTable(ds.Tables("relImpPedDadosComplementares")))
            End If
            If (Not (ds.Tables("relImpPedTotais")) Is Nothing) Then
                MyBase.Tables.Add(New relImpPedTotaisDataTable(ds.Tables("relImpPedTotais")))
            End If
            If (Not (ds.Tables("relImpPedParameters")) Is Nothing) Then
                MyBase.Tables.Add(New relImpPedParametersDataTable(ds.Tables("relImpPedParameters")))
            End If
            If (Not (ds.Tables("rel_ImpressaoNegativoComprasParameters")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ImpressaoNegativoComprasParametersDataTable(ds.Tables("rel_ImpressaoNegativoComprasParameters")))
            End If
            If (Not (ds.Tables("rel_CysaniaDescontoMatriculas")) Is Nothing) Then
                MyBase.Tables.Add(New rel_CysaniaDescontoMatriculasDataTable(ds.Tables("rel_CysaniaDescontoMatriculas")))
            End If
            If (Not (ds.Tables("rel_VenFreteSintetico")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenFreteSinteticoDataTable(ds.Tables("rel_VenFreteSintetico")))
            End If
            If (Not (ds.Tables("rel_VenVeiculosAtendidos")) Is Nothing) Then
                MyBase.Tables.Add(New reL_VenVeiculosAtendidosDataTable(ds.Tables("rel_VenVeiculosAtendidos")))
            End If
            If (Not (ds.Tables("rel_ParceirosIndicantes")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ParceirosIndicantesDataTable(ds.Tables("rel_ParceirosIndicantes")))
            End If
            If (Not (ds.Tables("rel_VenLotesVencimentos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenLotesVencimentosDataTable(ds.Tables("rel_VenLotesVencimentos")))
            End If
            If (Not (ds.Tables("rel_ImpressaoCarneFinanciamento")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ImpressaoCarneFinanciamentoDataTable(ds.Tables("rel_ImpressaoCarneFinanciamento")))
            End If
            If (Not (ds.Tables("rel_VenLitragemPor")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenLitragemPorDataTable(ds.Tables("rel_VenLitragemPor")))
            End If
            If (Not (ds.Tables("rel_VenAnaliseVendasReposicaoEstoque")) Is Nothing) Then
                MyBase.Tables.Add(New rel_VenAnaliseVendasReposicaoEstoqueDataTable(ds.Tables("rel_VenAnaliseVendasReposicaoEstoque")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_Pedidos() As rel_PedidosDataTable
        Get
            Return Me.tablerel_Pedidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ResumoProdutos() As rel_ResumoProdutosDataTable
        Get
            Return Me.tablerel_ResumoProdutos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenRepresentante() As rel_VenRepresentanteDataTable
        Get
            Return Me.tablerel_VenRepresentante
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenProdutosControlados() As rel_VenProdutosControladosDataTable
        Get
            Return Me.tablerel_VenProdutosControlados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenProdutos() As rel_VenProdutosDataTable
        Get
            Return Me.tablerel_VenProdutos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenCliente() As rel_VenClienteDataTable
        Get
            Return Me.tablerel_VenCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenFreteAnalitico() As rel_VenFreteAnaliticoDataTable
        Get
            Return Me.tablerel_VenFreteAnalitico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenValesFuncionarios() As rel_VenValesFuncionariosDataTable
        Get
            Return Me.tablerel_VenValesFuncionarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenPorDia() As rel_VenPorDiaDataTable
        Get
            Return Me.tablerel_VenPorDia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenProdutoCli() As rel_VenProdutoCliDataTable
        Get
            Return Me.tablerel_VenProdutoCli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rlVendas() As rlVendasDataTable
        Get
            Return Me.tablerlVendas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenDiario() As rel_VenDiarioDataTable
        Get
            Return Me.tablerel_VenDiario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenVale() As rel_VenValeDataTable
        Get
            Return Me.tablerel_VenVale
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VendasPor() As rel_VendasPorDataTable
        Get
            Return Me.tablerel_VendasPor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenApuracaoComissao() As rel_VenApuracaoComissaoDataTable
        Get
            Return Me.tablerel_VenApuracaoComissao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenAbastecimento() As rel_VenAbastecimentoDataTable
        Get
            Return Me.tablerel_VenAbastecimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenPremiacaoIndicante() As rel_VenPremiacaoIndicanteDataTable
        Get
            Return Me.tablerel_VenPremiacaoIndicante
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_DescontosConcedidos() As rel_DescontosConcedidosDataTable
        Get
            Return Me.tablerel_DescontosConcedidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenPedidosEmitidosP() As rel_VenPedidosEmitidosPDataTable
        Get
            Return Me.tablerel_VenPedidosEmitidosP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenPedidosEmitidosD() As rel_VenPedidosEmitidosDDataTable
        Get
            Return Me.tablerel_VenPedidosEmitidosD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_DocumentosGerados() As rel_DocumentosGeradosDataTable
        Get
            Return Me.tablerel_DocumentosGerados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenOpeCanceladas() As rel_VenOpeCanceladasDataTable
        Get
            Return Me.tablerel_VenOpeCanceladas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenDevolucao() As rel_VenDevolucaoDataTable
        Get
            Return Me.tablerel_VenDevolucao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relImpPed() As relImpPedDataTable
        Get
            Return Me.tablerelImpPed
        End Get
    End Property
    
End Class
