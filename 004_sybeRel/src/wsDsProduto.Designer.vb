Option Strict Off
Option Explicit On

Partial Public Class wsDsProduto
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub  ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("rel_ProDiferencasAuditoria")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProDiferencasAuditoriaDataTable(ds.Tables("rel_ProDiferencasAuditoria")))
            End If
            If (Not (ds.Tables("rel_ProEncalhados")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProEncalhadosDataTable(ds.Tables("rel_ProEncalhados")))
            End If
            If (Not (ds.Tables("rel_ProEstoqueLojas")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProEstoqueLojasDataTable(ds.Tables("rel_ProEstoqueLojas")))
            End If
            If (Not (ds.Tables("rel_ProEstoqueMinimoMaximo")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProEstoqueMinimoMaximoDataTable(ds.Tables("rel_ProEstoqueMinimoMaximo")))
            End If
            If (Not (ds.Tables("rel_ProPosicaoAbastecimento")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProPosicaoAbastecimentoDataTable(ds.Tables("rel_ProPosicaoAbastecimento")))
            End If
            If (Not (ds.Tables("rel_ProECommerce")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProECommerceDataTable(ds.Tables("rel_ProECommerce")))
            End If
            If (Not (ds.Tables("rel_ProValorizacaoEstoque")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProValorizacaoEstoqueDataTable(ds.Tables("rel_ProValorizacaoEstoque")))
            End If
            If (Not (ds.Tables("rel_ProFaltantes")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProFaltantesDataTable(ds.Tables("rel_ProFaltantes")))
            End If
            If (Not (ds.Tables("rel_ProAuditoria")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProAuditoriaDataTable(ds.Tables("rel_ProAuditoria")))
            End If
            If (Not (ds.Tables("rel_ProImpressaoComprovanteEstoque")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProImpressaoComprovanteEstoqueDataTable(ds.Tables("rel_ProImpressaoComprovanteEstoque")))
            End If
            If (Not (ds.Tables("rel_ProValorEstoque")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProValorEstoqueDataTable(ds.Tables("rel_ProValorEstoque")))
            End If
            If (Not (ds.Tables("rel_ProValorEstoqueTotal")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProValorEstoqueTotalDataTable(ds.Tables("rel_ProValorEstoqueTotal")))
            End If
            If (Not (ds.Tables("rel_ListaPrecosComp")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ListaPrecosCompDataTable(ds.Tables("rel_ListaPrecosComp")))
            End If
            If (Not (ds.Tables("rel_ListaPrecos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ListaPrecosDataTable(ds.Tables("rel_ListaPrecos")))
            End If
            If (Not (ds.Tables("rel_RazaoAnaliticoProdutos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_RazaoAnaliticoProdutosDataTable(ds.Tables("rel_RazaoAnaliticoProdutos")))
            End If
            If (Not (ds.Tables("rel_ImpOrdemProducao")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ImpOrdemProducaoDataTable(ds.Tables("rel_ImpOrdemProducao")))
            End If
            If (Not (ds.Tables("rel_ImpOrdemProducaoItens")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ImpOrdemProducaoItensDataTable(ds.Tables("rel_ImpOrdemProducaoItens")))
            End If
            If (Not (ds.Tables("ProTabPreco")) Is Nothing) Then
                MyBase.Tables.Add(New ProTabPrecoDataTable(ds.Tables("ProTabPreco")))
            End If
            If (Not (ds.Tables("rel_ProPosEstoques")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProPosEstoquesDataTable(ds.Tables("rel_ProPosEstoques")))
            End If
            If (Not (ds.Tables("rel_ImpProOrdemProducaoITQ")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ImpProOrdemProducaoITQDataTable(ds.Tables("rel_ImpProOrdemProducaoITQ")))
            End If
            If (Not (ds.Tables("rel_ProdutosEncalhados")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProdutosEncalhadosDataTable(ds.Tables("rel_ProdutosEncalhados")))
            End If
            If (Not (ds.Tables("rel_ImpressaoFichaTecnica")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ImpressaoFichaTecnicaDataTable(ds.Tables("rel_ImpressaoFichaTecnica")))
            End If
            If (Not (ds.Tables("rel_ProKardexProdutos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProKardexProdutosDataTable(ds.Tables("rel_ProKardexProdutos")))
            End If
            If (Not (ds.Tables("rel_ProKardexResumo")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ProKardexResumoDataTable(ds.Tables("rel_ProKardexResumo")))
            End If
            If (Not (ds.Tables("rel_EstoqueContabil")) Is Nothing) Then
                MyBase.Tables.Add(New rel_EstoqueContabilDataTable(ds.Tables("rel_EstoqueContabil")))
            End If
            If (Not (ds.Tables("rel_LotesValidadeProdutos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_LotesValidadeProdutosDataTable(ds.Tables("rel_LotesValidadeProdutos")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerel_ProDiferencasAuditoria = CType(MyBase.Tables("rel_ProDiferencasAuditoria"),rel_ProDiferencasAuditoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProDiferencasAuditoria) Is Nothing) Then
                Me.tablerel_ProDiferencasAuditoria.InitVars
            End If
        End If
        Me.tablerel_ProEncalhados = CType(MyBase.Tables("rel_ProEncalhados"),rel_ProEncalhadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProEncalhados) Is Nothing) Then
                Me.tablerel_ProEncalhados.InitVars
            End If
        End If
        Me.tablerel_ProEstoqueLojas = CType(MyBase.Tables("rel_ProEstoqueLojas"),rel_ProEstoqueLojasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProEstoqueLojas) Is Nothing) Then
                Me.tablerel_ProEstoqueLojas.InitVars
            End If
        End If
        Me.tablerel_ProEstoqueMinimoMaximo = CType(MyBase.Tables("rel_ProEstoqueMinimoMaximo"),rel_ProEstoqueMinimoMaximoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProEstoqueMinimoMaximo) Is Nothing) Then
                Me.tablerel_ProEstoqueMinimoMaximo.InitVars
            End If
        End If
        Me.tablerel_ProPosicaoAbastecimento = CType(MyBase.Tables("rel_ProPosicaoAbastecimento"),rel_ProPosicaoAbastecimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProPosicaoAbastecimento) Is Nothing) Then
                Me.tablerel_ProPosicaoAbastecimento.InitVars
            End If
        End If
        Me.tablerel_ProECommerce = CType(MyBase.Tables("rel_ProECommerce"),rel_ProECommerceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProECommerce) Is Nothing) Then
                Me.tablerel_ProECommerce.InitVars
            End If
        End If
        Me.tablerel_ProValorizacaoEstoque = CType(MyBase.Tables("rel_ProValorizacaoEstoque"),rel_ProValorizacaoEstoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProValorizacaoEstoque) Is Nothing) Then
                Me.tablerel_ProValorizacaoEstoque.InitVars
            End If
        End If
        Me.tablerel_ProFaltantes = CType(MyBase.Tables("rel_ProFaltantes"),rel_ProFaltantesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProFaltantes) Is Nothing) Then
                Me.tablerel_ProFaltantes.InitVars
            End If
        End If
        Me.tablerel_ProAuditoria = CType(MyBase.Tables("rel_ProAuditoria"),rel_ProAuditoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProAuditoria) Is Nothing) Then
                Me.tablerel_ProAuditoria.InitVars
            End If
        End If
        Me.tablerel_ProImpressaoComprovanteEstoque = CType(MyBase.Tables("rel_ProImpressaoComprovanteEstoque"),rel_ProImpressaoComprovanteEstoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProImpressaoComprovanteEstoque) Is Nothing) Then
                Me.tablerel_ProImpressaoComprovanteEstoque.InitVars
            End If
        End If
        Me.tablerel_ProValorEstoque = CType(MyBase.Tables("rel_ProValorEstoque"),rel_ProValorEstoqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProValorEstoque) Is Nothing) Then
                Me.tablerel_ProValorEstoque.InitVars
            End If
        End If
        Me.tablerel_ProValorEstoqueTotal = CType(MyBase.Tables("rel_ProValorEstoqueTotal"),rel_ProValorEstoqueTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProValorEstoqueTotal) Is Nothing) Then
                Me.tablerel_ProValorEstoqueTotal.InitVars
            End If
        End If
        Me.tablerel_ListaPrecosComp = CType(MyBase.Tables("rel_ListaPrecosComp"),rel_ListaPrecosCompDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ListaPrecosComp) Is Nothing) Then
                Me.tablerel_ListaPrecosComp.InitVars
            End If
        End If
        Me.tablerel_ListaPrecos = CType(MyBase.Tables("rel_ListaPrecos"),rel_ListaPrecosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ListaPrecos) Is Nothing) Then
                Me.tablerel_ListaPrecos.InitVars
            End If
        End If
        Me.tablerel_RazaoAnaliticoProdutos = CType(MyBase.Tables("rel_RazaoAnaliticoProdutos"),rel_RazaoAnaliticoProdutosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_RazaoAnaliticoProdutos) Is Nothing) Then
                Me.tablerel_RazaoAnaliticoProdutos.InitVars
            End If
        End If
        Me.tablerel_ImpOrdemProducao = CType(MyBase.Tables("rel_ImpOrdemProducao"),rel_ImpOrdemProducaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ImpOrdemProducao) Is Nothing) Then
                Me.tablerel_ImpOrdemProducao.InitVars
            End If
        End If
        Me.tablerel_ImpOrdemProducaoItens = CType(MyBase.Tables("rel_ImpOrdemProducaoItens"),rel_ImpOrdemProducaoItensDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ImpOrdemProducaoItens) Is Nothing) Then
                Me.tablerel_ImpOrdemProducaoItens.InitVars
            End If
        End If
        Me.tableProTabPreco = CType(MyBase.Tables("ProTabPreco"),ProTabPrecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProTabPreco) Is Nothing) Then
                Me.tableProTabPreco.InitVars
            End If
        End If
        Me.tablerel_ProPosEstoques = CType(MyBase.Tables("rel_ProPosEstoques"),rel_ProPosEstoquesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProPosEstoques) Is Nothing) Then
                Me.tablerel_ProPosEstoques.InitVars
            End If
        End If
        Me.tablerel_ImpProOrdemProducaoITQ = CType(MyBase.Tables("rel_ImpProOrdemProducaoITQ"),rel_ImpProOrdemProducaoITQDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ImpProOrdemProducaoITQ) Is Nothing) Then
                Me.tablerel_ImpProOrdemProducaoITQ.InitVars
            End If
        End If
        Me.tablerel_ProdutosEncalhados = CType(MyBase.Tables("rel_ProdutosEncalhados"),rel_ProdutosEncalhadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProdutosEncalhados) Is Nothing) Then
                Me.tablerel_ProdutosEncalhados.InitVars
            End If
        End If
        Me.tablerel_ImpressaoFichaTecnica = CType(MyBase.Tables("rel_ImpressaoFichaTecnica"),rel_ImpressaoFichaTecnicaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ImpressaoFichaTecnica) Is Nothing) Then
                Me.tablerel_ImpressaoFichaTecnica.InitVars
            End If
        End If
        Me.tablerel_ProKardexProdutos = CType(MyBase.Tables("rel_ProKardexProdutos"),rel_ProKardexProdutosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProKardexProdutos) Is Nothing) Then
                Me.tablerel_ProKardexProdutos.InitVars
            End If
        End If
        Me.tablerel_ProKardexResumo = CType(MyBase.Tables("rel_ProKardexResumo"),rel_ProKardexResumoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ProKardexResumo) Is Nothing) Then
                Me.tablerel_ProKardexResumo.InitVars
            End If
        End If
        Me.tablerel_EstoqueContabil = CType(MyBase.Tables("rel_EstoqueContabil"),rel_EstoqueContabilDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_EstoqueContabil) Is Nothing) Then
                Me.tablerel_EstoqueContabil.InitVars
            End If
        End If
        Me.tablerel_LotesValidadeProdutos = CType(MyBase.Tables("rel_LotesValidadeProdutos"),rel_LotesValidadeProdutosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_LotesValidadeProdutos) Is Nothing) Then
                Me.tablerel_LotesValidadeProdutos.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "wsDsProduto"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/wsDsProduto.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerel_ProDiferencasAuditoria = New rel_ProDiferencasAuditoriaDataTable()
        MyBase.Tables.Add(Me.tablerel_ProDiferencasAuditoria)
        Me.tablerel_ProEncalhados = New rel_ProEncalhadosDataTable()
        MyBase.Tables.Add(Me.tablerel_ProEncalhados)
        Me.tablerel_ProEstoqueLojas = New rel_ProEstoqueLojasDataTable()
        MyBase.Tables.Add(Me.tablerel_ProEstoqueLojas)
        Me.tablerel_ProEstoqueMinimoMaximo = New rel_ProEstoqueMinimoMaximoDataTable()
        MyBase.Tables.Add(Me.tablerel_ProEstoqueMinimoMaximo)
        Me.tablerel_ProPosicaoAbastecimento = New rel_ProPosicaoAbastecimentoDataTable()
        MyBase.Tables.Add(Me.tablerel_ProPosicaoAbastecimento)
        Me.tablerel_ProECommerce = New rel_ProECommerceDataTable()
        MyBase.Tables.Add(Me.tablerel_ProECommerce)
        Me.tablerel_ProValorizacaoEstoque = New rel_ProValorizacaoEstoqueDataTable()
        MyBase.Tables.Add(Me.tablerel_ProValorizacaoEstoque)
        Me.tablerel_ProFaltantes = New rel_ProFaltantesDataTable()
        MyBase.Tables.Add(Me.tablerel_ProFaltantes)
        Me.tablerel_ProAuditoria = New rel_ProAuditoriaDataTable()
        MyBase.Tables.Add(Me.tablerel_ProAuditoria)
        Me.tablerel_ProImpressaoComprovanteEstoque = New rel_ProImpressaoComprovanteEstoqueDataTable()
        MyBase.Tables.Add(Me.tablerel_ProImpressaoComprovanteEstoque)
        Me.tablerel_ProValorEstoque = New rel_ProValorEstoqueDataTable()
        MyBase.Tables.Add(Me.tablerel_ProValorEstoque)
        Me.tablerel_ProValorEstoqueTotal = New rel_ProValorEstoqueTotalDataTable()
        MyBase.Tables.Add(Me.tablerel_ProValorEstoqueTotal)
        Me.tablerel_ListaPrecosComp = New rel_ListaPrecosCompDataTable()
        MyBase.Tables.Add(Me.tablerel_ListaPrecosComp)
        Me.tablerel_ListaPrecos = New rel_ListaPrecosDataTable()
        MyBase.Tables.Add(Me.tablerel_ListaPrecos)
        Me.tablerel_RazaoAnaliticoProdutos = New rel_RazaoAnaliticoProdutosDataTable()
        MyBase.Tables.Add(Me.tablerel_RazaoAnaliticoProdutos)
        Me.tablerel_ImpOrdemProducao = New rel_ImpOrdemProducaoDataTable()
        MyBase.Tables.Add(Me.tablerel_ImpOrdemProducao)
        Me.tablerel_ImpOrdemProducaoItens = New rel_ImpOrdemProducaoItensDataTable()
        MyBase.Tables.Add(Me.tablerel_ImpOrdemProducaoItens)
        Me.tableProTabPreco = New ProTabPrecoDataTable()
        MyBase.Tables.Add(Me.tableProTabPreco)
        Me.tablerel_ProPosEstoques = New rel_ProPosEstoquesDataTable()
        MyBase.Tables.Add(Me.tablerel_ProPosEstoques)
        Me.tablerel_ImpProOrdemProducaoITQ = New rel_ImpProOrdemProducaoITQDataTable()
        MyBase.Tables.Add(Me.tablerel_ImpProOrdemProducaoITQ)
        Me.tablerel_ProdutosEncalhados = New rel_ProdutosEncalhadosDataTable()
        MyBase.Tables.Add(Me.tablerel_ProdutosEncalhados)
        Me.tablerel_ImpressaoFichaTecnica = New rel_ImpressaoFichaTecnicaDataTable()
        MyBase.Tables.Add(Me.tablerel_ImpressaoFichaTecnica)
        Me.tablerel_ProKardexProdutos = New rel_ProKardexProdutosDataTable()
        MyBase.Tables.Add(Me.tablerel_ProKardexProdutos)
        Me.tablerel_ProKardexResumo = New rel_ProKardexResumoDataTable()
        MyBase.Tables.Add(Me.tablerel_ProKardexResumo)
        Me.tablerel_EstoqueContabil = New rel_EstoqueContabilDataTable()
        MyBase.Tables.Add(Me.tablerel_EstoqueContabil)
        Me.tablerel_LotesValidadeProdutos = New rel_LotesValidadeProdutosDataTable()
        MyBase.Tables.Add(Me.tablerel_LotesValidadeProdutos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProDiferencasAuditoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProEncalhados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProEstoqueLojas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProEstoqueMinimoMaximo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProPosicaoAbastecimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProECommerce() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProValorizacaoEstoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProFaltantes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProAuditoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProImpressaoComprovanteEstoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProValorEstoque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProValorEstoqueTotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ListaPrecosComp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ListaPrecos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_RazaoAnaliticoProdutos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ImpOrdemProducao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ImpOrdemProducaoItens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProTabPreco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProPosEstoques() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ImpProOrdemProducaoITQ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProdutosEncalhados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ImpressaoFichaTecnica() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProKardexProdutos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_ProKardexResumo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_EstoqueContabil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerel_LotesValidadeProdutos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As wsDsProduto = New wsDsProduto()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
