Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property re_VenClientesMensalProduto() As re_VenClientesMensalProdutoDataTable
        Get
            Return Me.tablere_VenClientesMensalProduto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ApuracaoComissao() As rel_ApuracaoComissaoDataTable
        Get
            Return Me.tablerel_ApuracaoComissao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ApuracaoComissao_Produtos() As rel_ApuracaoComissao_ProdutosDataTable
        Get
            Return Me.tablerel_ApuracaoComissao_Produtos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ApuracaoComissao_Representantes() As rel_ApuracaoComissao_RepresentantesDataTable
        Get
            Return Me.tablerel_ApuracaoComissao_Representantes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ApuracaoComissao_Operacoes() As rel_ApuracaoComissao_OperacoesDataTable
        Get
            Return Me.tablerel_ApuracaoComissao_Operacoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_AbastecimentoVendas() As rel_AbastecimentoVendasDataTable
        Get
            Return Me.tablerel_AbastecimentoVendas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ComSinteseComercial() As rel_ComSinteseComercialDataTable
        Get
            Return Me.tablerel_ComSinteseComercial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ImpressaoNegativoCompras() As rel_ImpressaoNegativoComprasDataTable
        Get
            Return Me.tablerel_ImpressaoNegativoCompras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relImpPedCabecario() As relImpPedCabecarioDataTable
        Get
            Return Me.tablerelImpPedCabecario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relImpPedCliente() As relImpPedClienteDataTable
        Get
            Return Me.tablerelImpPedCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relImpPedDadosComplementares() As relImpPedDadosComplementaresDataTable
        Get
            Return Me.tablerelImpPedDadosComplementares
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relImpPedTotais() As relImpPedTotaisDataTable
        Get
            Return Me.tablerelImpPedTotais
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relImpPedParameters() As relImpPedParametersDataTable
        Get
            Return Me.tablerelImpPedParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ImpressaoNegativoComprasParameters() As rel_ImpressaoNegativoComprasParametersDataTable
        Get
            Return Me.tablerel_ImpressaoNegativoComprasParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_CysaniaDescontoMatriculas() As rel_CysaniaDescontoMatriculasDataTable
        Get
            Return Me.tablerel_CysaniaDescontoMatriculas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenFreteSintetico() As rel_VenFreteSinteticoDataTable
        Get
            Return Me.tablerel_VenFreteSintetico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property reL_VenVeiculosAtendidos() As reL_VenVeiculosAtendidosDataTable
        Get
            Return Me.tablereL_VenVeiculosAtendidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ParceirosIndicantes() As rel_ParceirosIndicantesDataTable
        Get
            Return Me.tablerel_ParceirosIndicantes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenLotesVencimentos() As rel_VenLotesVencimentosDataTable
        Get
            Return Me.tablerel_VenLotesVencimentos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ImpressaoCarneFinanciamento() As rel_ImpressaoCarneFinanciamentoDataTable
        Get
            Return Me.tablerel_ImpressaoCarneFinanciamento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenLitragemPor() As rel_VenLitragemPorDataTable
        Get
            Return Me.tablerel_VenLitragemPor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_VenAnaliseVendasReposicaoEstoque() As rel_VenAnaliseVendasReposicaoEstoqueDataTable
        Get
            Return Me.tablerel_VenAnaliseVendasReposicaoEstoque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As wsDsVendas = CType(MyBase.Clone,wsDsVendas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
