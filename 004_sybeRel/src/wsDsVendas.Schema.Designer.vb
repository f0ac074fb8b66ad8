Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerel_Pedidos = CType(MyBase.Tables("rel_Pedidos"),rel_PedidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_Pedidos) Is Nothing) Then
                Me.tablerel_Pedidos.InitVars
            End If
        End If
        Me.tablerel_ResumoProdutos = CType(MyBase.Tables("rel_ResumoProdutos"),rel_ResumoProdutosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ResumoProdutos) Is Nothing) Then
                Me.tablerel_ResumoProdutos.InitVars
            End If
        End If
        Me.tablerel_VenRepresentante = CType(MyBase.Tables("rel_VenRepresentante"),rel_VenRepresentanteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenRepresentante) Is Nothing) Then
                Me.tablerel_VenRepresentante.InitVars
            End If
        End If
        Me.tablerel_VenProdutosControlados = CType(MyBase.Tables("rel_VenProdutosControlados"),rel_VenProdutosControladosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenProdutosControlados) Is Nothing) Then
                Me.tablerel_VenProdutosControlados.InitVars
            End If
        End If
        Me.tablerel_VenProdutos = CType(MyBase.Tables("rel_VenProdutos"),rel_VenProdutosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenProdutos) Is Nothing) Then
                Me.tablerel_VenProdutos.InitVars
            End If
        End If
        Me.tablerel_VenCliente = CType(MyBase.Tables("rel_VenCliente"),rel_VenClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenCliente) Is Nothing) Then
                Me.tablerel_VenCliente.InitVars
            End If
        End If
        Me.tablerel_VenFreteAnalitico = CType(MyBase.Tables("rel_VenFreteAnalitico"),rel_VenFreteAnaliticoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenFreteAnalitico) Is Nothing) Then
                Me.tablerel_VenFreteAnalitico.InitVars
            End If
        End If
        Me.tablerel_VenValesFuncionarios = CType(MyBase.Tables("rel_VenValesFuncionarios"),rel_VenValesFuncionariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenValesFuncionarios) Is Nothing) Then
                Me.tablerel_VenValesFuncionarios.InitVars
            End If
        End If
        Me.tablerel_VenPorDia = CType(MyBase.Tables("rel_VenPorDia"),rel_VenPorDiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenPorDia) Is Nothing) Then
                Me.tablerel_VenPorDia.InitVars
            End If
        End If
        Me.tablerel_VenProdutoCli = CType(MyBase.Tables("rel_VenProdutoCli"),rel_VenProdutoCliDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenProdutoCli) Is Nothing) Then
                Me.tablerel_VenProdutoCli.InitVars
            End If
        End If
        Me.tablerlVendas = CType(MyBase.Tables("rlVendas"),rlVendasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerlVendas) Is Nothing) Then
                Me.tablerlVendas.InitVars
            End If
        End If
        Me.tablerel_VenDiario = CType(MyBase.Tables("rel_VenDiario"),rel_VenDiarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenDiario) Is Nothing) Then
                Me.tablerel_VenDiario.InitVars
            End If
        End If
        Me.tablerel_VenVale = CType(MyBase.Tables("rel_VenVale"),rel_VenValeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenVale) Is Nothing) Then
                Me.tablerel_VenVale.InitVars
            End If
        End If
        Me.tablerel_VendasPor = CType(MyBase.Tables("rel_VendasPor"),rel_VendasPorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VendasPor) Is Nothing) Then
                Me.tablerel_VendasPor.InitVars
            End If
        End If
        Me.tablerel_VenApuracaoComissao = CType(MyBase.Tables("rel_VenApuracaoComissao"),rel_VenApuracaoComissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenApuracaoComissao) Is Nothing) Then
                Me.tablerel_VenApuracaoComissao.InitVars
            End If
        End If
        Me.tablerel_VenAbastecimento = CType(MyBase.Tables("rel_VenAbastecimento"),rel_VenAbastecimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenAbastecimento) Is Nothing) Then
                Me.tablerel_VenAbastecimento.InitVars
            End If
        End If
        Me.tablerel_VenPremiacaoIndicante = CType(MyBase.Tables("rel_VenPremiacaoIndicante"),rel_VenPremiacaoIndicanteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenPremiacaoIndicante) Is Nothing) Then
                Me.tablerel_VenPremiacaoIndicante.InitVars
            End If
        End If
        Me.tablerel_DescontosConcedidos = CType(MyBase.Tables("rel_DescontosConcedidos"),rel_DescontosConcedidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_DescontosConcedidos) Is Nothing) Then
                Me.tablerel_DescontosConcedidos.InitVars
            End If
        End If
        Me.tablerel_VenPedidosEmitidosP = CType(MyBase.Tables("rel_VenPedidosEmitidosP"),rel_VenPedidosEmitidosPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenPedidosEmitidosP) Is Nothing) Then
                Me.tablerel_VenPedidosEmitidosP.InitVars
            End If
        End If
        Me.tablerel_VenPedidosEmitidosD = CType(MyBase.Tables("rel_VenPedidosEmitidosD"),rel_VenPedidosEmitidosDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenPedidosEmitidosD) Is Nothing) Then
                Me.tablerel_VenPedidosEmitidosD.InitVars
            End If
        End If
        Me.tablerel_DocumentosGerados = CType(MyBase.Tables("rel_DocumentosGerados"),rel_DocumentosGeradosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_DocumentosGerados) Is Nothing) Then
                Me.tablerel_DocumentosGerados.InitVars
            End If
        End If
        Me.tablerel_VenOpeCanceladas = CType(MyBase.Tables("rel_VenOpeCanceladas"),rel_VenOpeCanceladasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenOpeCanceladas) Is Nothing) Then
                Me.tablerel_VenOpeCanceladas.InitVars
            End If
        End If
        Me.tablerel_VenDevolucao = CType(MyBase.Tables("rel_VenDevolucao"),rel_VenDevolucaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenDevolucao) Is Nothing) Then
                Me.tablerel_VenDevolucao.InitVars
            End If
        End If
        Me.tablerelImpPed = CType(MyBase.Tables("relImpPed"),relImpPedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelImpPed) Is Nothing) Then
                Me.tablerelImpPed.InitVars
            End If
        End If
        Me.tablere_VenClientesMensalProduto = CType(MyBase.Tables("re_VenClientesMensalProduto"),re_VenClientesMensalProdutoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablere_VenClientesMensalProduto) Is Nothing) Then
                Me.tablere_VenClientesMensalProduto.InitVars
            End If
        End If
        Me.tablerel_ApuracaoComissao = CType(MyBase.Tables("rel_ApuracaoComissao"),rel_ApuracaoComissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ApuracaoComissao) Is Nothing) Then
                Me.tablerel_ApuracaoComissao.InitVars
            End If
        End If
        Me.tablerel_ApuracaoComissao_Produtos = CType(MyBase.Tables("rel_ApuracaoComissao_Produtos"),rel_ApuracaoComissao_ProdutosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ApuracaoComissao_Produtos) Is Nothing) Then
                Me.tablerel_ApuracaoComissao_Produtos.InitVars
            End If
        End If
        Me.tablerel_ApuracaoComissao_Representantes = CType(MyBase.Tables("rel_ApuracaoComissao_Representantes"),rel_ApuracaoComissao_RepresentantesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ApuracaoComissao_Representantes) Is Nothing) Then
                Me.tablerel_ApuracaoComissao_Representantes.InitVars
            End If
        End If
        Me.tablerel_ApuracaoComissao_Operacoes = CType(MyBase.Tables("rel_ApuracaoComissao_Operacoes"),rel_ApuracaoComissao_OperacoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ApuracaoComissao_Operacoes) Is Nothing) Then
                Me.tablerel_ApuracaoComissao_Operacoes.InitVars
            End If
        End If
        Me.tablerel_AbastecimentoVendas = CType(MyBase.Tables("rel_AbastecimentoVendas"),rel_AbastecimentoVendasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_AbastecimentoVendas) Is Nothing) Then
                Me.tablerel_AbastecimentoVendas.InitVars
            End If
        End If
        Me.tablerel_ComSinteseComercial = CType(MyBase.Tables("rel_ComSinteseComercial"),rel_ComSinteseComercialDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ComSinteseComercial) Is Nothing) Then
                Me.tablerel_ComSinteseComercial.InitVars
            End If
        End If
        Me.tablerel_ImpressaoNegativoCompras = CType(MyBase.Tables("rel_ImpressaoNegativoCompras"),rel_ImpressaoNegativoComprasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ImpressaoNegativoCompras) Is Nothing) Then
                Me.tablerel_ImpressaoNegativoCompras.InitVars
            End If
        End If
        Me.tablerelImpPedCabecario = CType(MyBase.Tables("relImpPedCabecario"),relImpPedCabecarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelImpPedCabecario) Is Nothing) Then
                Me.tablerelImpPedCabecario.InitVars
            End If
        End If
        Me.tablerelImpPedCliente = CType(MyBase.Tables("relImpPedCliente"),relImpPedClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelImpPedCliente) Is Nothing) Then
                Me.tablerelImpPedCliente.InitVars
            End If
        End If
        Me.tablerelImpPedDadosComplementares = CType(MyBase.Tables("relImpPedDadosComplementares"),relImpPedDadosComplementaresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelImpPedDadosComplementares) Is Nothing) Then
                Me.tablerelImpPedDadosComplementares.InitVars
            End If
        End If
        Me.tablerelImpPedTotais = CType(MyBase.Tables("relImpPedTotais"),relImpPedTotaisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelImpPedTotais) Is Nothing) Then
                Me.tablerelImpPedTotais.InitVars
            End If
        End If
        Me.tablerelImpPedParameters = CType(MyBase.Tables("relImpPedParameters"),relImpPedParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelImpPedParameters) Is Nothing) Then
                Me.tablerelImpPedParameters.InitVars
            End If
        End If
        Me.tablerel_ImpressaoNegativoComprasParameters = CType(MyBase.Tables("rel_ImpressaoNegativoComprasParameters"),rel_ImpressaoNegativoComprasParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ImpressaoNegativoComprasParameters) Is Nothing) Then
                Me.tablerel_ImpressaoNegativoComprasParameters.InitVars
            End If
        End If
        Me.tablerel_CysaniaDescontoMatriculas = CType(MyBase.Tables("rel_CysaniaDescontoMatriculas"),rel_CysaniaDescontoMatriculasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_CysaniaDescontoMatriculas) Is Nothing) Then
                Me.tablerel_CysaniaDescontoMatriculas.InitVars
            End If
        End If
        Me.tablerel_VenFreteSintetico = CType(MyBase.Tables("rel_VenFreteSintetico"),rel_VenFreteSinteticoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenFreteSintetico) Is Nothing) Then
                Me.tablerel_VenFreteSintetico.InitVars
            End If
        End If
        Me.tablereL_VenVeiculosAtendidos = CType(MyBase.Tables("rel_VenVeiculosAtendidos"),reL_VenVeiculosAtendidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereL_VenVeiculosAtendidos) Is Nothing) Then
                Me.tablereL_VenVeiculosAtendidos.InitVars
            End If
        End If
        Me.tablerel_ParceirosIndicantes = CType(MyBase.Tables("rel_ParceirosIndicantes"),rel_ParceirosIndicantesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ParceirosIndicantes) Is Nothing) Then
                Me.tablerel_ParceirosIndicantes.InitVars
            End If
        End If
        Me.tablerel_VenLotesVencimentos = CType(MyBase.Tables("rel_VenLotesVencimentos"),rel_VenLotesVencimentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenLotesVencimentos) Is Nothing) Then
                Me.tablerel_VenLotesVencimentos.InitVars
            End If
        End If
        Me.tablerel_ImpressaoCarneFinanciamento = CType(MyBase.Tables("rel_ImpressaoCarneFinanciamento"),rel_ImpressaoCarneFinanciamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ImpressaoCarneFinanciamento) Is Nothing) Then
                Me.tablerel_ImpressaoCarneFinanciamento.InitVars
            End If
        End If
        Me.tablerel_VenLitragemPor = CType(MyBase.Tables("rel_VenLitragemPor"),rel_VenLitragemPorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenLitragemPor) Is Nothing) Then
                Me.tablerel_VenLitragemPor.InitVars
            End If
        End If
        Me.tablerel_VenAnaliseVendasReposicaoEstoque = CType(MyBase.Tables("rel_VenAnaliseVendasReposicaoEstoque"),rel_VenAnaliseVendasReposicaoEstoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_VenAnaliseVendasReposicaoEstoque) Is Nothing) Then
                Me.tablerel_VenAnaliseVendasReposicaoEstoque.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "wsDsVendas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/wsDsVendas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerel_Pedidos = New rel_PedidosDataTable()
        MyBase.Tables.Add(Me.tablerel_Pedidos)
        Me.tablerel_ResumoProdutos = New rel_ResumoProdutosDataTable()
        MyBase.Tables.Add(Me.tablerel_ResumoProdutos)
        Me.tablerel_VenRepresentante = New rel_VenRepresentanteDataTable()
        MyBase.Tables.Add(Me.tablerel_VenRepresentante)
        Me.tablerel_VenProdutosControlados = New rel_VenProdutosControladosDataTable()
        MyBase.Tables.Add(Me.tablerel_VenProdutosControlados)
        Me.tablerel_VenProdutos = New rel_VenProdutosDataTable()
        MyBase.Tables.Add(Me.tablerel_VenProdutos)
        Me.tablerel_VenCliente = New rel_VenClienteDataTable()
        MyBase.Tables.Add(Me.tablerel_VenCliente)
        Me.tablerel_VenFreteAnalitico = New rel_VenFreteAnaliticoDataTable()
        MyBase.Tables.Add(Me.tablerel_VenFreteAnalitico)
        Me.tablerel_VenValesFuncionarios = New rel_VenValesFuncionariosDataTable()
        MyBase.Tables.Add(Me.tablerel_VenValesFuncionarios)
        Me.tablerel_VenPorDia = New rel_VenPorDiaDataTable()
        MyBase.Tables.Add(Me.tablerel_VenPorDia)
        Me.tablerel_VenProdutoCli = New rel_VenProdutoCliDataTable()
        MyBase.Tables.Add(Me.tablerel_VenProdutoCli)
        Me.tablerlVendas = New rlVendasDataTable()
        MyBase.Tables.Add(Me.tablerlVendas)
        Me.tablerel_VenDiario = New rel_VenDiarioDataTable()
        MyBase.Tables.Add(Me.tablerel_VenDiario)
        Me.tablerel_VenVale = New rel_VenValeDataTable()
        MyBase.Tables.Add(Me.tablerel_VenVale)
        Me.tablerel_VendasPor = New rel_VendasPorDataTable()
        MyBase.Tables.Add(Me.tablerel_VendasPor)
        Me.tablerel_VenApuracaoComissao = New rel_VenApuracaoComissaoDataTable()
        MyBase.Tables.Add(Me.tablerel_VenApuracaoComissao)
        Me.tablerel_VenAbastecimento = New rel_VenAbastecimentoDataTable()
        MyBase.Tables.Add(Me.tablerel_VenAbastecimento)
        Me.tablerel_VenPremiacaoIndicante = New rel_VenPremiacaoIndicanteDataTable()
        MyBase.Tables.Add(Me.tablerel_VenPremiacaoIndicante)
        Me.tablerel_DescontosConcedidos = New rel_DescontosConcedidosDataTable()
        MyBase.Tables.Add(Me.tablerel_DescontosConcedidos)
        Me.tablerel_VenPedidosEmitidosP = New rel_VenPedidosEmitidosPDataTable()
        MyBase.Tables.Add(Me.tablerel_VenPedidosEmitidosP)
        Me.tablerel_VenPedidosEmitidosD = New rel_VenPedidosEmitidosDDataTable()
        MyBase.Tables.Add(Me.tablerel_VenPedidosEmitidosD)
        Me.tablerel_DocumentosGerados = New rel_DocumentosGeradosDataTable()
        MyBase.Tables.Add(Me.tablerel_DocumentosGerados)
        Me.tablerel_VenOpeCanceladas = New rel_VenOpeCanceladasDataTable()
        MyBase.Tables.Add(Me.tablerel_VenOpeCanceladas)
        Me.tablerel_VenDevolucao = New rel_VenDevolucaoDataTable()
        MyBase.Tables.Add(Me.tablerel_VenDevolucao)
        Me.tablerelImpPed = New relImpPedDataTable()
        MyBase.Tables.Add(Me.tablerelImpPed)
        Me.tablere_VenClientesMensalProduto = New re_VenClientesMensalProdutoDataTable()
        MyBase.Tables.Add(Me.tablere_VenClientesMensalProduto)
        Me.tablerel_ApuracaoComissao = New rel_ApuracaoComissaoDataTable()
        MyBase.Tables.Add(Me.tablerel_ApuracaoComissao)
        Me.tablerel_ApuracaoComissao_Produtos = New rel_ApuracaoComissao_ProdutosDataTable()
        MyBase.Tables.Add(Me.tablerel_ApuracaoComissao_Produtos)
        Me.tablerel_ApuracaoComissao_Representantes = New rel_ApuracaoComissao_RepresentantesDataTable()
        MyBase.Tables.Add(Me.tablerel_ApuracaoComissao_Representantes)
        Me.tablerel_ApuracaoComissao_Operacoes = New rel_ApuracaoComissao_OperacoesDataTable()
        MyBase.Tables.Add(Me.tablerel_ApuracaoComissao_Operacoes)
        Me.tablerel_AbastecimentoVendas = New rel_AbastecimentoVendasDataTable()
        MyBase.Tables.Add(Me.tablerel_AbastecimentoVendas)
        Me.tablerel_ComSinteseComercial = New rel_ComSinteseComercialDataTable()
        MyBase.Tables.Add(Me.tablerel_ComSinteseComercial)
        Me.tablerel_ImpressaoNegativoCompras = New rel_ImpressaoNegativoComprasDataTable()
        MyBase.Tables.Add(Me.tablerel_ImpressaoNegativoCompras)
        Me.tablerelImpPedCabecario = New relImpPedCabecarioDataTable()
        MyBase.Tables.Add(Me.tablerelImpPedCabecario)
        Me.tablerelImpPedCliente = New relImpPedClienteDataTable()
        MyBase.Tables.Add(Me.tablerelImpPedCliente)
        Me.tablerelImpPedDadosComplementares = New relImpPedDadosComplementaresDataTable()
        MyBase.Tables.Add(Me.tablerelImpPedDadosComplementares)
        Me.tablerelImpPedTotais = New relImpPedTotaisDataTable()
        MyBase.Tables.Add(Me.tablerelImpPedTotais)
        Me.tablerelImpPedParameters = New relImpPedParametersDataTable()
        MyBase.Tables.Add(Me.tablerelImpPedParameters)
        Me.tablerel_ImpressaoNegativoComprasParameters = New rel_ImpressaoNegativoComprasParametersDataTable()
        MyBase.Tables.Add(Me.tablerel_ImpressaoNegativoComprasParameters)
        Me.tablerel_CysaniaDescontoMatriculas = New rel_CysaniaDescontoMatriculasDataTable()
        MyBase.Tables.Add(Me.tablerel_CysaniaDescontoMatriculas)
        Me.tablerel_VenFreteSintetico = New rel_VenFreteSinteticoDataTable()
        MyBase.Tables.Add(Me.tablerel_VenFreteSintetico)
        Me.tablereL_VenVeiculosAtendidos = New reL_VenVeiculosAtendidosDataTable()
        MyBase.Tables.Add(Me.tablereL_VenVeiculosAtendidos)
        Me.tablerel_ParceirosIndicantes = New rel_ParceirosIndicantesDataTable()
        MyBase.Tables.Add(Me.tablerel_ParceirosIndicantes)
        Me.tablerel_VenLotesVencimentos = New rel_VenLotesVencimentosDataTable()
        MyBase.Tables.Add(Me.tablerel_VenLotesVencimentos)
        Me.tablerel_ImpressaoCarneFinanciamento = New rel_ImpressaoCarneFinanciamentoDataTable()
        MyBase.Tables.Add(Me.tablerel_ImpressaoCarneFinanciamento)
        Me.tablerel_VenLitragemPor = New rel_VenLitragemPorDataTable()
        MyBase.Tables.Add(Me.tablerel_VenLitragemPor)
        Me.tablerel_VenAnaliseVendasReposicaoEstoque = New rel_VenAnaliseVendasReposicaoEstoqueDataTable()
        MyBase.Tables.Add(Me.tablerel_VenAnaliseVendasReposicaoEstoque)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_Pedidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_ResumoProdutos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenRepresentante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenProdutosControlados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenProdutos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenFreteAnalitico() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenValesFuncionarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenPorDia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenProdutoCli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerlVendas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenDiario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenVale() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VendasPor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenApuracaoComissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenAbastecimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenPremiacaoIndicante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_DescontosConcedidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenPedidosEmitidosP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenPedidosEmitidosD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_DocumentosGerados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenOpeCanceladas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_VenDevolucao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerelImpPed() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializere_VenClientesMensalProduto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_ApuracaoComissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_ApuracaoComissao_Produtos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_ApuracaoComissao_Representantes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_ApuracaoComissao_Operacoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_AbastecimentoVendas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_ComSinteseComercial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerel_ImpressaoNegativoCompras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerelImpPedCabecario() As Boolean
        Return false
    End Function
    
End Class
