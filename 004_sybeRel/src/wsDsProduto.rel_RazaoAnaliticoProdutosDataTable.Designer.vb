Option Strict Off
Option Explicit On

Partial Public Class wsDsProduto
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_RazaoAnaliticoProdutosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_RazaoAnaliticoProdutosRow)
        
        Private columnCFICODLIS As Global.System.Data.DataColumn
        
        Private columnCFIDESLIS As Global.System.Data.DataColumn
        
        Private columnCFIEMBLIS As Global.System.Data.DataColumn
        
        Private columnCFIGRPLIS As Global.System.Data.DataColumn
        
        Private columnCFINLJACP As Global.System.Data.DataColumn
        
        Private columnCFICODACP As Global.System.Data.DataColumn
        
        Private columnCFIDATACP As Global.System.Data.DataColumn
        
        Private columnCFIPEDACP As Global.System.Data.DataColumn
        
        Private columnCFIQTDACP As Global.System.Data.DataColumn
        
        Private columnCFIQATACP As Global.System.Data.DataColumn
        
        Private columnCFIQANACP As Global.System.Data.DataColumn
        
        Private columnCFISTAACP As Global.System.Data.DataColumn
        
        Private columnHISTORICO As Global.System.Data.DataColumn
        
        Private columnCFIQTDVEN As Global.System.Data.DataColumn
        
        Private columnCFIQTDDEV As Global.System.Data.DataColumn
        
        Private columnCFIQTDCOM As Global.System.Data.DataColumn
        
        Private columnCFIQTDTRF As Global.System.Data.DataColumn
        
        Private columnCFIQTDNOT As Global.System.Data.DataColumn
        
        Private columnCFIQTDAJU As Global.System.Data.DataColumn
        
        Private columnCFIFANNLJ As Global.System.Data.DataColumn
        
        Private columnCFIFABLIS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_RazaoAnaliticoProdutosRow
            Get
                Return CType(Me.Rows(index),rel_RazaoAnaliticoProdutosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_RazaoAnaliticoProdutosRowChanging As rel_RazaoAnaliticoProdutosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_RazaoAnaliticoProdutosRowChanged As rel_RazaoAnaliticoProdutosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_RazaoAnaliticoProdutosRowDeleting As rel_RazaoAnaliticoProdutosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_RazaoAnaliticoProdutosRowDeleted As rel_RazaoAnaliticoProdutosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addrel_RazaoAnaliticoProdutosRow(ByVal row As rel_RazaoAnaliticoProdutosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addrel_RazaoAnaliticoProdutosRow( _
                    ByVal CFICODLIS As String,  _
                    ByVal CFIDESLIS As String,  _
                    ByVal CFIEMBLIS As String,  _
                    ByVal CFIGRPLIS As String,  _
                    ByVal CFINLJACP As Short,  _
                    ByVal CFICODACP As Long,  _
                    ByVal CFIDATACP As Date,  _
                    ByVal CFIPEDACP As Long,  _
                    ByVal CFIQTDACP As Decimal,  _
                    ByVal CFIQATACP As Decimal,  _
                    ByVal CFIQANACP As Decimal,  _
                    ByVal CFISTAACP As String,  _
                    ByVal HISTORICO As String,  _
                    ByVal CFIQTDVEN As Decimal,  _
                    ByVal CFIQTDDEV As Decimal,  _
                    ByVal CFIQTDCOM As Decimal,  _
                    ByVal CFIQTDTRF As Decimal,  _
                    ByVal CFIQTDNOT As Decimal,  _
                    ByVal CFIQTDAJU As Decimal,  _
                    ByVal CFIFANNLJ As String,  _
                    ByVal CFIFABLIS As String) As rel_RazaoAnaliticoProdutosRow
            Dim rel_RazaoAnaliticoProdutosRowTemp As rel_RazaoAnaliticoProdutosRow = CType(Me.NewRow,rel_RazaoAnaliticoProdutosRow)
            Dim columnValuesArray() As Object = New Object() {CFICODLIS, CFIDESLIS, CFIEMBLIS, CFIGRPLIS, CFINLJACP, CFICODACP, CFIDATACP, CFIPEDACP, CFIQTDACP, CFIQATACP, CFIQANACP, CFISTAACP, HISTORICO, CFIQTDVEN, CFIQTDDEV, CFIQTDCOM, CFIQTDTRF, CFIQTDNOT, CFIQTDAJU, CFIFANNLJ, CFIFABLIS}
            rel_RazaoAnaliticoProdutosRowTemp.ItemArray = columnValuesArray
            Me.Rows.Add(rel_RazaoAnaliticoProdutosRowTemp)
            Return rel_RazaoAnaliticoProdutosRowTemp
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_RazaoAnaliticoProdutosDataTable = CType(MyBase.Clone,rel_RazaoAnaliticoProdutosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_RazaoAnaliticoProdutosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODLIS = MyBase.Columns("CFICODLIS")
            Me.columnCFIDESLIS = MyBase.Columns("CFIDESLIS")
            Me.columnCFIEMBLIS = MyBase.Columns("CFIEMBLIS")
            Me.columnCFIGRPLIS = MyBase.Columns("CFIGRPLIS")
            Me.columnCFINLJACP = MyBase.Columns("CFINLJACP")
            Me.columnCFICODACP = MyBase.Columns("CFICODACP")
            Me.columnCFIDATACP = MyBase.Columns("CFIDATACP")
            Me.columnCFIPEDACP = MyBase.Columns("CFIPEDACP")
            Me.columnCFIQTDACP = MyBase.Columns("CFIQTDACP")
            Me.columnCFIQATACP = MyBase.Columns("CFIQATACP")
            Me.columnCFIQANACP = MyBase.Columns("CFIQANACP")
            Me.columnCFISTAACP = MyBase.Columns("CFISTAACP")
            Me.columnHISTORICO = MyBase.Columns("HISTORICO")
            Me.columnCFIQTDVEN = MyBase.Columns("CFIQTDVEN")
            Me.columnCFIQTDDEV = MyBase.Columns("CFIQTDDEV")
            Me.columnCFIQTDCOM = MyBase.Columns("CFIQTDCOM")
            Me.columnCFIQTDTRF = MyBase.Columns("CFIQTDTRF")
            Me.columnCFIQTDNOT = MyBase.Columns("CFIQTDNOT")
            Me.columnCFIQTDAJU = MyBase.Columns("CFIQTDAJU")
            Me.columnCFIFANNLJ = MyBase.Columns("CFIFANNLJ")
            Me.columnCFIFABLIS = MyBase.Columns("CFIFABLIS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODLIS = New Global.System.Data.DataColumn("CFICODLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODLIS)
            Me.columnCFIDESLIS = New Global.System.Data.DataColumn("CFIDESLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESLIS)
            Me.columnCFIEMBLIS = New Global.System.Data.DataColumn("CFIEMBLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBLIS)
            Me.columnCFIGRPLIS = New Global.System.Data.DataColumn("CFIGRPLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIGRPLIS)
            Me.columnCFINLJACP = New Global.System.Data.DataColumn("CFINLJACP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJACP)
            Me.columnCFICODACP = New Global.System.Data.DataColumn("CFICODACP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODACP)
            Me.columnCFIDATACP = New Global.System.Data.DataColumn("CFIDATACP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATACP)
            Me.columnCFIPEDACP = New Global.System.Data.DataColumn("CFIPEDACP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPEDACP)
            Me.columnCFIQTDACP = New Global.System.Data.DataColumn("CFIQTDACP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDACP)
            Me.columnCFIQATACP = New Global.System.Data.DataColumn("CFIQATACP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQATACP)
            Me.columnCFIQANACP = New Global.System.Data.DataColumn("CFIQANACP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQANACP)
            Me.columnCFISTAACP = New Global.System.Data.DataColumn("CFISTAACP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAACP)
            Me.columnHISTORICO = New Global.System.Data.DataColumn("HISTORICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORICO)
            Me.columnCFIQTDVEN = New Global.System.Data.DataColumn("CFIQTDVEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDVEN)
            Me.columnCFIQTDDEV = New Global.System.Data.DataColumn("CFIQTDDEV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDDEV)
            Me.columnCFIQTDCOM = New Global.System.Data.DataColumn("CFIQTDCOM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDCOM)
            Me.columnCFIQTDTRF = New Global.System.Data.DataColumn("CFIQTDTRF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDTRF)
            Me.columnCFIQTDNOT = New Global.System.Data.DataColumn("CFIQTDNOT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDNOT)
            Me.columnCFIQTDAJU = New Global.System.Data.DataColumn("CFIQTDAJU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDAJU)
            Me.columnCFIFANNLJ = New Global.System.Data.DataColumn("CFIFANNLJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANNLJ)
            Me.columnCFIFABLIS = New Global.System.Data.DataColumn("CFIFABLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFABLIS)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newrel_RazaoAnaliticoProdutosRow() As rel_RazaoAnaliticoProdutosRow
            Return CType(Me.NewRow,rel_RazaoAnaliticoProdutosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_RazaoAnaliticoProdutosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_RazaoAnaliticoProdutosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_RazaoAnaliticoProdutosRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_RazaoAnaliticoProdutosRowChanged(Me, New rel_RazaoAnaliticoProdutosRowChangeEvent(CType(e.Row,rel_RazaoAnaliticoProdutosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_RazaoAnaliticoProdutosRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_RazaoAnaliticoProdutosRowChanging(Me, New rel_RazaoAnaliticoProdutosRowChangeEvent(CType(e.Row,rel_RazaoAnaliticoProdutosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_RazaoAnaliticoProdutosRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_RazaoAnaliticoProdutosRowDeleted(Me, New rel_RazaoAnaliticoProdutosRowChangeEvent(CType(e.Row,rel_RazaoAnaliticoProdutosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_RazaoAnaliticoProdutosRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_RazaoAnaliticoProdutosRowDeleting(Me, New rel_RazaoAnaliticoProdutosRowChangeEvent(CType(e.Row,rel_RazaoAnaliticoProdutosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removerel_RazaoAnaliticoProdutosRow(ByVal row As rel_RazaoAnaliticoProdutosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As wsDsProduto = New wsDsProduto()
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
            attribute2.FixedValue = "rel_RazaoAnaliticoProdutosDataTable"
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
    Partial Public Class rel_ImpOrdemProducaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ImpOrdemProducaoRow)
        
        Private columnCFICODODP As Global.System.Data.DataColumn
        
        Private columnCFINLJODP As Global.System.Data.DataColumn
        
        Private columnCFIDESODP As Global.System.Data.DataColumn
        
        Private columnCFIPROODP As Global.System.Data.DataColumn
        
        Private columnCFIQTPODP As Global.System.Data.DataColumn
        
        Private columnCFIDATODP As Global.System.Data.DataColumn
        
        Private columnCFIHORODP As Global.System.Data.DataColumn
        
        Private columnCFIDTIODP As Global.System.Data.DataColumn
        
        Private columnCFIHOIODP As Global.System.Data.DataColumn
        
        Private columnCFIDTFODP As Global.System.Data.DataColumn
        
        Private columnCFIHOFODP As Global.System.Data.DataColumn
        
        Private columnCFIEMBODP As Global.System.Data.DataColumn
        
        Private columnRENDIMENTO As Global.System.Data.DataColumn
        
        Private columnCFIQTDODP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ImpOrdemProducao"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFICODODPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODODP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFINLJODPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJODP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIDESODPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESODP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIPROODPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPROODP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIQTPODPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIQTPODP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIDATODPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDATODP
            End Get
        End Property
        
    End Class
    
End Class
