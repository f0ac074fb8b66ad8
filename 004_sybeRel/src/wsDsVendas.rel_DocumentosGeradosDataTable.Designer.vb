Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenPedidosEmitidosDDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenPedidosEmitidosDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rel_VenPedidosEmitidosDRowChanged(Me, New rel_VenPedidosEmitidosDRowChangeEvent(CType(e.Row,rel_VenPedidosEmitidosDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_VenPedidosEmitidosDRowChanging(Me, New rel_VenPedidosEmitidosDRowChangeEvent(CType(e.Row,rel_VenPedidosEmitidosDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rel_VenPedidosEmitidosDRowDeleted(Me, New rel_VenPedidosEmitidosDRowChangeEvent(CType(e.Row,rel_VenPedidosEmitidosDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rel_VenPedidosEmitidosDRowDeleting(Me, New rel_VenPedidosEmitidosDRowChangeEvent(CType(e.Row,rel_VenPedidosEmitidosDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_VenPedidosEmitidosDRow(ByVal row As rel_VenPedidosEmitidosDRow)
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
            attribute2.FixedValue = "rel_VenPedidosEmitidosDDataTable"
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
    Partial Public Class rel_DocumentosGeradosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_DocumentosGeradosRow)
        
        Private columnOPERACAO As Global.System.Data.DataColumn
        
        Private columnTIPO_OPERACAO As Global.System.Data.DataColumn
        
        Private columnCODIGO_OPERACAO As Global.System.Data.DataColumn
        
        Private columnDATA_OPERACAO As Global.System.Data.DataColumn
        
        Private columnCODIGO_CLIENTE As Global.System.Data.DataColumn
        
        Private columnCLIENTE As Global.System.Data.DataColumn
        
        Private columnVALOR_VENDA As Global.System.Data.DataColumn
        
        Private columnFORMA_PAGTO As Global.System.Data.DataColumn
        
        Private columnDATA_VENC As Global.System.Data.DataColumn
        
        Private columnINFO_DOCUMENTO As Global.System.Data.DataColumn
        
        Private columnVALOR_PARCIAL As Global.System.Data.DataColumn
        
        Private columnVALOR_DOCUMENTO As Global.System.Data.DataColumn
        
        Private columnLOJA_OPERACAO As Global.System.Data.DataColumn
        
        Private columnTIPCOD_OPERACAO As Global.System.Data.DataColumn
        
        Private columnGROUP_COLOR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_DocumentosGerados"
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
        Public ReadOnly Property OPERACAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPERACAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIPO_OPERACAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_OPERACAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CODIGO_OPERACAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO_OPERACAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_OPERACAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_OPERACAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CODIGO_CLIENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO_CLIENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLIENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALOR_VENDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR_VENDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FORMA_PAGTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMA_PAGTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_VENCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_VENC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INFO_DOCUMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINFO_DOCUMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALOR_PARCIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR_PARCIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALOR_DOCUMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR_DOCUMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOJA_OPERACAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJA_OPERACAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIPCOD_OPERACAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPCOD_OPERACAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GROUP_COLORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGROUP_COLOR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_DocumentosGeradosRow
            Get
                Return CType(Me.Rows(index),rel_DocumentosGeradosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_DocumentosGeradosRowChanging As rel_DocumentosGeradosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_DocumentosGeradosRowChanged As rel_DocumentosGeradosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_DocumentosGeradosRowDeleting As rel_DocumentosGeradosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_DocumentosGeradosRowDeleted As rel_DocumentosGeradosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_DocumentosGeradosRow(ByVal row As rel_DocumentosGeradosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_DocumentosGeradosRow(ByVal OPERACAO As String, ByVal TIPO_OPERACAO As String, ByVal CODIGO_OPERACAO As String, ByVal DATA_OPERACAO As String, ByVal CODIGO_CLIENTE As String, ByVal CLIENTE As String, ByVal VALOR_VENDA As Decimal, ByVal FORMA_PAGTO As String, ByVal DATA_VENC As Date, ByVal INFO_DOCUMENTO As String, ByVal VALOR_PARCIAL As Decimal, ByVal VALOR_DOCUMENTO As Decimal, ByVal LOJA_OPERACAO As String, ByVal TIPCOD_OPERACAO As String, ByVal GROUP_COLOR As Integer) As rel_DocumentosGeradosRow
            Dim rowrel_DocumentosGeradosRow As rel_DocumentosGeradosRow = CType(Me.NewRow,rel_DocumentosGeradosRow)
            Dim columnValuesArray() As Object = New Object() {OPERACAO, TIPO_OPERACAO, CODIGO_OPERACAO, DATA_OPERACAO, CODIGO_CLIENTE, CLIENTE, VALOR_VENDA, FORMA_PAGTO, DATA_VENC, INFO_DOCUMENTO, VALOR_PARCIAL, VALOR_DOCUMENTO, LOJA_OPERACAO, TIPCOD_OPERACAO, GROUP_COLOR}
            rowrel_DocumentosGeradosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_DocumentosGeradosRow)
            Return rowrel_DocumentosGeradosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_DocumentosGeradosDataTable = CType(MyBase.Clone,rel_DocumentosGeradosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_DocumentosGeradosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOPERACAO = MyBase.Columns("OPERACAO")
            Me.columnTIPO_OPERACAO = MyBase.Columns("TIPO_OPERACAO")
            Me.columnCODIGO_OPERACAO = MyBase.Columns("CODIGO_OPERACAO")
            Me.columnDATA_OPERACAO = MyBase.Columns("DATA_OPERACAO")
            Me.columnCODIGO_CLIENTE = MyBase.Columns("CODIGO_CLIENTE")
            Me.columnCLIENTE = MyBase.Columns("CLIENTE")
            Me.columnVALOR_VENDA = MyBase.Columns("VALOR_VENDA")
            Me.columnFORMA_PAGTO = MyBase.Columns("FORMA_PAGTO")
            Me.columnDATA_VENC = MyBase.Columns("DATA_VENC")
            Me.columnINFO_DOCUMENTO = MyBase.Columns("INFO_DOCUMENTO")
            Me.columnVALOR_PARCIAL = MyBase.Columns("VALOR_PARCIAL")
            Me.columnVALOR_DOCUMENTO = MyBase.Columns("VALOR_DOCUMENTO")
            Me.columnLOJA_OPERACAO = MyBase.Columns("LOJA_OPERACAO")
            Me.columnTIPCOD_OPERACAO = MyBase.Columns("TIPCOD_OPERACAO")
            Me.columnGROUP_COLOR = MyBase.Columns("GROUP_COLOR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOPERACAO = New Global.System.Data.DataColumn("OPERACAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPERACAO)
            Me.columnTIPO_OPERACAO = New Global.System.Data.DataColumn("TIPO_OPERACAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_OPERACAO)
            Me.columnCODIGO_OPERACAO = New Global.System.Data.DataColumn("CODIGO_OPERACAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO_OPERACAO)
            Me.columnDATA_OPERACAO = New Global.System.Data.DataColumn("DATA_OPERACAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_OPERACAO)
            Me.columnCODIGO_CLIENTE = New Global.System.Data.DataColumn("CODIGO_CLIENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO_CLIENTE)
            Me.columnCLIENTE = New Global.System.Data.DataColumn("CLIENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENTE)
            Me.columnVALOR_VENDA = New Global.System.Data.DataColumn("VALOR_VENDA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR_VENDA)
            Me.columnFORMA_PAGTO = New Global.System.Data.DataColumn("FORMA_PAGTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMA_PAGTO)
            Me.columnDATA_VENC = New Global.System.Data.DataColumn("DATA_VENC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_VENC)
            Me.columnINFO_DOCUMENTO = New Global.System.Data.DataColumn("INFO_DOCUMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINFO_DOCUMENTO)
            Me.columnVALOR_PARCIAL = New Global.System.Data.DataColumn("VALOR_PARCIAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR_PARCIAL)
            Me.columnVALOR_DOCUMENTO = New Global.System.Data.DataColumn("VALOR_DOCUMENTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR_DOCUMENTO)
            Me.columnLOJA_OPERACAO = New Global.System.Data.DataColumn("LOJA_OPERACAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJA_OPERACAO)
            Me.columnTIPCOD_OPERACAO = New Global.System.Data.DataColumn("TIPCOD_OPERACAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPCOD_OPERACAO)
            Me.columnGROUP_COLOR = New Global.System.Data.DataColumn("GROUP_COLOR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGROUP_COLOR)
            Me.columnTIPCOD_OPERACAO.AllowDBNull = false
            Me.columnTIPCOD_OPERACAO.DefaultValue = CType("""""",String)
        End Sub
        
    End Class
    
End Class
