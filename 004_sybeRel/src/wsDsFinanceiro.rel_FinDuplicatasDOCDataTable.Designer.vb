Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinDuplicatasDOCDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinDuplicatasDOCRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinDuplicatasDOCRowDeleted As rel_FinDuplicatasDOCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinDuplicatasDOCRow(ByVal row As rel_FinDuplicatasDOCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinDuplicatasDOCRow(ByVal CFICODDUP As Long, ByVal CFICPLDUP As String, ByVal CFINLJDUP As Short, ByVal CFIVALDUP As Decimal, ByVal CFIDTEDUP As Date, ByVal CFIDTVDUP As Date, ByVal CFIDTPDUP As Date, ByVal CFISTADUP As String, ByVal CFICODPED As Long, ByVal CFIPETPED As Long, ByVal CFICODFCO As Long, ByVal CFINUMNOT As Long, ByVal CFICODCUP As Long, ByVal NumeroDup As String) As rel_FinDuplicatasDOCRow
            Dim rel_FinDuplicatasDOCRowTemp As rel_FinDuplicatasDOCRow = CType(Me.NewRow,rel_FinDuplicatasDOCRow)
            Dim columnValuesArray() As Object = New Object() {CFICODDUP, CFICPLDUP, CFINLJDUP, CFIVALDUP, CFIDTEDUP, CFIDTVDUP, CFIDTPDUP, CFISTADUP, CFICODPED, CFIPETPED, CFICODFCO, CFINUMNOT, CFICODCUP, NumeroDup}
            rel_FinDuplicatasDOCRowTemp.ItemArray = columnValuesArray
            Me.Rows.Add(rel_FinDuplicatasDOCRowTemp)
            Return rel_FinDuplicatasDOCRowTemp
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinDuplicatasDOCRow(ByVal CFICODDUP As Long, ByVal CFICPLDUP As String, ByVal CFINLJDUP As Short, ByVal CFIVALDUP As Decimal, ByVal CFIDTEDUP As Date, ByVal CFIDTVDUP As Date, ByVal CFIDTPDUP As Date, ByVal CFISTADUP As String, ByVal CFICODPED As Long, ByVal CFIPETPED As Long, ByVal CFICODFCO As Long, ByVal CFINUMNOT As Long, ByVal CFICODCUP As Long) As rel_FinDuplicatasDOCRow
            Dim rel_FinDuplicatasDOCRowTemp As rel_FinDuplicatasDOCRow = CType(Me.NewRow,rel_FinDuplicatasDOCRow)
            Dim columnValuesArray() As Object = New Object() {CFICODDUP, CFICPLDUP, CFINLJDUP, CFIVALDUP, CFIDTEDUP, CFIDTVDUP, CFIDTPDUP, CFISTADUP, CFICODPED, CFIPETPED, CFICODFCO, CFINUMNOT, CFICODCUP, Nothing}
            rel_FinDuplicatasDOCRowTemp.ItemArray = columnValuesArray
            Me.Rows.Add(rel_FinDuplicatasDOCRowTemp)
            Return rel_FinDuplicatasDOCRowTemp
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinDuplicatasDOCDataTable = CType(MyBase.Clone,rel_FinDuplicatasDOCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinDuplicatasDOCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODDUP = MyBase.Columns("CFICODDUP")
            Me.columnCFICPLDUP = MyBase.Columns("CFICPLDUP")
            Me.columnCFINLJDUP = MyBase.Columns("CFINLJDUP")
            Me.columnCFIVALDUP = MyBase.Columns("CFIVALDUP")
            Me.columnCFIDTEDUP = MyBase.Columns("CFIDTEDUP")
            Me.columnCFIDTVDUP = MyBase.Columns("CFIDTVDUP")
            Me.columnCFIDTPDUP = MyBase.Columns("CFIDTPDUP")
            Me.columnCFISTADUP = MyBase.Columns("CFISTADUP")
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFIPETPED = MyBase.Columns("CFIPETPED")
            Me.columnCFICODFCO = MyBase.Columns("CFICODFCO")
            Me.columnCFINUMNOT = MyBase.Columns("CFINUMNOT")
            Me.columnCFICODCUP = MyBase.Columns("CFICODCUP")
            Me.columnNumeroDup = MyBase.Columns("NumeroDup")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODDUP = New Global.System.Data.DataColumn("CFICODDUP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODDUP)
            Me.columnCFICPLDUP = New Global.System.Data.DataColumn("CFICPLDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPLDUP)
            Me.columnCFINLJDUP = New Global.System.Data.DataColumn("CFINLJDUP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJDUP)
            Me.columnCFIVALDUP = New Global.System.Data.DataColumn("CFIVALDUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALDUP)
            Me.columnCFIDTEDUP = New Global.System.Data.DataColumn("CFIDTEDUP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEDUP)
            Me.columnCFIDTVDUP = New Global.System.Data.DataColumn("CFIDTVDUP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTVDUP)
            Me.columnCFIDTPDUP = New Global.System.Data.DataColumn("CFIDTPDUP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTPDUP)
            Me.columnCFISTADUP = New Global.System.Data.DataColumn("CFISTADUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTADUP)
            Me.columnCFICODPED = New Global.System.Data.DataColumn("CFICODPED", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFIPETPED = New Global.System.Data.DataColumn("CFIPETPED", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPETPED)
            Me.columnCFICODFCO = New Global.System.Data.DataColumn("CFICODFCO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODFCO)
            Me.columnCFINUMNOT = New Global.System.Data.DataColumn("CFINUMNOT", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINUMNOT)
            Me.columnCFICODCUP = New Global.System.Data.DataColumn("CFICODCUP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODCUP)
            Me.columnNumeroDup = New Global.System.Data.DataColumn("NumeroDup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDup)
            Me.columnCFIVALDUP.DefaultValue = CType(0D,Decimal)
            Me.columnNumeroDup.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_FinDuplicatasDOCRow() As rel_FinDuplicatasDOCRow
            Return CType(Me.NewRow,rel_FinDuplicatasDOCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_FinDuplicatasDOCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_FinDuplicatasDOCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.NumeroDupColumn.Expression = "[cficoddup] +  [cficpldup]"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_FinDuplicatasDOCRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_FinDuplicatasDOCRowChanged(Me, New rel_FinDuplicatasDOCRowChangeEvent(CType(e.Row,rel_FinDuplicatasDOCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_FinDuplicatasDOCRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_FinDuplicatasDOCRowChanging(Me, New rel_FinDuplicatasDOCRowChangeEvent(CType(e.Row,rel_FinDuplicatasDOCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_FinDuplicatasDOCRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_FinDuplicatasDOCRowDeleted(Me, New rel_FinDuplicatasDOCRowChangeEvent(CType(e.Row,rel_FinDuplicatasDOCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_FinDuplicatasDOCRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_FinDuplicatasDOCRowDeleting(Me, New rel_FinDuplicatasDOCRowChangeEvent(CType(e.Row,rel_FinDuplicatasDOCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_FinDuplicatasDOCRow(ByVal row As rel_FinDuplicatasDOCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As wsDsFinanceiro = New wsDsFinanceiro()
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
            attribute2.FixedValue = "rel_FinDuplicatasDOCDataTable"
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
    Partial Public Class rel_FinImpCNABDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinImpCNABRow)
        
        Private columnCFICODDUP As Global.System.Data.DataColumn
        
        Private columnCFICPLDUP As Global.System.Data.DataColumn
        
        Private columnCFINOMCLI As Global.System.Data.DataColumn
        
        Private columnCFIDTEDUP As Global.System.Data.DataColumn
        
        Private columnCFIDTVDUP As Global.System.Data.DataColumn
        
        Private columnCFIVALDUP As Global.System.Data.DataColumn
        
        Private columnCFIDTPDUP As Global.System.Data.DataColumn
        
        Private columnCFIVPGDUP As Global.System.Data.DataColumn
        
        Private columnPROGDIARIO As Global.System.Data.DataColumn
        
        Private columnPROGTOTAL As Global.System.Data.DataColumn
        
        Private columnCLIENTE As Global.System.Data.DataColumn
        
        Private columnDUPLICATA As Global.System.Data.DataColumn
        
        Private columnOCORRENCIA As Global.System.Data.DataColumn
        
        Private columnCFILDPITB As Global.System.Data.DataColumn
        
        Private columnCFINCHITB As Global.System.Data.DataColumn
        
        Private columnCFINOMITB As Global.System.Data.DataColumn
        
        Private columnCFINOTDUP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_FinImpCNAB"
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
        Public ReadOnly Property CFICODDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICPLDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICPLDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINOMCLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOMCLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTEDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTEDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTVDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTVDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVALDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVALDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTPDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTPDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVPGDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVPGDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PROGDIARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROGDIARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PROGTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROGTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLIENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DUPLICATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUPLICATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OCORRENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCORRENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFILDPITBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFILDPITB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINCHITBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINCHITB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINOMITBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOMITB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINOTDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOTDUP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_FinImpCNABRow
            Get
                Return CType(Me.Rows(index),rel_FinImpCNABRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinImpCNABRowChanging As rel_FinImpCNABRowChangeEventHandler
        
    End Class
    
End Class
