Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ParceirosIndicantesDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ParceirosIndicantesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIREPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIREPPED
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ParceirosIndicantesRow
            Get
                Return CType(Me.Rows(index),rel_ParceirosIndicantesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ParceirosIndicantesRowChanging As rel_ParceirosIndicantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ParceirosIndicantesRowChanged As rel_ParceirosIndicantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ParceirosIndicantesRowDeleting As rel_ParceirosIndicantesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ParceirosIndicantesRowDeleted As rel_ParceirosIndicantesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_ParceirosIndicantesRow(ByVal row As rel_ParceirosIndicantesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_ParceirosIndicantesRow(ByVal CFIPROITE As String, ByVal CFIDESITE As String, ByVal CFIEMBITE As String, ByVal CFIQTDITE As Decimal, ByVal CFIPRCITE As Decimal, ByVal TOTAL As Decimal, ByVal VALORCOMISSAO As Decimal, ByVal CFIDTEPED As Date, ByVal CFICODPED As Decimal, ByVal CFINLJPED As Decimal, ByVal CFIFANLOJ As String, ByVal CFISTAPED As String, ByVal CFICLIPED As Decimal, ByVal CFIFANPED As String, ByVal CFICOMPIN As Decimal, ByVal CFICPFPIN As String, ByVal CFIFANPIN As String, ByVal CFIREPPED As Decimal) As rel_ParceirosIndicantesRow
            Dim rowrel_ParceirosIndicantesRow As rel_ParceirosIndicantesRow = CType(Me.NewRow,rel_ParceirosIndicantesRow)
            Dim columnValuesArray() As Object = New Object() {CFIPROITE, CFIDESITE, CFIEMBITE, CFIQTDITE, CFIPRCITE, TOTAL, VALORCOMISSAO, CFIDTEPED, CFICODPED, CFINLJPED, CFIFANLOJ, CFISTAPED, CFICLIPED, CFIFANPED, CFICOMPIN, CFICPFPIN, CFIFANPIN, CFIREPPED}
            rowrel_ParceirosIndicantesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ParceirosIndicantesRow)
            Return rowrel_ParceirosIndicantesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ParceirosIndicantesDataTable = CType(MyBase.Clone,rel_ParceirosIndicantesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ParceirosIndicantesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
            Me.columnCFIPRCITE = MyBase.Columns("CFIPRCITE")
            Me.columnTOTAL = MyBase.Columns("TOTAL")
            Me.columnVALORCOMISSAO = MyBase.Columns("VALORCOMISSAO")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFINLJPED = MyBase.Columns("CFINLJPED")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnCFIFANPED = MyBase.Columns("CFIFANPED")
            Me.columnCFICOMPIN = MyBase.Columns("CFICOMPIN")
            Me.columnCFICPFPIN = MyBase.Columns("CFICPFPIN")
            Me.columnCFIFANPIN = MyBase.Columns("CFIFANPIN")
            Me.columnCFIREPPED = MyBase.Columns("CFIREPPED")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIPROITE = New Global.System.Data.DataColumn("CFIPROITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITE)
            Me.columnCFIDESITE = New Global.System.Data.DataColumn("CFIDESITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITE)
            Me.columnCFIEMBITE = New Global.System.Data.DataColumn("CFIEMBITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITE)
            Me.columnCFIQTDITE = New Global.System.Data.DataColumn("CFIQTDITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITE)
            Me.columnCFIPRCITE = New Global.System.Data.DataColumn("CFIPRCITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCITE)
            Me.columnTOTAL = New Global.System.Data.DataColumn("TOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL)
            Me.columnVALORCOMISSAO = New Global.System.Data.DataColumn("VALORCOMISSAO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALORCOMISSAO)
            Me.columnCFIDTEPED = New Global.System.Data.DataColumn("CFIDTEPED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEPED)
            Me.columnCFICODPED = New Global.System.Data.DataColumn("CFICODPED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFINLJPED = New Global.System.Data.DataColumn("CFINLJPED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJPED)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFISTAPED = New Global.System.Data.DataColumn("CFISTAPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAPED)
            Me.columnCFICLIPED = New Global.System.Data.DataColumn("CFICLIPED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIPED)
            Me.columnCFIFANPED = New Global.System.Data.DataColumn("CFIFANPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANPED)
            Me.columnCFICOMPIN = New Global.System.Data.DataColumn("CFICOMPIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICOMPIN)
            Me.columnCFICPFPIN = New Global.System.Data.DataColumn("CFICPFPIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPFPIN)
            Me.columnCFIFANPIN = New Global.System.Data.DataColumn("CFIFANPIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANPIN)
            Me.columnCFIREPPED = New Global.System.Data.DataColumn("CFIREPPED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREPPED)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_ParceirosIndicantesRow() As rel_ParceirosIndicantesRow
            Return CType(Me.NewRow,rel_ParceirosIndicantesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ParceirosIndicantesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ParceirosIndicantesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_ParceirosIndicantesRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_ParceirosIndicantesRowChanged(Me, New rel_ParceirosIndicantesRowChangeEvent(CType(e.Row,rel_ParceirosIndicantesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_ParceirosIndicantesRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_ParceirosIndicantesRowChanging(Me, New rel_ParceirosIndicantesRowChangeEvent(CType(e.Row,rel_ParceirosIndicantesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_ParceirosIndicantesRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_ParceirosIndicantesRowDeleted(Me, New rel_ParceirosIndicantesRowChangeEvent(CType(e.Row,rel_ParceirosIndicantesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_ParceirosIndicantesRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_ParceirosIndicantesRowDeleting(Me, New rel_ParceirosIndicantesRowChangeEvent(CType(e.Row,rel_ParceirosIndicantesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_ParceirosIndicantesRow(ByVal row As rel_ParceirosIndicantesRow)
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
            attribute2.FixedValue = "rel_ParceirosIndicantesDataTable"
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
    Partial Public Class rel_VenLotesVencimentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenLotesVencimentosRow)
        
        Private columnCFIDTEPED As Global.System.Data.DataColumn
        
        Private columnCFICODPED As Global.System.Data.DataColumn
        
        Private columnCFINLJPED As Global.System.Data.DataColumn
        
        Private columnCFICLIPED As Global.System.Data.DataColumn
        
        Private columnCFINCLPED As Global.System.Data.DataColumn
        
        Private columnCFIPROITE As Global.System.Data.DataColumn
        
        Private columnCFIDESITE As Global.System.Data.DataColumn
        
        Private columnCFIEMBITE As Global.System.Data.DataColumn
        
        Private columnCFIQTDITE As Global.System.Data.DataColumn
        
        Private columnCFIOBSITE As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenLotesVencimentos"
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
        Public ReadOnly Property CFIDTEPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTEPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICODPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODPED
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
        Public ReadOnly Property CFICLIPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICLIPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINCLPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINCLPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIPROITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPROITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIDESITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIEMBITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIEMBITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIQTDITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIQTDITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIOBSITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIOBSITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFANLOJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANLOJ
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
        
    End Class
    
End Class
