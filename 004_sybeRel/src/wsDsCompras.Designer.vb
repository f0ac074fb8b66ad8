'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("wsDsCompras"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Private tablerel_ComPedidos As rel_ComPedidosDataTable
    
    Private tablerel_ComEspelhoPedido As rel_ComEspelhoPedidoDataTable
    
    Private tablerel_NotasFiscaisEntrada As rel_NotasFiscaisEntradaDataTable
    
    Private tablerel_ComEspelhoPedidoParameters As rel_ComEspelhoPedidoParametersDataTable
    
    Private tablerel_NotasFiscaisEntradaPagtos As rel_NotasFiscaisEntradaPagtosDataTable
    
    Private tablerel_NotasFiscaisEntradaItens As rel_NotasFiscaisEntradaItensDataTable
    
    Private tablerel_ComComprasPorLitragem As rel_ComComprasPorLitragemDataTable
    
    Private tablerel_ComItensSugestaoCompra As rel_ComItensSugestaoCompraDataTable
    
    Private tablerel_ComSugestaoCompra As rel_ComSugestaoCompraDataTable
    
    Private tablerel_ComNotasEntradaEspelhoParam As rel_ComNotasEntradaEspelhoParamDataTable
    
    Private tablerel_ImpComEspelhoPedidoCompra As rel_ImpComEspelhoPedidoCompraDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("rel_ComPedidos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComPedidosDataTable(ds.Tables("rel_ComPedidos")))
            End If
            If (Not (ds.Tables("rel_ComEspelhoPedido")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComEspelhoPedidoDataTable(ds.Tables("rel_ComEspelhoPedido")))
            End If
            If (Not (ds.Tables("rel_NotasFiscaisEntrada")) Is Nothing) Then
                MyBase.Tables.Add(New rel_NotasFiscaisEntradaDataTable(ds.Tables("rel_NotasFiscaisEntrada")))
            End If
            If (Not (ds.Tables("rel_ComEspelhoPedidoParameters")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComEspelhoPedidoParametersDataTable(ds.Tables("rel_ComEspelhoPedidoParameters")))
            End If
            If (Not (ds.Tables("rel_NotasFiscaisEntradaPagtos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_NotasFiscaisEntradaPagtosDataTable(ds.Tables("rel_NotasFiscaisEntradaPagtos")))
            End If
            If (Not (ds.Tables("rel_NotasFiscaisEntradaItens")) Is Nothing) Then
                MyBase.Tables.Add(New rel_NotasFiscaisEntradaItensDataTable(ds.Tables("rel_NotasFiscaisEntradaItens")))
            End If
            If (Not (ds.Tables("rel_ComComprasPorLitragem")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComComprasPorLitragemDataTable(ds.Tables("rel_ComComprasPorLitragem")))
            End If
            If (Not (ds.Tables("rel_ComItensSugestaoCompra")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComItensSugestaoCompraDataTable(ds.Tables("rel_ComItensSugestaoCompra")))
            End If
            If (Not (ds.Tables("rel_ComSugestaoCompra")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComSugestaoCompraDataTable(ds.Tables("rel_ComSugestaoCompra")))
            End If
            If (Not (ds.Tables("rel_ComNotasEntradaEspelhoParam")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComNotasEntradaEspelhoParamDataTable(ds.Tables("rel_ComNotasEntradaEspelhoParam")))
            End If
            If (Not (ds.Tables("rel_ImpComEspelhoPedidoCompra")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ImpComEspelhoPedidoCompraDataTable(ds.Tables("rel_ImpComEspelhoPedidoCompra")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ComPedidos() As rel_ComPedidosDataTable
        Get
            Return Me.tablerel_ComPedidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ComEspelhoPedido() As rel_ComEspelhoPedidoDataTable
        Get
            Return Me.tablerel_ComEspelhoPedido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_NotasFiscaisEntrada() As rel_NotasFiscaisEntradaDataTable
        Get
            Return Me.tablerel_NotasFiscaisEntrada
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ComEspelhoPedidoParameters() As rel_ComEspelhoPedidoParametersDataTable
        Get
            Return Me.tablerel_ComEspelhoPedidoParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_NotasFiscaisEntradaPagtos() As rel_NotasFiscaisEntradaPagtosDataTable
        Get
            Return Me.tablerel_NotasFiscaisEntradaPagtos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_NotasFiscaisEntradaItens() As rel_NotasFiscaisEntradaItensDataTable
        Get
            Return Me.tablerel_NotasFiscaisEntradaItens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ComComprasPorLitragem() As rel_ComComprasPorLitragemDataTable
        Get
            Return Me.tablerel_ComComprasPorLitragem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ComItensSugestaoCompra() As rel_ComItensSugestaoCompraDataTable
        Get
            Return Me.tablerel_ComItensSugestaoCompra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ComSugestaoCompra() As rel_ComSugestaoCompraDataTable
        Get
            Return Me.tablerel_ComSugestaoCompra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ComNotasEntradaEspelhoParam() As rel_ComNotasEntradaEspelhoParamDataTable
        Get
            Return Me.tablerel_ComNotasEntradaEspelhoParam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ImpComEspelhoPedidoCompra() As rel_ImpComEspelhoPedidoCompraDataTable
        Get
            Return Me.tablerel_ImpComEspelhoPedidoCompra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As wsDsCompras = CType(MyBase.Clone,wsDsCompras)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("rel_ComPedidos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComPedidosDataTable(ds.Tables("rel_ComPedidos")))
            End If
            If (Not (ds.Tables("rel_ComEspelhoPedido")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComEspelhoPedidoDataTable(ds.Tables("rel_ComEspelhoPedido")))
            End If
            If (Not (ds.Tables("rel_NotasFiscaisEntrada")) Is Nothing) Then
                MyBase.Tables.Add(New rel_NotasFiscaisEntradaDataTable(ds.Tables("rel_NotasFiscaisEntrada")))
            End If
            If (Not (ds.Tables("rel_ComEspelhoPedidoParameters")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComEspelhoPedidoParametersDataTable(ds.Tables("rel_ComEspelhoPedidoParameters")))
            End If
            If (Not (ds.Tables("rel_NotasFiscaisEntradaPagtos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_NotasFiscaisEntradaPagtosDataTable(ds.Tables("rel_NotasFiscaisEntradaPagtos")))
            End If
            If (Not (ds.Tables("rel_NotasFiscaisEntradaItens")) Is Nothing) Then
                MyBase.Tables.Add(New rel_NotasFiscaisEntradaItensDataTable(ds.Tables("rel_NotasFiscaisEntradaItens")))
            End If
            If (Not (ds.Tables("rel_ComComprasPorLitragem")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComComprasPorLitragemDataTable(ds.Tables("rel_ComComprasPorLitragem")))
            End If
            If (Not (ds.Tables("rel_ComItensSugestaoCompra")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComItensSugestaoCompraDataTable(ds.Tables("rel_ComItensSugestaoCompra")))
            End If
            If (Not (ds.Tables("rel_ComSugestaoCompra")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComSugestaoCompraDataTable(ds.Tables("rel_ComSugestaoCompra")))
            End If
            If (Not (ds.Tables("rel_ComNotasEntradaEspelhoParam")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ComNotasEntradaEspelhoParamDataTable(ds.Tables("rel_ComNotasEntradaEspelhoParam")))
            End If
            If (Not (ds.Tables("rel_ImpComEspelhoPedidoCompra")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ImpComEspelhoPedidoCompraDataTable(ds.Tables("rel_ImpComEspelhoPedidoCompra")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerel_ComPedidos = CType(MyBase.Tables("rel_ComPedidos"),rel_ComPedidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ComPedidos) Is Nothing) Then
                Me.tablerel_ComPedidos.InitVars
            End If
        End If
        Me.tablerel_ComEspelhoPedido = CType(MyBase.Tables("rel_ComEspelhoPedido"),rel_ComEspelhoPedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ComEspelhoPedido) Is Nothing) Then
                Me.tablerel_ComEspelhoPedido.InitVars
            End If
        End If
        Me.tablerel_NotasFiscaisEntrada = CType(MyBase.Tables("rel_NotasFiscaisEntrada"),rel_NotasFiscaisEntradaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_NotasFiscaisEntrada) Is Nothing) Then
                Me.tablerel_NotasFiscaisEntrada.InitVars
            End If
        End If
        Me.tablerel_ComEspelhoPedidoParameters = CType(MyBase.Tables("rel_ComEspelhoPedidoParameters"),rel_ComEspelhoPedidoParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ComEspelhoPedidoParameters) Is Nothing) Then
                Me.tablerel_ComEspelhoPedidoParameters.InitVars
            End If
        End If
        Me.tablerel_NotasFiscaisEntradaPagtos = CType(MyBase.Tables("rel_NotasFiscaisEntradaPagtos"),rel_NotasFiscaisEntradaPagtosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_NotasFiscaisEntradaPagtos) Is Nothing) Then
                Me.tablerel_NotasFiscaisEntradaPagtos.InitVars
            End If
        End If
        Me.tablerel_NotasFiscaisEntradaItens = CType(MyBase.Tables("rel_NotasFiscaisEntradaItens"),rel_NotasFiscaisEntradaItensDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_NotasFiscaisEntradaItens) Is Nothing) Then
                Me.tablerel_NotasFiscaisEntradaItens.InitVars
            End If
        End If
        Me.tablerel_ComComprasPorLitragem = CType(MyBase.Tables("rel_ComComprasPorLitragem"),rel_ComComprasPorLitragemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ComComprasPorLitragem) Is Nothing) Then
                Me.tablerel_ComComprasPorLitragem.InitVars
            End If
        End If
        Me.tablerel_ComItensSugestaoCompra = CType(MyBase.Tables("rel_ComItensSugestaoCompra"),rel_ComItensSugestaoCompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ComItensSugestaoCompra) Is Nothing) Then
                Me.tablerel_ComItensSugestaoCompra.InitVars
            End If
        End If
        Me.tablerel_ComSugestaoCompra = CType(MyBase.Tables("rel_ComSugestaoCompra"),rel_ComSugestaoCompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ComSugestaoCompra) Is Nothing) Then
                Me.tablerel_ComSugestaoCompra.InitVars
            End If
        End If
        Me.tablerel_ComNotasEntradaEspelhoParam = CType(MyBase.Tables("rel_ComNotasEntradaEspelhoParam"),rel_ComNotasEntradaEspelhoParamDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ComNotasEntradaEspelhoParam) Is Nothing) Then
                Me.tablerel_ComNotasEntradaEspelhoParam.InitVars
            End If
        End If
        Me.tablerel_ImpComEspelhoPedidoCompra = CType(MyBase.Tables("rel_ImpComEspelhoPedidoCompra"),rel_ImpComEspelhoPedidoCompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerel_ImpComEspelhoPedidoCompra) Is Nothing) Then
                Me.tablerel_ImpComEspelhoPedidoCompra.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "wsDsCompras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/wsDsCompras.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerel_ComPedidos = New rel_ComPedidosDataTable()
        MyBase.Tables.Add(Me.tablerel_ComPedidos)
        Me.tablerel_ComEspelhoPedido = New rel_ComEspelhoPedidoDataTable()
        MyBase.Tables.Add(Me.tablerel_ComEspelhoPedido)
        Me.tablerel_NotasFiscaisEntrada = New rel_NotasFiscaisEntradaDataTable()
        MyBase.Tables.Add(Me.tablerel_NotasFiscaisEntrada)
        Me.tablerel_ComEspelhoPedidoParameters = New rel_ComEspelhoPedidoParametersDataTable()
        MyBase.Tables.Add(Me.tablerel_ComEspelhoPedidoParameters)
        Me.tablerel_NotasFiscaisEntradaPagtos = New rel_NotasFiscaisEntradaPagtosDataTable()
        MyBase.Tables.Add(Me.tablerel_NotasFiscaisEntradaPagtos)
        Me.tablerel_NotasFiscaisEntradaItens = New rel_NotasFiscaisEntradaItensDataTable()
        MyBase.Tables.Add(Me.tablerel_NotasFiscaisEntradaItens)
        Me.tablerel_ComComprasPorLitragem = New rel_ComComprasPorLitragemDataTable()
        MyBase.Tables.Add(Me.tablerel_ComComprasPorLitragem)
        Me.tablerel_ComItensSugestaoCompra = New rel_ComItensSugestaoCompraDataTable()
        MyBase.Tables.Add(Me.tablerel_ComItensSugestaoCompra)
        Me.tablerel_ComSugestaoCompra = New rel_ComSugestaoCompraDataTable()
        MyBase.Tables.Add(Me.tablerel_ComSugestaoCompra)
        Me.tablerel_ComNotasEntradaEspelhoParam = New rel_ComNotasEntradaEspelhoParamDataTable()
        MyBase.Tables.Add(Me.tablerel_ComNotasEntradaEspelhoParam)
        Me.tablerel_ImpComEspelhoPedidoCompra = New rel_ImpComEspelhoPedidoCompraDataTable()
        MyBase.Tables.Add(Me.tablerel_ImpComEspelhoPedidoCompra)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ComPedidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ComEspelhoPedido() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_NotasFiscaisEntrada() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ComEspelhoPedidoParameters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_NotasFiscaisEntradaPagtos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_NotasFiscaisEntradaItens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ComComprasPorLitragem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ComItensSugestaoCompra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ComSugestaoCompra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ComNotasEntradaEspelhoParam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ImpComEspelhoPedidoCompra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
