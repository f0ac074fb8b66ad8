Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class relImpPedClienteDataTable
        Inherits Global.System.Data.TypedTableBase(Of relImpPedClienteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cCliRamoAtividadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncCliRamoAtividade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lCliContatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlCliContato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As relImpPedClienteRow
            Get
                Return CType(Me.Rows(index),relImpPedClienteRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedClienteRowChanging As relImpPedClienteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedClienteRowChanged As relImpPedClienteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedClienteRowDeleting As relImpPedClienteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedClienteRowDeleted As relImpPedClienteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddrelImpPedClienteRow(ByVal row As relImpPedClienteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddrelImpPedClienteRow( _
                    ByVal lCliente As String,  _
                    ByVal lCliNome As String,  _
                    ByVal lCliEndereco As String,  _
                    ByVal lCliBairro As String,  _
                    ByVal lCliCidade As String,  _
                    ByVal lCliEstado As String,  _
                    ByVal lCliCep As String,  _
                    ByVal lCliFone As String,  _
                    ByVal lCliFax As String,  _
                    ByVal lCliCgc As String,  _
                    ByVal lCliIne As String,  _
                    ByVal lCliPessoa As String,  _
                    ByVal lCliNomeEndereco As String,  _
                    ByVal lCliPlaca As String,  _
                    ByVal lCliVeiculo As String,  _
                    ByVal Rg As String,  _
                    ByVal cCliDadosCompletos As String,  _
                    ByVal cCliRamoAtividade As String,  _
                    ByVal lCliContato As String) As relImpPedClienteRow
            Dim rowrelImpPedClienteRow As relImpPedClienteRow = CType(Me.NewRow,relImpPedClienteRow)
            Dim columnValuesArray() As Object = New Object() {lCliente, lCliNome, lCliEndereco, lCliBairro, lCliCidade, lCliEstado, lCliCep, lCliFone, lCliFax, lCliCgc, lCliIne, lCliPessoa, lCliNomeEndereco, lCliPlaca, lCliVeiculo, Rg, cCliDadosCompletos, cCliRamoAtividade, lCliContato}
            rowrelImpPedClienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrelImpPedClienteRow)
            Return rowrelImpPedClienteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As relImpPedClienteDataTable = CType(MyBase.Clone,relImpPedClienteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New relImpPedClienteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnlCliente = MyBase.Columns("lCliente")
            Me.columnlCliNome = MyBase.Columns("lCliNome")
            Me.columnlCliEndereco = MyBase.Columns("lCliEndereco")
            Me.columnlCliBairro = MyBase.Columns("lCliBairro")
            Me.columnlCliCidade = MyBase.Columns("lCliCidade")
            Me.columnlCliEstado = MyBase.Columns("lCliEstado")
            Me.columnlCliCep = MyBase.Columns("lCliCep")
            Me.columnlCliFone = MyBase.Columns("lCliFone")
            Me.columnlCliFax = MyBase.Columns("lCliFax")
            Me.columnlCliCgc = MyBase.Columns("lCliCgc")
            Me.columnlCliIne = MyBase.Columns("lCliIne")
            Me.columnlCliPessoa = MyBase.Columns("lCliPessoa")
            Me.columnlCliNomeEndereco = MyBase.Columns("lCliNomeEndereco")
            Me.columnlCliPlaca = MyBase.Columns("lCliPlaca")
            Me.columnlCliVeiculo = MyBase.Columns("lCliVeiculo")
            Me.columnRg = MyBase.Columns("Rg")
            Me.columncCliDadosCompletos = MyBase.Columns("cCliDadosCompletos")
            Me.columncCliRamoAtividade = MyBase.Columns("cCliRamoAtividade")
            Me.columnlCliContato = MyBase.Columns("lCliContato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnlCliente = New Global.System.Data.DataColumn("lCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliente)
            Me.columnlCliNome = New Global.System.Data.DataColumn("lCliNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliNome)
            Me.columnlCliEndereco = New Global.System.Data.DataColumn("lCliEndereco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliEndereco)
            Me.columnlCliBairro = New Global.System.Data.DataColumn("lCliBairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliBairro)
            Me.columnlCliCidade = New Global.System.Data.DataColumn("lCliCidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliCidade)
            Me.columnlCliEstado = New Global.System.Data.DataColumn("lCliEstado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliEstado)
            Me.columnlCliCep = New Global.System.Data.DataColumn("lCliCep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliCep)
            Me.columnlCliFone = New Global.System.Data.DataColumn("lCliFone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliFone)
            Me.columnlCliFax = New Global.System.Data.DataColumn("lCliFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliFax)
            Me.columnlCliCgc = New Global.System.Data.DataColumn("lCliCgc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliCgc)
            Me.columnlCliIne = New Global.System.Data.DataColumn("lCliIne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliIne)
            Me.columnlCliPessoa = New Global.System.Data.DataColumn("lCliPessoa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliPessoa)
            Me.columnlCliNomeEndereco = New Global.System.Data.DataColumn("lCliNomeEndereco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliNomeEndereco)
            Me.columnlCliPlaca = New Global.System.Data.DataColumn("lCliPlaca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliPlaca)
            Me.columnlCliVeiculo = New Global.System.Data.DataColumn("lCliVeiculo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliVeiculo)
            Me.columnRg = New Global.System.Data.DataColumn("Rg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRg)
            Me.columncCliDadosCompletos = New Global.System.Data.DataColumn("cCliDadosCompletos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncCliDadosCompletos)
            Me.columncCliRamoAtividade = New Global.System.Data.DataColumn("cCliRamoAtividade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncCliRamoAtividade)
            Me.columnlCliContato = New Global.System.Data.DataColumn("lCliContato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCliContato)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewrelImpPedClienteRow() As relImpPedClienteRow
            Return CType(Me.NewRow,relImpPedClienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New relImpPedClienteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(relImpPedClienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.relImpPedClienteRowChangedEvent) Is Nothing) Then
                RaiseEvent relImpPedClienteRowChanged(Me, New relImpPedClienteRowChangeEvent(CType(e.Row,relImpPedClienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.relImpPedClienteRowChangingEvent) Is Nothing) Then
                RaiseEvent relImpPedClienteRowChanging(Me, New relImpPedClienteRowChangeEvent(CType(e.Row,relImpPedClienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.relImpPedClienteRowDeletedEvent) Is Nothing) Then
                RaiseEvent relImpPedClienteRowDeleted(Me, New relImpPedClienteRowChangeEvent(CType(e.Row,relImpPedClienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.relImpPedClienteRowDeletingEvent) Is Nothing) Then
                RaiseEvent relImpPedClienteRowDeleting(Me, New relImpPedClienteRowChangeEvent(CType(e.Row,relImpPedClienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoverelImpPedClienteRow(ByVal row As relImpPedClienteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As wsDsVendas = New wsDsVendas()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "relImpPedClienteDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class relImpPedDadosComplementaresDataTable
        Inherits Global.System.Data.TypedTableBase(Of relImpPedDadosComplementaresRow)
        
        Private columnlChequeDatas As Global.System.Data.DataColumn
        
        Private columnlDescParc As Global.System.Data.DataColumn
        
        Private columnlFormaRecebmento As Global.System.Data.DataColumn
        
        Private columnlCondPagamento As Global.System.Data.DataColumn
        
        Private columnlRepresentante As Global.System.Data.DataColumn
        
        Private columnlRepresentanteFone As Global.System.Data.DataColumn
        
        Private columnlRepresentanteEmail As Global.System.Data.DataColumn
        
        Private columnlTransportadora As Global.System.Data.DataColumn
        
        Private columnlDiasChequePre As Global.System.Data.DataColumn
        
        Private columnlParcelasPagto As Global.System.Data.DataColumn
        
        Private columnlPedidoEntrega As Global.System.Data.DataColumn
        
        Private columnlPagamentoCodigo As Global.System.Data.DataColumn
        
        Private columnlCartaoDesCpg As Global.System.Data.DataColumn
        
        Private columnlVencimentos As Global.System.Data.DataColumn
        
        Private columnlCodTra As Global.System.Data.DataColumn
        
        Private columnlTraEnd As Global.System.Data.DataColumn
        
        Private columnlCodPet As Global.System.Data.DataColumn
        
        Private columnlPetPriori As Global.System.Data.DataColumn
        
        Private columnlPetDataEntrega As Global.System.Data.DataColumn
        
        Private columnlPetHor As Global.System.Data.DataColumn
        
        Private columnlDepositoRetirada As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "relImpPedDadosComplementares"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lChequeDatasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlChequeDatas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lDescParcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlDescParc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lFormaRecebmentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlFormaRecebmento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lCondPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlCondPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lRepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlRepresentante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lRepresentanteFoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlRepresentanteFone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lRepresentanteEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlRepresentanteEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lTransportadoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlTransportadora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lDiasChequePreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlDiasChequePre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lParcelasPagtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlParcelasPagto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lPedidoEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlPedidoEntrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lPagamentoCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlPagamentoCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lCartaoDesCpgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlCartaoDesCpg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lVencimentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlVencimentos
            End Get
        End Property
        
    End Class
    
End Class
