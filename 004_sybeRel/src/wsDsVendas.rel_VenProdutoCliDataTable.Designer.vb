Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenProdutoCliDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenProdutoCliRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFISTAITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISTAITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIMAQLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIMAQLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIDTEPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTEPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFISTAPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISTAPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINLJPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIREPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIREPPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICPGPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICPGPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIRAMPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIRAMPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIREGPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIREGPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIGRPLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIGRPLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINOMCLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOMCLI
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenProdutoCliRow
            Get
                Return CType(Me.Rows(index),rel_VenProdutoCliRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenProdutoCliRowChanging As rel_VenProdutoCliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenProdutoCliRowChanged As rel_VenProdutoCliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenProdutoCliRowDeleting As rel_VenProdutoCliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenProdutoCliRowDeleted As rel_VenProdutoCliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_VenProdutoCliRow(ByVal row As rel_VenProdutoCliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_VenProdutoCliRow( _
                    ByVal CFIVALREL As String,  _
                    ByVal CFIDSCREL As String,  _
                    ByVal CFIPRCREL As String,  _
                    ByVal CFIPROITE As String,  _
                    ByVal CFIDESITE As String,  _
                    ByVal CFIDATITE As String,  _
                    ByVal CFICODPED As String,  _
                    ByVal CFICLIPED As String,  _
                    ByVal CFIFANPED As String,  _
                    ByVal CFICODLIS As String,  _
                    ByVal CFIDESLIS As String,  _
                    ByVal CFIEMBITE As String,  _
                    ByVal CFISTAITE As String,  _
                    ByVal CFIMAQLIS As String,  _
                    ByVal CFIDTEPED As String,  _
                    ByVal CFISTAPED As String,  _
                    ByVal CFINLJPED As String,  _
                    ByVal CFIREPPED As String,  _
                    ByVal CFICPGPED As String,  _
                    ByVal CFIRAMPED As String,  _
                    ByVal CFIREGPED As String,  _
                    ByVal CFIGRPLIS As String,  _
                    ByVal CFINOMCLI As String) As rel_VenProdutoCliRow
            Dim rel_VenProdutoCliRowRow As rel_VenProdutoCliRow = CType(Me.NewRow,rel_VenProdutoCliRow)
            Dim columnValuesArray() As Object = New Object() {CFIVALREL, CFIDSCREL, CFIPRCREL, CFIPROITE, CFIDESITE, CFIDATITE, CFICODPED, CFICLIPED, CFIFANPED, CFICODLIS, CFIDESLIS, CFIEMBITE, CFISTAITE, CFIMAQLIS, CFIDTEPED, CFISTAPED, CFINLJPED, CFIREPPED, CFICPGPED, CFIRAMPED, CFIREGPED, CFIGRPLIS, CFINOMCLI}
            rel_VenProdutoCliRowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rel_VenProdutoCliRowRow)
            Return rel_VenProdutoCliRowRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_VenProdutoCliDataTable = CType(MyBase.Clone,rel_VenProdutoCliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_VenProdutoCliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIVALREL = MyBase.Columns("CFIVALREL")
            Me.columnCFIDSCREL = MyBase.Columns("CFIDSCREL")
            Me.columnCFIPRCREL = MyBase.Columns("CFIPRCREL")
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIDATITE = MyBase.Columns("CFIDATITE")
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnCFIFANPED = MyBase.Columns("CFIFANPED")
            Me.columnCFICODLIS = MyBase.Columns("CFICODLIS")
            Me.columnCFIDESLIS = MyBase.Columns("CFIDESLIS")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFISTAITE = MyBase.Columns("CFISTAITE")
            Me.columnCFIMAQLIS = MyBase.Columns("CFIMAQLIS")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnCFINLJPED = MyBase.Columns("CFINLJPED")
            Me.columnCFIREPPED = MyBase.Columns("CFIREPPED")
            Me.columnCFICPGPED = MyBase.Columns("CFICPGPED")
            Me.columnCFIRAMPED = MyBase.Columns("CFIRAMPED")
            Me.columnCFIREGPED = MyBase.Columns("CFIREGPED")
            Me.columnCFIGRPLIS = MyBase.Columns("CFIGRPLIS")
            Me.columnCFINOMCLI = MyBase.Columns("CFINOMCLI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIVALREL = New Global.System.Data.DataColumn("CFIVALREL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALREL)
            Me.columnCFIDSCREL = New Global.System.Data.DataColumn("CFIDSCREL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCREL)
            Me.columnCFIPRCREL = New Global.System.Data.DataColumn("CFIPRCREL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCREL)
            Me.columnCFIPROITE = New Global.System.Data.DataColumn("CFIPROITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITE)
            Me.columnCFIDESITE = New Global.System.Data.DataColumn("CFIDESITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITE)
            Me.columnCFIDATITE = New Global.System.Data.DataColumn("CFIDATITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATITE)
            Me.columnCFICODPED = New Global.System.Data.DataColumn("CFICODPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFICLIPED = New Global.System.Data.DataColumn("CFICLIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIPED)
            Me.columnCFIFANPED = New Global.System.Data.DataColumn("CFIFANPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANPED)
            Me.columnCFICODLIS = New Global.System.Data.DataColumn("CFICODLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODLIS)
            Me.columnCFIDESLIS = New Global.System.Data.DataColumn("CFIDESLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESLIS)
            Me.columnCFIEMBITE = New Global.System.Data.DataColumn("CFIEMBITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITE)
            Me.columnCFISTAITE = New Global.System.Data.DataColumn("CFISTAITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAITE)
            Me.columnCFIMAQLIS = New Global.System.Data.DataColumn("CFIMAQLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIMAQLIS)
            Me.columnCFIDTEPED = New Global.System.Data.DataColumn("CFIDTEPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEPED)
            Me.columnCFISTAPED = New Global.System.Data.DataColumn("CFISTAPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAPED)
            Me.columnCFINLJPED = New Global.System.Data.DataColumn("CFINLJPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJPED)
            Me.columnCFIREPPED = New Global.System.Data.DataColumn("CFIREPPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREPPED)
            Me.columnCFICPGPED = New Global.System.Data.DataColumn("CFICPGPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPGPED)
            Me.columnCFIRAMPED = New Global.System.Data.DataColumn("CFIRAMPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIRAMPED)
            Me.columnCFIREGPED = New Global.System.Data.DataColumn("CFIREGPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREGPED)
            Me.columnCFIGRPLIS = New Global.System.Data.DataColumn("CFIGRPLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIGRPLIS)
            Me.columnCFINOMCLI = New Global.System.Data.DataColumn("CFINOMCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMCLI)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_VenProdutoCliRow() As rel_VenProdutoCliRow
            Return CType(Me.NewRow,rel_VenProdutoCliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenProdutoCliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenProdutoCliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_VenProdutoCliRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_VenProdutoCliRowChanged(Me, New rel_VenProdutoCliRowChangeEvent(CType(e.Row,rel_VenProdutoCliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_VenProdutoCliRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_VenProdutoCliRowChanging(Me, New rel_VenProdutoCliRowChangeEvent(CType(e.Row,rel_VenProdutoCliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_VenProdutoCliRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_VenProdutoCliRowDeleted(Me, New rel_VenProdutoCliRowChangeEvent(CType(e.Row,rel_VenProdutoCliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_VenProdutoCliRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_VenProdutoCliRowDeleting(Me, New rel_VenProdutoCliRowChangeEvent(CType(e.Row,rel_VenProdutoCliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_VenProdutoCliRow(ByVal row As rel_VenProdutoCliRow)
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
            attribute2.FixedValue = "rel_VenProdutoCliDataTable"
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
    Partial Public Class rlVendasDataTable
        Inherits Global.System.Data.TypedTableBase(Of rlVendasRow)
        
        Private columncficliped As Global.System.Data.DataColumn
        
        Private columncfifanped As Global.System.Data.DataColumn
        
        Private columncfivalped As Global.System.Data.DataColumn
        
        Private columncfidteped As Global.System.Data.DataColumn
        
        Private columncficodped As Global.System.Data.DataColumn
        
        Private columncfistaped As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rlVendas"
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
        Public ReadOnly Property cficlipedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncficliped
            End Get
        End Property
        
    End Class
    
End Class
