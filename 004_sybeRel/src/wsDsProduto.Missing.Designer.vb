Option Strict Off
Option Explicit On

<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), Global.System.Xml.Serialization.XmlRootAttribute("wsDsProduto"), Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class wsDsProduto
    Private tablerel_ProDiferencasAuditoria As rel_ProDiferencasAuditoriaDataTable
    Private tablerel_ProEncalhados As rel_ProEncalhadosDataTable
    Private tablerel_ProEstoqueLojas As rel_ProEstoqueLojasDataTable
    Private tablerel_ProEstoqueMinimoMaximo As rel_ProEstoqueMinimoMaximoDataTable
    Private tablerel_ProPosicaoAbastecimento As rel_ProPosicaoAbastecimentoDataTable
    Private tablerel_ProECommerce As rel_ProECommerceDataTable
    Private tablerel_ProValorizacaoEstoque As rel_ProValorizacaoEstoqueDataTable
    Private tablerel_ProFaltantes As rel_ProFaltantesDataTable
    Private tablerel_ProAuditoria As rel_ProAuditoriaDataTable
    Private tablerel_ProImpressaoComprovanteEstoque As rel_ProImpressaoComprovanteEstoqueDataTable
    Private tablerel_ProValorEstoque As rel_ProValorEstoqueDataTable
    Private tablerel_ProValorEstoqueTotal As rel_ProValorEstoqueTotalDataTable
    Private tablerel_ListaPrecosComp As rel_ListaPrecosCompDataTable
    Private tablerel_ListaPrecos As rel_ListaPrecosDataTable
    Private tablerel_RazaoAnaliticoProdutos As rel_RazaoAnaliticoProdutosDataTable
    Private tablerel_ImpOrdemProducao As rel_ImpOrdemProducaoDataTable
    Private tablerel_ImpOrdemProducaoItens As rel_ImpOrdemProducaoItensDataTable
    Private tableProTabPreco As ProTabPrecoDataTable
    Private tablerel_ProPosEstoques As rel_ProPosEstoquesDataTable
    Private tablerel_ImpProOrdemProducaoITQ As rel_ImpProOrdemProducaoITQDataTable
    Private tablerel_ProdutosEncalhados As rel_ProdutosEncalhadosDataTable
    Private tablerel_ImpressaoFichaTecnica As rel_ImpressaoFichaTecnicaDataTable
    Private tablerel_ProKardexProdutos As rel_ProKardexProdutosDataTable
    Private tablerel_ProKardexResumo As rel_ProKardexResumoDataTable
    Private tablerel_EstoqueContabil As rel_EstoqueContabilDataTable
    Private tablerel_LotesValidadeProdutos As rel_LotesValidadeProdutosDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property rel_ProDiferencasAuditoria() As rel_ProDiferencasAuditoriaDataTable
        Get
            Return Me.tablerel_ProDiferencasAuditoria
        End Get
    End Property
    Public ReadOnly Property rel_ProEncalhados() As rel_ProEncalhadosDataTable
        Get
            Return Me.tablerel_ProEncalhados
        End Get
    End Property
    Public ReadOnly Property rel_ProEstoqueLojas() As rel_ProEstoqueLojasDataTable
        Get
            Return Me.tablerel_ProEstoqueLojas
        End Get
    End Property
    Public ReadOnly Property rel_ProEstoqueMinimoMaximo() As rel_ProEstoqueMinimoMaximoDataTable
        Get
            Return Me.tablerel_ProEstoqueMinimoMaximo
        End Get
    End Property
    Public ReadOnly Property rel_ProPosicaoAbastecimento() As rel_ProPosicaoAbastecimentoDataTable
        Get
            Return Me.tablerel_ProPosicaoAbastecimento
        End Get
    End Property
    Public ReadOnly Property rel_ProECommerce() As rel_ProECommerceDataTable
        Get
            Return Me.tablerel_ProECommerce
        End Get
    End Property
    Public ReadOnly Property rel_ProValorizacaoEstoque() As rel_ProValorizacaoEstoqueDataTable
        Get
            Return Me.tablerel_ProValorizacaoEstoque
        End Get
    End Property
    Public ReadOnly Property rel_ProFaltantes() As rel_ProFaltantesDataTable
        Get
            Return Me.tablerel_ProFaltantes
        End Get
    End Property
    Public ReadOnly Property rel_ProAuditoria() As rel_ProAuditoriaDataTable
        Get
            Return Me.tablerel_ProAuditoria
        End Get
    End Property
    Public ReadOnly Property rel_ProImpressaoComprovanteEstoque() As rel_ProImpressaoComprovanteEstoqueDataTable
        Get
            Return Me.tablerel_ProImpressaoComprovanteEstoque
        End Get
    End Property
    Public ReadOnly Property rel_ProValorEstoque() As rel_ProValorEstoqueDataTable
        Get
            Return Me.tablerel_ProValorEstoque
        End Get
    End Property
    Public ReadOnly Property rel_ProValorEstoqueTotal() As rel_ProValorEstoqueTotalDataTable
        Get
            Return Me.tablerel_ProValorEstoqueTotal
        End Get
    End Property
    Public ReadOnly Property rel_ListaPrecosComp() As rel_ListaPrecosCompDataTable
        Get
            Return Me.tablerel_ListaPrecosComp
        End Get
    End Property
    Public ReadOnly Property rel_ListaPrecos() As rel_ListaPrecosDataTable
        Get
            Return Me.tablerel_ListaPrecos
        End Get
    End Property
    Public ReadOnly Property rel_RazaoAnaliticoProdutos() As rel_RazaoAnaliticoProdutosDataTable
        Get
            Return Me.tablerel_RazaoAnaliticoProdutos
        End Get
    End Property
    Public ReadOnly Property rel_ImpOrdemProducao() As rel_ImpOrdemProducaoDataTable
        Get
            Return Me.tablerel_ImpOrdemProducao
        End Get
    End Property
    Public ReadOnly Property rel_ImpOrdemProducaoItens() As rel_ImpOrdemProducaoItensDataTable
        Get
            Return Me.tablerel_ImpOrdemProducaoItens
        End Get
    End Property
    Public ReadOnly Property ProTabPreco() As ProTabPrecoDataTable
        Get
            Return Me.tableProTabPreco
        End Get
    End Property
    Public ReadOnly Property rel_ProPosEstoques() As rel_ProPosEstoquesDataTable
        Get
            Return Me.tablerel_ProPosEstoques
        End Get
    End Property
    Public ReadOnly Property rel_ImpProOrdemProducaoITQ() As rel_ImpProOrdemProducaoITQDataTable
        Get
            Return Me.tablerel_ImpProOrdemProducaoITQ
        End Get
    End Property
    Public ReadOnly Property rel_ProdutosEncalhados() As rel_ProdutosEncalhadosDataTable
        Get
            Return Me.tablerel_ProdutosEncalhados
        End Get
    End Property
    Public ReadOnly Property rel_ImpressaoFichaTecnica() As rel_ImpressaoFichaTecnicaDataTable
        Get
            Return Me.tablerel_ImpressaoFichaTecnica
        End Get
    End Property
    Public ReadOnly Property rel_ProKardexProdutos() As rel_ProKardexProdutosDataTable
        Get
            Return Me.tablerel_ProKardexProdutos
        End Get
    End Property
    Public ReadOnly Property rel_ProKardexResumo() As rel_ProKardexResumoDataTable
        Get
            Return Me.tablerel_ProKardexResumo
        End Get
    End Property
    Public ReadOnly Property rel_EstoqueContabil() As rel_EstoqueContabilDataTable
        Get
            Return Me.tablerel_EstoqueContabil
        End Get
    End Property
    Public ReadOnly Property rel_LotesValidadeProdutos() As rel_LotesValidadeProdutosDataTable
        Get
            Return Me.tablerel_LotesValidadeProdutos
        End Get
    End Property
    Public Delegate Sub rel_ListaPrecosCompRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ListaPrecosCompRowChangeEvent)
    Public Delegate Sub rel_ListaPrecosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ListaPrecosRowChangeEvent)
    Public Delegate Sub rel_RazaoAnaliticoProdutosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_RazaoAnaliticoProdutosRowChangeEvent)
    Public Delegate Sub rel_ImpressaoFichaTecnicaRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ImpressaoFichaTecnicaRowChangeEvent)
    Public Delegate Sub rel_LotesValidadeProdutosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_LotesValidadeProdutosRowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class rel_ProDiferencasAuditoriaDataTable
        Inherits TypedTableBase(Of rel_ProDiferencasAuditoriaRow)
        Private columnCFINLJITA As DataColumn

        Private columnCFICAUITA As DataColumn

        Private columnCFIDATAUD As DataColumn

        Private columnCFICPRITA As DataColumn

        Private columnCFIPROITA As DataColumn

        Private columnCFIEMBITA As DataColumn

        Private columnCFIESTITA As DataColumn

        Private columnCFIQAPITA As DataColumn

        Private columnDIFERENCA As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProDiferencasAuditoria"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CFINLJITAColumn() As DataColumn
            Get
                Return Me.columnCFINLJITA
            End Get
        End Property

        Public ReadOnly Property CFICAUITAColumn() As DataColumn
            Get
                Return Me.columnCFICAUITA
            End Get
        End Property

        Public ReadOnly Property CFIDATAUDColumn() As DataColumn
            Get
                Return Me.columnCFIDATAUD
            End Get
        End Property

        Public ReadOnly Property CFICPRITAColumn() As DataColumn
            Get
                Return Me.columnCFICPRITA
            End Get
        End Property

        Public ReadOnly Property CFIPROITAColumn() As DataColumn
            Get
                Return Me.columnCFIPROITA
            End Get
        End Property

        Public ReadOnly Property CFIEMBITAColumn() As DataColumn
            Get
                Return Me.columnCFIEMBITA
            End Get
        End Property

        Public ReadOnly Property CFIESTITAColumn() As DataColumn
            Get
                Return Me.columnCFIESTITA
            End Get
        End Property

        Public ReadOnly Property CFIQAPITAColumn() As DataColumn
            Get
                Return Me.columnCFIQAPITA
            End Get
        End Property

        Public ReadOnly Property DIFERENCAColumn() As DataColumn
            Get
                Return Me.columnDIFERENCA
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProDiferencasAuditoriaRow
            Get
                Return CType(Me.Rows(index),rel_ProDiferencasAuditoriaRow)
            End Get
        End Property

        Public Overloads Sub Addrel_ProDiferencasAuditoriaRow(ByVal row As rel_ProDiferencasAuditoriaRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnCFINLJITA = MyBase.Columns("CFINLJITA")
            Me.columnCFICAUITA = MyBase.Columns("CFICAUITA")
            Me.columnCFIDATAUD = MyBase.Columns("CFIDATAUD")
            Me.columnCFICPRITA = MyBase.Columns("CFICPRITA")
            Me.columnCFIPROITA = MyBase.Columns("CFIPROITA")
            Me.columnCFIEMBITA = MyBase.Columns("CFIEMBITA")
            Me.columnCFIESTITA = MyBase.Columns("CFIESTITA")
            Me.columnCFIQAPITA = MyBase.Columns("CFIQAPITA")
            Me.columnDIFERENCA = MyBase.Columns("DIFERENCA")
        End Sub

        Private Sub InitClass()
            Me.columnCFINLJITA = New DataColumn("CFINLJITA", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJITA)
            Me.columnCFICAUITA = New DataColumn("CFICAUITA", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICAUITA)
            Me.columnCFIDATAUD = New DataColumn("CFIDATAUD", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATAUD)
            Me.columnCFICPRITA = New DataColumn("CFICPRITA", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPRITA)
            Me.columnCFIPROITA = New DataColumn("CFIPROITA", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITA)
            Me.columnCFIEMBITA = New DataColumn("CFIEMBITA", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITA)
            Me.columnCFIESTITA = New DataColumn("CFIESTITA", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIESTITA)
            Me.columnCFIQAPITA = New DataColumn("CFIQAPITA", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQAPITA)
            Me.columnDIFERENCA = New DataColumn("DIFERENCA", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFERENCA)
        End Sub

        Public Function Newrel_ProDiferencasAuditoriaRow() As rel_ProDiferencasAuditoriaRow
            Return CType(Me.NewRow,rel_ProDiferencasAuditoriaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProDiferencasAuditoriaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProDiferencasAuditoriaRow)
        End Function
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProEncalhadosDataTable
        Inherits TypedTableBase(Of rel_ProEncalhadosRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProEncalhados"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProEncalhadosRow
            Get
                Return CType(Me.Rows(index),rel_ProEncalhadosRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProEncalhadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProEncalhadosRow)
        End Function
    End Class

    Partial Public Class rel_ProEncalhadosRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProEstoqueLojasDataTable
        Inherits TypedTableBase(Of rel_ProEstoqueLojasRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProEstoqueLojas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProEstoqueLojasRow
            Get
                Return CType(Me.Rows(index),rel_ProEstoqueLojasRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProEstoqueLojasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProEstoqueLojasRow)
        End Function
    End Class

    Partial Public Class rel_ProEstoqueLojasRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProEstoqueMinimoMaximoDataTable
        Inherits TypedTableBase(Of rel_ProEstoqueMinimoMaximoRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProEstoqueMinimoMaximo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProEstoqueMinimoMaximoRow
            Get
                Return CType(Me.Rows(index),rel_ProEstoqueMinimoMaximoRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProEstoqueMinimoMaximoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProEstoqueMinimoMaximoRow)
        End Function
    End Class

    Partial Public Class rel_ProEstoqueMinimoMaximoRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProPosicaoAbastecimentoDataTable
        Inherits TypedTableBase(Of rel_ProPosicaoAbastecimentoRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProPosicaoAbastecimento"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProPosicaoAbastecimentoRow
            Get
                Return CType(Me.Rows(index),rel_ProPosicaoAbastecimentoRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProPosicaoAbastecimentoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProPosicaoAbastecimentoRow)
        End Function
    End Class

    Partial Public Class rel_ProPosicaoAbastecimentoRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProECommerceDataTable
        Inherits TypedTableBase(Of rel_ProECommerceRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProECommerce"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProECommerceRow
            Get
                Return CType(Me.Rows(index),rel_ProECommerceRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProECommerceRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProECommerceRow)
        End Function
    End Class

    Partial Public Class rel_ProECommerceRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProValorizacaoEstoqueDataTable
        Inherits TypedTableBase(Of rel_ProValorizacaoEstoqueRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProValorizacaoEstoque"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProValorizacaoEstoqueRow
            Get
                Return CType(Me.Rows(index),rel_ProValorizacaoEstoqueRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProValorizacaoEstoqueRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProValorizacaoEstoqueRow)
        End Function
    End Class

    Partial Public Class rel_ProValorizacaoEstoqueRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProFaltantesDataTable
        Inherits TypedTableBase(Of rel_ProFaltantesRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProFaltantes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProFaltantesRow
            Get
                Return CType(Me.Rows(index),rel_ProFaltantesRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProFaltantesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProFaltantesRow)
        End Function
    End Class

    Partial Public Class rel_ProFaltantesRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProAuditoriaDataTable
        Inherits TypedTableBase(Of rel_ProAuditoriaRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProAuditoria"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProAuditoriaRow
            Get
                Return CType(Me.Rows(index),rel_ProAuditoriaRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProAuditoriaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProAuditoriaRow)
        End Function
    End Class

    Partial Public Class rel_ProAuditoriaRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProImpressaoComprovanteEstoqueDataTable
        Inherits TypedTableBase(Of rel_ProImpressaoComprovanteEstoqueRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProImpressaoComprovanteEstoque"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProImpressaoComprovanteEstoqueRow
            Get
                Return CType(Me.Rows(index),rel_ProImpressaoComprovanteEstoqueRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProImpressaoComprovanteEstoqueRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProImpressaoComprovanteEstoqueRow)
        End Function
    End Class

    Partial Public Class rel_ProImpressaoComprovanteEstoqueRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProValorEstoqueDataTable
        Inherits TypedTableBase(Of rel_ProValorEstoqueRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProValorEstoque"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProValorEstoqueRow
            Get
                Return CType(Me.Rows(index),rel_ProValorEstoqueRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProValorEstoqueRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProValorEstoqueRow)
        End Function
    End Class

    Partial Public Class rel_ProValorEstoqueRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProValorEstoqueTotalDataTable
        Inherits TypedTableBase(Of rel_ProValorEstoqueTotalRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProValorEstoqueTotal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProValorEstoqueTotalRow
            Get
                Return CType(Me.Rows(index),rel_ProValorEstoqueTotalRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProValorEstoqueTotalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProValorEstoqueTotalRow)
        End Function
    End Class

    Partial Public Class rel_ProValorEstoqueTotalRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ListaPrecosCompDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ListaPrecosComp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ListaPrecosCompRow
            Get
                Return CType(Me.Rows(index),rel_ListaPrecosCompRow)
            End Get
        End Property

        Public Event rel_ListaPrecosCompRowChanged As rel_ListaPrecosCompRowChangeEventHandler

        Public Event rel_ListaPrecosCompRowChanging As rel_ListaPrecosCompRowChangeEventHandler

        Public Event rel_ListaPrecosCompRowDeleting As rel_ListaPrecosCompRowChangeEventHandler
    End Class

    Partial Public Class rel_ListaPrecosCompRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ListaPrecosCompRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ListaPrecosCompRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ListaPrecosCompRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ListaPrecosCompRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ListaPrecosDataTable
        Friend Sub InitVars()
            Me.columnCFICODLIS = MyBase.Columns("CFICODLIS")
            Me.columnCFIDESLIS = MyBase.Columns("CFIDESLIS")
            Me.columnCFIEMBLIS = MyBase.Columns("CFIEMBLIS")
            Me.columnCFIGRPLIS = MyBase.Columns("CFIGRPLIS")
            Me.columnCFIDESGRP = MyBase.Columns("CFIDESGRP")
            Me.columnCFIFABLIS = MyBase.Columns("CFIFABLIS")
            Me.columnCFITRILIS = MyBase.Columns("CFITRILIS")
            Me.columnCFIPCTLIS = MyBase.Columns("CFIPCTLIS")
            Me.columnCFILOCLIS = MyBase.Columns("CFILOCLIS")
            Me.columnCFIPCULIS = MyBase.Columns("CFIPCULIS")
            Me.columnDESFABCFI = MyBase.Columns("DESFABCFI")
            Me.columnCFIPRCLIS = MyBase.Columns("CFIPRCLIS")
            Me.columnCFIFATLIS = MyBase.Columns("CFIFATLIS")
            Me.columnCFILUCLIS = MyBase.Columns("CFILUCLIS")
            Me.columnFORFABLIS = MyBase.Columns("FORFABLIS")
            Me.columnDESFORLIS = MyBase.Columns("DESFORLIS")
        End Sub

        Private Sub InitClass()
            Me.columnCFICODLIS = New DataColumn("CFICODLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODLIS)
            Me.columnCFIDESLIS = New DataColumn("CFIDESLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESLIS)
            Me.columnCFIEMBLIS = New DataColumn("CFIEMBLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBLIS)
            Me.columnCFIGRPLIS = New DataColumn("CFIGRPLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIGRPLIS)
            Me.columnCFIDESGRP = New DataColumn("CFIDESGRP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESGRP)
            Me.columnCFIFABLIS = New DataColumn("CFIFABLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFABLIS)
            Me.columnCFITRILIS = New DataColumn("CFITRILIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITRILIS)
            Me.columnCFIPCTLIS = New DataColumn("CFIPCTLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPCTLIS)
            Me.columnCFILOCLIS = New DataColumn("CFILOCLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILOCLIS)
            Me.columnCFIPCULIS = New DataColumn("CFIPCULIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPCULIS)
            Me.columnDESFABCFI = New DataColumn("DESFABCFI", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDESFABCFI)
            Me.columnCFIPRCLIS = New DataColumn("CFIPRCLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCLIS)
            Me.columnCFIFATLIS = New DataColumn("CFIFATLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFATLIS)
            Me.columnCFILUCLIS = New DataColumn("CFILUCLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILUCLIS)
            Me.columnFORFABLIS = New DataColumn("FORFABLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFORFABLIS)
            Me.columnDESFORLIS = New DataColumn("DESFORLIS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDESFORLIS)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ListaPrecosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ListaPrecosRow)
        End Function
    End Class

    Partial Public Class rel_ListaPrecosRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ListaPrecosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ListaPrecosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ListaPrecosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ListaPrecosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_RazaoAnaliticoProdutosDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_RazaoAnaliticoProdutos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Partial Public Class rel_RazaoAnaliticoProdutosRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_RazaoAnaliticoProdutosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_RazaoAnaliticoProdutosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_RazaoAnaliticoProdutosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_RazaoAnaliticoProdutosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ImpOrdemProducaoDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ImpOrdemProducaoRow
            Get
                Return CType(Me.Rows(index),rel_ImpOrdemProducaoRow)
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnCFICODODP = MyBase.Columns("CFICODODP")
            Me.columnCFINLJODP = MyBase.Columns("CFINLJODP")
            Me.columnCFIDESODP = MyBase.Columns("CFIDESODP")
            Me.columnCFIPROODP = MyBase.Columns("CFIPROODP")
            Me.columnCFIQTPODP = MyBase.Columns("CFIQTPODP")
            Me.columnCFIDATODP = MyBase.Columns("CFIDATODP")
            Me.columnCFIHORODP = MyBase.Columns("CFIHORODP")
            Me.columnCFIDTIODP = MyBase.Columns("CFIDTIODP")
            Me.columnCFIHOIODP = MyBase.Columns("CFIHOIODP")
            Me.columnCFIDTFODP = MyBase.Columns("CFIDTFODP")
            Me.columnCFIHOFODP = MyBase.Columns("CFIHOFODP")
            Me.columnCFIEMBODP = MyBase.Columns("CFIEMBODP")
            Me.columnRENDIMENTO = MyBase.Columns("RENDIMENTO")
            Me.columnCFIQTDODP = MyBase.Columns("CFIQTDODP")
        End Sub

        Private Sub InitClass()
            Me.columnCFICODODP = New DataColumn("CFICODODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODODP)
            Me.columnCFINLJODP = New DataColumn("CFINLJODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJODP)
            Me.columnCFIDESODP = New DataColumn("CFIDESODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESODP)
            Me.columnCFIPROODP = New DataColumn("CFIPROODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROODP)
            Me.columnCFIQTPODP = New DataColumn("CFIQTPODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTPODP)
            Me.columnCFIDATODP = New DataColumn("CFIDATODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATODP)
            Me.columnCFIHORODP = New DataColumn("CFIHORODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIHORODP)
            Me.columnCFIDTIODP = New DataColumn("CFIDTIODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTIODP)
            Me.columnCFIHOIODP = New DataColumn("CFIHOIODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIHOIODP)
            Me.columnCFIDTFODP = New DataColumn("CFIDTFODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTFODP)
            Me.columnCFIHOFODP = New DataColumn("CFIHOFODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIHOFODP)
            Me.columnCFIEMBODP = New DataColumn("CFIEMBODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBODP)
            Me.columnRENDIMENTO = New DataColumn("RENDIMENTO", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRENDIMENTO)
            Me.columnCFIQTDODP = New DataColumn("CFIQTDODP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDODP)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ImpOrdemProducaoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ImpOrdemProducaoRow)
        End Function
    End Class

    Partial Public Class rel_ImpOrdemProducaoRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ImpOrdemProducaoItensDataTable
        Inherits TypedTableBase(Of rel_ImpOrdemProducaoItensRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ImpOrdemProducaoItens"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ImpOrdemProducaoItensRow
            Get
                Return CType(Me.Rows(index),rel_ImpOrdemProducaoItensRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ImpOrdemProducaoItensRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ImpOrdemProducaoItensRow)
        End Function
    End Class

    Partial Public Class rel_ImpOrdemProducaoItensRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class ProTabPrecoDataTable
        Inherits TypedTableBase(Of ProTabPrecoRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "ProTabPreco"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ProTabPrecoRow
            Get
                Return CType(Me.Rows(index),ProTabPrecoRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ProTabPrecoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(ProTabPrecoRow)
        End Function
    End Class

    Partial Public Class ProTabPrecoRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProPosEstoquesDataTable
        Inherits TypedTableBase(Of rel_ProPosEstoquesRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProPosEstoques"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProPosEstoquesRow
            Get
                Return CType(Me.Rows(index),rel_ProPosEstoquesRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProPosEstoquesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProPosEstoquesRow)
        End Function
    End Class

    Partial Public Class rel_ProPosEstoquesRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ImpProOrdemProducaoITQDataTable
        Inherits TypedTableBase(Of rel_ImpProOrdemProducaoITQRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ImpProOrdemProducaoITQ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ImpProOrdemProducaoITQRow
            Get
                Return CType(Me.Rows(index),rel_ImpProOrdemProducaoITQRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ImpProOrdemProducaoITQRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ImpProOrdemProducaoITQRow)
        End Function
    End Class

    Partial Public Class rel_ImpProOrdemProducaoITQRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProdutosEncalhadosDataTable
        Inherits TypedTableBase(Of rel_ProdutosEncalhadosRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProdutosEncalhados"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProdutosEncalhadosRow
            Get
                Return CType(Me.Rows(index),rel_ProdutosEncalhadosRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProdutosEncalhadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProdutosEncalhadosRow)
        End Function
    End Class

    Partial Public Class rel_ProdutosEncalhadosRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ImpressaoFichaTecnicaDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ImpressaoFichaTecnica"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ImpressaoFichaTecnicaRow
            Get
                Return CType(Me.Rows(index),rel_ImpressaoFichaTecnicaRow)
            End Get
        End Property
    End Class

    Partial Public Class rel_ImpressaoFichaTecnicaRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ImpressaoFichaTecnicaRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ImpressaoFichaTecnicaRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ImpressaoFichaTecnicaRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ImpressaoFichaTecnicaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ProKardexProdutosDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProKardexProdutosRow
            Get
                Return CType(Me.Rows(index),rel_ProKardexProdutosRow)
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnp_Entrada = MyBase.Columns("p_Entrada")
            Me.columnp_Produto = MyBase.Columns("p_Produto")
            Me.columnp_status = MyBase.Columns("p_status")
            Me.columncfiqtdacp = MyBase.Columns("cfiqtdacp")
            Me.columncfiqatacp = MyBase.Columns("cfiqatacp")
            Me.columncfiqanacp = MyBase.Columns("cfiqanacp")
            Me.columncfipcuacp = MyBase.Columns("cfipcuacp")
            Me.columnp_historico = MyBase.Columns("p_historico")
            Me.columncfipedacp = MyBase.Columns("cfipedacp")
            Me.columnp_numero_nf = MyBase.Columns("p_numero_nf")
            Me.columnp_cfop = MyBase.Columns("p_cfop")
            Me.columnp_codigo_cliente = MyBase.Columns("p_codigo_cliente")
            Me.columnp_noeits = MyBase.Columns("p_noeits")
            Me.columnp_coditn = MyBase.Columns("p_coditn")
            Me.columnp_preco_lista = MyBase.Columns("p_preco_lista")
            Me.columnp_qtde_entrada = MyBase.Columns("p_qtde_entrada")
            Me.columnp_custo_unitario_entrada = MyBase.Columns("p_custo_unitario_entrada")
            Me.columnp_custo_total_entrada = MyBase.Columns("p_custo_total_entrada")
            Me.columnp_qtde_saida = MyBase.Columns("p_qtde_saida")
            Me.columnp_custo_medio_saida = MyBase.Columns("p_custo_medio_saida")
            Me.columnp_custo_total_saida = MyBase.Columns("p_custo_total_saida")
            Me.columnp_qtde_saldo = MyBase.Columns("p_qtde_saldo")
            Me.columnp_custo_medio_saldo = MyBase.Columns("p_custo_medio_saldo")
            Me.columnp_total_saldo = MyBase.Columns("p_total_saldo")
        End Sub

        Private Sub InitClass()
            Me.columnp_Entrada = New DataColumn("p_Entrada", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_Entrada)
            Me.columnp_Produto = New DataColumn("p_Produto", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_Produto)
            Me.columnp_status = New DataColumn("p_status", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_status)
            Me.columncfiqtdacp = New DataColumn("cfiqtdacp", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfiqtdacp)
            Me.columncfiqatacp = New DataColumn("cfiqatacp", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfiqatacp)
            Me.columncfiqanacp = New DataColumn("cfiqanacp", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfiqanacp)
            Me.columncfipcuacp = New DataColumn("cfipcuacp", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfipcuacp)
            Me.columnp_historico = New DataColumn("p_historico", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_historico)
            Me.columncfipedacp = New DataColumn("cfipedacp", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfipedacp)
            Me.columnp_numero_nf = New DataColumn("p_numero_nf", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_numero_nf)
            Me.columnp_cfop = New DataColumn("p_cfop", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_cfop)
            Me.columnp_codigo_cliente = New DataColumn("p_codigo_cliente", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_codigo_cliente)
            Me.columnp_noeits = New DataColumn("p_noeits", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_noeits)
            Me.columnp_coditn = New DataColumn("p_coditn", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_coditn)
            Me.columnp_preco_lista = New DataColumn("p_preco_lista", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_preco_lista)
            Me.columnp_qtde_entrada = New DataColumn("p_qtde_entrada", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_qtde_entrada)
            Me.columnp_custo_unitario_entrada = New DataColumn("p_custo_unitario_entrada", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_custo_unitario_entrada)
            Me.columnp_custo_total_entrada = New DataColumn("p_custo_total_entrada", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_custo_total_entrada)
            Me.columnp_qtde_saida = New DataColumn("p_qtde_saida", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_qtde_saida)
            Me.columnp_custo_medio_saida = New DataColumn("p_custo_medio_saida", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_custo_medio_saida)
            Me.columnp_custo_total_saida = New DataColumn("p_custo_total_saida", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_custo_total_saida)
            Me.columnp_qtde_saldo = New DataColumn("p_qtde_saldo", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_qtde_saldo)
            Me.columnp_custo_medio_saldo = New DataColumn("p_custo_medio_saldo", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_custo_medio_saldo)
            Me.columnp_total_saldo = New DataColumn("p_total_saldo", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnp_total_saldo)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProKardexProdutosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProKardexProdutosRow)
        End Function
    End Class

    Partial Public Class rel_ProKardexProdutosRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ProKardexResumoDataTable
        Inherits TypedTableBase(Of rel_ProKardexResumoRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProKardexResumo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ProKardexResumoRow
            Get
                Return CType(Me.Rows(index),rel_ProKardexResumoRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ProKardexResumoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ProKardexResumoRow)
        End Function
    End Class

    Partial Public Class rel_ProKardexResumoRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_EstoqueContabilDataTable
        Inherits TypedTableBase(Of rel_EstoqueContabilRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_EstoqueContabil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_EstoqueContabilRow
            Get
                Return CType(Me.Rows(index),rel_EstoqueContabilRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_EstoqueContabilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_EstoqueContabilRow)
        End Function
    End Class

    Partial Public Class rel_EstoqueContabilRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_LotesValidadeProdutosDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_LotesValidadeProdutos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Partial Public Class rel_LotesValidadeProdutosRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_LotesValidadeProdutosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_LotesValidadeProdutosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_LotesValidadeProdutosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_LotesValidadeProdutosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
