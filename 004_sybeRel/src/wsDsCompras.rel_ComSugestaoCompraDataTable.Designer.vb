Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ComItensSugestaoCompraDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComItensSugestaoCompraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_ComItensSugestaoCompraRow(ByVal row As rel_ComItensSugestaoCompraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_ComItensSugestaoCompraRow( _
                    ByVal CFISGCISG As String,  _
                    ByVal CFIPROISG As String,  _
                    ByVal CFIDESISG As String,  _
                    ByVal CFIEMBISG As String,  _
                    ByVal CFIFORISG As String,  _
                    ByVal CFIQTDISG As String,  _
                    ByVal CFINLJISG As String,  _
                    ByVal CFISTAISG As String,  _
                    ByVal CFIESTISG As String,  _
                    ByVal CFIMINISG As String,  _
                    ByVal CFICOMISG As String,  _
                    ByVal CFICLGISG As String,  _
                    ByVal CFIPCTISG As String,  _
                    ByVal CFIQTOISG As String,  _
                    ByVal CFIDVEISG As String,  _
                    ByVal CFIMVDISG As String,  _
                    ByVal CFIQTRISG As String,  _
                    ByVal CFIMGSISG As String,  _
                    ByVal CFINCOISG As String,  _
                    ByVal CFIQACISG As String,  _
                    ByVal CFIQATISG As String,  _
                    ByVal CFIQSAISG As String,  _
                    ByVal CFIQTVISG As String,  _
                    ByVal CFILOJISG As String) As rel_ComItensSugestaoCompraRow
            Dim rel_ComItensSugestaoCompraRowNew As rel_ComItensSugestaoCompraRow = CType(Me.NewRow,rel_ComItensSugestaoCompraRow)
            Dim columnValuesArray() As Object = New Object() {CFISGCISG, CFIPROISG, CFIDESISG, CFIEMBISG, CFIFORISG, CFIQTDISG, CFINLJISG, CFISTAISG, CFIESTISG, CFIMINISG, CFICOMISG, CFICLGISG, CFIPCTISG, CFIQTOISG, CFIDVEISG, CFIMVDISG, CFIQTRISG, CFIMGSISG, CFINCOISG, CFIQACISG, CFIQATISG, CFIQSAISG, CFIQTVISG, CFILOJISG}
            rel_ComItensSugestaoCompraRowNew.ItemArray = columnValuesArray
            Me.Rows.Add(rel_ComItensSugestaoCompraRowNew)
            Return rel_ComItensSugestaoCompraRowNew
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ComItensSugestaoCompraDataTable = CType(MyBase.Clone,rel_ComItensSugestaoCompraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ComItensSugestaoCompraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFISGCISG = MyBase.Columns("CFISGCISG")
            Me.columnCFIPROISG = MyBase.Columns("CFIPROISG")
            Me.columnCFIDESISG = MyBase.Columns("CFIDESISG")
            Me.columnCFIEMBISG = MyBase.Columns("CFIEMBISG")
            Me.columnCFIFORISG = MyBase.Columns("CFIFORISG")
            Me.columnCFIQTDISG = MyBase.Columns("CFIQTDISG")
            Me.columnCFINLJISG = MyBase.Columns("CFINLJISG")
            Me.columnCFISTAISG = MyBase.Columns("CFISTAISG")
            Me.columnCFIESTISG = MyBase.Columns("CFIESTISG")
            Me.columnCFIMINISG = MyBase.Columns("CFIMINISG")
            Me.columnCFICOMISG = MyBase.Columns("CFICOMISG")
            Me.columnCFICLGISG = MyBase.Columns("CFICLGISG")
            Me.columnCFIPCTISG = MyBase.Columns("CFIPCTISG")
            Me.columnCFIQTOISG = MyBase.Columns("CFIQTOISG")
            Me.columnCFIDVEISG = MyBase.Columns("CFIDVEISG")
            Me.columnCFIMVDISG = MyBase.Columns("CFIMVDISG")
            Me.columnCFIQTRISG = MyBase.Columns("CFIQTRISG")
            Me.columnCFIMGSISG = MyBase.Columns("CFIMGSISG")
            Me.columnCFINCOISG = MyBase.Columns("CFINCOISG")
            Me.columnCFIQACISG = MyBase.Columns("CFIQACISG")
            Me.columnCFIQATISG = MyBase.Columns("CFIQATISG")
            Me.columnCFIQSAISG = MyBase.Columns("CFIQSAISG")
            Me.columnCFIQTVISG = MyBase.Columns("CFIQTVISG")
            Me.columnCFILOJISG = MyBase.Columns("CFILOJISG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFISGCISG = New Global.System.Data.DataColumn("CFISGCISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISGCISG)
            Me.columnCFIPROISG = New Global.System.Data.DataColumn("CFIPROISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROISG)
            Me.columnCFIDESISG = New Global.System.Data.DataColumn("CFIDESISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESISG)
            Me.columnCFIEMBISG = New Global.System.Data.DataColumn("CFIEMBISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBISG)
            Me.columnCFIFORISG = New Global.System.Data.DataColumn("CFIFORISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFORISG)
            Me.columnCFIQTDISG = New Global.System.Data.DataColumn("CFIQTDISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDISG)
            Me.columnCFINLJISG = New Global.System.Data.DataColumn("CFINLJISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJISG)
            Me.columnCFISTAISG = New Global.System.Data.DataColumn("CFISTAISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAISG)
            Me.columnCFIESTISG = New Global.System.Data.DataColumn("CFIESTISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIESTISG)
            Me.columnCFIMINISG = New Global.System.Data.DataColumn("CFIMINISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIMINISG)
            Me.columnCFICOMISG = New Global.System.Data.DataColumn("CFICOMISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICOMISG)
            Me.columnCFICLGISG = New Global.System.Data.DataColumn("CFICLGISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLGISG)
            Me.columnCFIPCTISG = New Global.System.Data.DataColumn("CFIPCTISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPCTISG)
            Me.columnCFIQTOISG = New Global.System.Data.DataColumn("CFIQTOISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTOISG)
            Me.columnCFIDVEISG = New Global.System.Data.DataColumn("CFIDVEISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDVEISG)
            Me.columnCFIMVDISG = New Global.System.Data.DataColumn("CFIMVDISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIMVDISG)
            Me.columnCFIQTRISG = New Global.System.Data.DataColumn("CFIQTRISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTRISG)
            Me.columnCFIMGSISG = New Global.System.Data.DataColumn("CFIMGSISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIMGSISG)
            Me.columnCFINCOISG = New Global.System.Data.DataColumn("CFINCOISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCOISG)
            Me.columnCFIQACISG = New Global.System.Data.DataColumn("CFIQACISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQACISG)
            Me.columnCFIQATISG = New Global.System.Data.DataColumn("CFIQATISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQATISG)
            Me.columnCFIQSAISG = New Global.System.Data.DataColumn("CFIQSAISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQSAISG)
            Me.columnCFIQTVISG = New Global.System.Data.DataColumn("CFIQTVISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTVISG)
            Me.columnCFILOJISG = New Global.System.Data.DataColumn("CFILOJISG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILOJISG)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_ComItensSugestaoCompraRow() As rel_ComItensSugestaoCompraRow
            Return CType(Me.NewRow,rel_ComItensSugestaoCompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ComItensSugestaoCompraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ComItensSugestaoCompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_ComItensSugestaoCompraRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_ComItensSugestaoCompraRowChanged(Me, New rel_ComItensSugestaoCompraRowChangeEvent(CType(e.Row,rel_ComItensSugestaoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_ComItensSugestaoCompraRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_ComItensSugestaoCompraRowChanging(Me, New rel_ComItensSugestaoCompraRowChangeEvent(CType(e.Row,rel_ComItensSugestaoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_ComItensSugestaoCompraRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_ComItensSugestaoCompraRowDeleted(Me, New rel_ComItensSugestaoCompraRowChangeEvent(CType(e.Row,rel_ComItensSugestaoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_ComItensSugestaoCompraRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_ComItensSugestaoCompraRowDeleting(Me, New rel_ComItensSugestaoCompraRowChangeEvent(CType(e.Row,rel_ComItensSugestaoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_ComItensSugestaoCompraRow(ByVal row As rel_ComItensSugestaoCompraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As wsDsCompras = New wsDsCompras()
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
            attribute2.FixedValue = "rel_ComItensSugestaoCompraDataTable"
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
    Partial Public Class rel_ComSugestaoCompraDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComSugestaoCompraRow)
        
        Private columnCFICODSGC As Global.System.Data.DataColumn
        
        Private columnCFINLJSGC As Global.System.Data.DataColumn
        
        Private columnCFIDATSGC As Global.System.Data.DataColumn
        
        Private columnCFIDTPSGC As Global.System.Data.DataColumn
        
        Private columnCFIPRISGC As Global.System.Data.DataColumn
        
        Private columnCFIPRFSGC As Global.System.Data.DataColumn
        
        Private columnCFICLASGC As Global.System.Data.DataColumn
        
        Private columnCFIVFRSGC As Global.System.Data.DataColumn
        
        Private columnCFIDIESGC As Global.System.Data.DataColumn
        
        Private columnCFIDIPSGC As Global.System.Data.DataColumn
        
        Private columnCFIMODSGC As Global.System.Data.DataColumn
        
        Private columnCFIDTBSGC As Global.System.Data.DataColumn
        
        Private columnCFISTASGC As Global.System.Data.DataColumn
        
        Private columnCFILJISGC As Global.System.Data.DataColumn
        
        Private columnCFILJFSGC As Global.System.Data.DataColumn
        
        Private columnCFIGRISGC As Global.System.Data.DataColumn
        
        Private columnCFIGRFSGC As Global.System.Data.DataColumn
        
        Private columnCFIDIASGC As Global.System.Data.DataColumn
        
        Private columnCFIDIBSGC As Global.System.Data.DataColumn
        
        Private columnCFIDICSGC As Global.System.Data.DataColumn
        
        Private columnCFISITSGC As Global.System.Data.DataColumn
        
        Private columnCFICCGSGC As Global.System.Data.DataColumn
        
        Private columnCFIFCASGC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ComSugestaoCompra"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICODSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINLJSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDATSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDATSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTPSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTPSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIPRISGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPRISGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIPRFSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPRFSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICLASGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICLASGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVFRSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVFRSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDIESGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDIESGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDIPSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDIPSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIMODSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIMODSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTBSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTBSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFISTASGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISTASGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFILJISGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFILJISGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFILJFSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFILJFSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIGRISGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIGRISGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIGRFSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIGRFSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDIASGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDIASGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDIBSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDIBSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDICSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDICSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFISITSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISITSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICCGSGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICCGSGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFCASGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFCASGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ComSugestaoCompraRow
            Get
                Return CType(Me.Rows(index),rel_ComSugestaoCompraRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComSugestaoCompraRowChanging As rel_ComSugestaoCompraRowChangeEventHandler
        
    End Class
    
End Class
