Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ComSugestaoCompraDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComSugestaoCompraRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComSugestaoCompraRowChanged As rel_ComSugestaoCompraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComSugestaoCompraRowDeleting As rel_ComSugestaoCompraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComSugestaoCompraRowDeleted As rel_ComSugestaoCompraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_ComSugestaoCompraRow(ByVal row As rel_ComSugestaoCompraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_ComSugestaoCompraRow( _
                    ByVal CFICODSGC As String,  _
                    ByVal CFINLJSGC As String,  _
                    ByVal CFIDATSGC As String,  _
                    ByVal CFIDTPSGC As String,  _
                    ByVal CFIPRISGC As String,  _
                    ByVal CFIPRFSGC As String,  _
                    ByVal CFICLASGC As String,  _
                    ByVal CFIVFRSGC As String,  _
                    ByVal CFIDIESGC As String,  _
                    ByVal CFIDIPSGC As String,  _
                    ByVal CFIMODSGC As String,  _
                    ByVal CFIDTBSGC As String,  _
                    ByVal CFISTASGC As String,  _
                    ByVal CFILJISGC As String,  _
                    ByVal CFILJFSGC As String,  _
                    ByVal CFIGRISGC As String,  _
                    ByVal CFIGRFSGC As String,  _
                    ByVal CFIDIASGC As String,  _
                    ByVal CFIDIBSGC As String,  _
                    ByVal CFIDICSGC As String,  _
                    ByVal CFISITSGC As String,  _
                    ByVal CFICCGSGC As String,  _
                    ByVal CFIFCASGC As String) As rel_ComSugestaoCompraRow
            Dim rel_ComSugestaoCompraRowrel_ComSugestaoCompraRow As rel_ComSugestaoCompraRow = CType(Me.NewRow,rel_ComSugestaoCompraRow)
            Dim columnValuesArray() As Object = New Object() {CFICODSGC, CFINLJSGC, CFIDATSGC, CFIDTPSGC, CFIPRISGC, CFIPRFSGC, CFICLASGC, CFIVFRSGC, CFIDIESGC, CFIDIPSGC, CFIMODSGC, CFIDTBSGC, CFISTASGC, CFILJISGC, CFILJFSGC, CFIGRISGC, CFIGRFSGC, CFIDIASGC, CFIDIBSGC, CFIDICSGC, CFISITSGC, CFICCGSGC, CFIFCASGC}
            rel_ComSugestaoCompraRowrel_ComSugestaoCompraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rel_ComSugestaoCompraRowrel_ComSugestaoCompraRow)
            Return rel_ComSugestaoCompraRowrel_ComSugestaoCompraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ComSugestaoCompraDataTable = CType(MyBase.Clone,rel_ComSugestaoCompraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ComSugestaoCompraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODSGC = MyBase.Columns("CFICODSGC")
            Me.columnCFINLJSGC = MyBase.Columns("CFINLJSGC")
            Me.columnCFIDATSGC = MyBase.Columns("CFIDATSGC")
            Me.columnCFIDTPSGC = MyBase.Columns("CFIDTPSGC")
            Me.columnCFIPRISGC = MyBase.Columns("CFIPRISGC")
            Me.columnCFIPRFSGC = MyBase.Columns("CFIPRFSGC")
            Me.columnCFICLASGC = MyBase.Columns("CFICLASGC")
            Me.columnCFIVFRSGC = MyBase.Columns("CFIVFRSGC")
            Me.columnCFIDIESGC = MyBase.Columns("CFIDIESGC")
            Me.columnCFIDIPSGC = MyBase.Columns("CFIDIPSGC")
            Me.columnCFIMODSGC = MyBase.Columns("CFIMODSGC")
            Me.columnCFIDTBSGC = MyBase.Columns("CFIDTBSGC")
            Me.columnCFISTASGC = MyBase.Columns("CFISTASGC")
            Me.columnCFILJISGC = MyBase.Columns("CFILJISGC")
            Me.columnCFILJFSGC = MyBase.Columns("CFILJFSGC")
            Me.columnCFIGRISGC = MyBase.Columns("CFIGRISGC")
            Me.columnCFIGRFSGC = MyBase.Columns("CFIGRFSGC")
            Me.columnCFIDIASGC = MyBase.Columns("CFIDIASGC")
            Me.columnCFIDIBSGC = MyBase.Columns("CFIDIBSGC")
            Me.columnCFIDICSGC = MyBase.Columns("CFIDICSGC")
            Me.columnCFISITSGC = MyBase.Columns("CFISITSGC")
            Me.columnCFICCGSGC = MyBase.Columns("CFICCGSGC")
            Me.columnCFIFCASGC = MyBase.Columns("CFIFCASGC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODSGC = New Global.System.Data.DataColumn("CFICODSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODSGC)
            Me.columnCFINLJSGC = New Global.System.Data.DataColumn("CFINLJSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJSGC)
            Me.columnCFIDATSGC = New Global.System.Data.DataColumn("CFIDATSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATSGC)
            Me.columnCFIDTPSGC = New Global.System.Data.DataColumn("CFIDTPSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTPSGC)
            Me.columnCFIPRISGC = New Global.System.Data.DataColumn("CFIPRISGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRISGC)
            Me.columnCFIPRFSGC = New Global.System.Data.DataColumn("CFIPRFSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRFSGC)
            Me.columnCFICLASGC = New Global.System.Data.DataColumn("CFICLASGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLASGC)
            Me.columnCFIVFRSGC = New Global.System.Data.DataColumn("CFIVFRSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVFRSGC)
            Me.columnCFIDIESGC = New Global.System.Data.DataColumn("CFIDIESGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDIESGC)
            Me.columnCFIDIPSGC = New Global.System.Data.DataColumn("CFIDIPSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDIPSGC)
            Me.columnCFIMODSGC = New Global.System.Data.DataColumn("CFIMODSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIMODSGC)
            Me.columnCFIDTBSGC = New Global.System.Data.DataColumn("CFIDTBSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTBSGC)
            Me.columnCFISTASGC = New Global.System.Data.DataColumn("CFISTASGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTASGC)
            Me.columnCFILJISGC = New Global.System.Data.DataColumn("CFILJISGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILJISGC)
            Me.columnCFILJFSGC = New Global.System.Data.DataColumn("CFILJFSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILJFSGC)
            Me.columnCFIGRISGC = New Global.System.Data.DataColumn("CFIGRISGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIGRISGC)
            Me.columnCFIGRFSGC = New Global.System.Data.DataColumn("CFIGRFSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIGRFSGC)
            Me.columnCFIDIASGC = New Global.System.Data.DataColumn("CFIDIASGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDIASGC)
            Me.columnCFIDIBSGC = New Global.System.Data.DataColumn("CFIDIBSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDIBSGC)
            Me.columnCFIDICSGC = New Global.System.Data.DataColumn("CFIDICSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDICSGC)
            Me.columnCFISITSGC = New Global.System.Data.DataColumn("CFISITSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISITSGC)
            Me.columnCFICCGSGC = New Global.System.Data.DataColumn("CFICCGSGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICCGSGC)
            Me.columnCFIFCASGC = New Global.System.Data.DataColumn("CFIFCASGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFCASGC)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_ComSugestaoCompraRow() As rel_ComSugestaoCompraRow
            Return CType(Me.NewRow,rel_ComSugestaoCompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ComSugestaoCompraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ComSugestaoCompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_ComSugestaoCompraRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_ComSugestaoCompraRowChanged(Me, New rel_ComSugestaoCompraRowChangeEvent(CType(e.Row,rel_ComSugestaoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_ComSugestaoCompraRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_ComSugestaoCompraRowChanging(Me, New rel_ComSugestaoCompraRowChangeEvent(CType(e.Row,rel_ComSugestaoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_ComSugestaoCompraRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_ComSugestaoCompraRowDeleted(Me, New rel_ComSugestaoCompraRowChangeEvent(CType(e.Row,rel_ComSugestaoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_ComSugestaoCompraRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_ComSugestaoCompraRowDeleting(Me, New rel_ComSugestaoCompraRowChangeEvent(CType(e.Row,rel_ComSugestaoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_ComSugestaoCompraRow(ByVal row As rel_ComSugestaoCompraRow)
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
            attribute2.FixedValue = "rel_ComSugestaoCompraDataTable"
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
    Partial Public Class rel_ComNotasEntradaEspelhoParamDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComNotasEntradaEspelhoParamRow)
        
        Private columnlImpostos As Global.System.Data.DataColumn
        
        Private columnsContato As Global.System.Data.DataColumn
        
        Private columnsEmail As Global.System.Data.DataColumn
        
        Private columnsObservacao As Global.System.Data.DataColumn
        
        Private columnsOrdenacao As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ComNotasEntradaEspelhoParam"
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
        Public ReadOnly Property lImpostosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpostos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sContatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsContato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sObservacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsObservacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sOrdenacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsOrdenacao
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As rel_ComNotasEntradaEspelhoParamRow
            Get
                Return CType(Me.Rows(index),rel_ComNotasEntradaEspelhoParamRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComNotasEntradaEspelhoParamRowChanging As rel_ComNotasEntradaEspelhoParamRowChangeEventHandler
        
    End Class
    
End Class
