Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinImpressaoDuplicataDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinImpressaoDuplicataRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinImpressaoDuplicataRowDeleted As rel_FinImpressaoDuplicataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinImpressaoDuplicataRow(ByVal row As rel_FinImpressaoDuplicataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinImpressaoDuplicataRow( _
                    ByVal CFINRGCLF As String,  _
                    ByVal CFICPFCLF As String,  _
                    ByVal CFIINECLI As String,  _
                    ByVal CFICGCCLI As String,  _
                    ByVal CFIPESCLI As String,  _
                    ByVal CFICE3CLI As String,  _
                    ByVal CFIUF3CLI As String,  _
                    ByVal CFICI3CLI As String,  _
                    ByVal CFIBA3CLI As String,  _
                    ByVal CFIEN3CLI As String,  _
                    ByVal CFICE1CLI As String,  _
                    ByVal CFIUF1CLI As String,  _
                    ByVal CFICI1CLI As String,  _
                    ByVal CFIBA1CLI As String,  _
                    ByVal CFIEN1CLI As String,  _
                    ByVal CFIVALDUP As String,  _
                    ByVal CFIDTVDUP As String,  _
                    ByVal CFIDTEDUP As String,  _
                    ByVal CFIFANDUP As String,  _
                    ByVal CFICPLDUP As String,  _
                    ByVal CFICODDUP As String) As rel_FinImpressaoDuplicataRow
            Dim rel_FinImpressaoDuplicataRowInstance As rel_FinImpressaoDuplicataRow = CType(Me.NewRow,rel_FinImpressaoDuplicataRow)
            Dim columnValuesArray() As Object = New Object() {CFINRGCLF, CFICPFCLF, CFIINECLI, CFICGCCLI, CFIPESCLI, CFICE3CLI, CFIUF3CLI, CFICI3CLI, CFIBA3CLI, CFIEN3CLI, CFICE1CLI, CFIUF1CLI, CFICI1CLI, CFIBA1CLI, CFIEN1CLI, CFIVALDUP, CFIDTVDUP, CFIDTEDUP, CFIFANDUP, CFICPLDUP, CFICODDUP}
            rel_FinImpressaoDuplicataRowInstance.ItemArray = columnValuesArray
            Me.Rows.Add(rel_FinImpressaoDuplicataRowInstance)
            Return rel_FinImpressaoDuplicataRowInstance
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinImpressaoDuplicataDataTable = CType(MyBase.Clone,rel_FinImpressaoDuplicataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinImpressaoDuplicataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFINRGCLF = MyBase.Columns("CFINRGCLF")
            Me.columnCFICPFCLF = MyBase.Columns("CFICPFCLF")
            Me.columnCFIINECLI = MyBase.Columns("CFIINECLI")
            Me.columnCFICGCCLI = MyBase.Columns("CFICGCCLI")
            Me.columnCFIPESCLI = MyBase.Columns("CFIPESCLI")
            Me.columnCFICE3CLI = MyBase.Columns("CFICE3CLI")
            Me.columnCFIUF3CLI = MyBase.Columns("CFIUF3CLI")
            Me.columnCFICI3CLI = MyBase.Columns("CFICI3CLI")
            Me.columnCFIBA3CLI = MyBase.Columns("CFIBA3CLI")
            Me.columnCFIEN3CLI = MyBase.Columns("CFIEN3CLI")
            Me.columnCFICE1CLI = MyBase.Columns("CFICE1CLI")
            Me.columnCFIUF1CLI = MyBase.Columns("CFIUF1CLI")
            Me.columnCFICI1CLI = MyBase.Columns("CFICI1CLI")
            Me.columnCFIBA1CLI = MyBase.Columns("CFIBA1CLI")
            Me.columnCFIEN1CLI = MyBase.Columns("CFIEN1CLI")
            Me.columnCFIVALDUP = MyBase.Columns("CFIVALDUP")
            Me.columnCFIDTVDUP = MyBase.Columns("CFIDTVDUP")
            Me.columnCFIDTEDUP = MyBase.Columns("CFIDTEDUP")
            Me.columnCFIFANDUP = MyBase.Columns("CFIFANDUP")
            Me.columnCFICPLDUP = MyBase.Columns("CFICPLDUP")
            Me.columnCFICODDUP = MyBase.Columns("CFICODDUP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFINRGCLF = New Global.System.Data.DataColumn("CFINRGCLF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINRGCLF)
            Me.columnCFICPFCLF = New Global.System.Data.DataColumn("CFICPFCLF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPFCLF)
            Me.columnCFIINECLI = New Global.System.Data.DataColumn("CFIINECLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIINECLI)
            Me.columnCFICGCCLI = New Global.System.Data.DataColumn("CFICGCCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICGCCLI)
            Me.columnCFIPESCLI = New Global.System.Data.DataColumn("CFIPESCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPESCLI)
            Me.columnCFICE3CLI = New Global.System.Data.DataColumn("CFICE3CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICE3CLI)
            Me.columnCFIUF3CLI = New Global.System.Data.DataColumn("CFIUF3CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIUF3CLI)
            Me.columnCFICI3CLI = New Global.System.Data.DataColumn("CFICI3CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICI3CLI)
            Me.columnCFIBA3CLI = New Global.System.Data.DataColumn("CFIBA3CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBA3CLI)
            Me.columnCFIEN3CLI = New Global.System.Data.DataColumn("CFIEN3CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEN3CLI)
            Me.columnCFICE1CLI = New Global.System.Data.DataColumn("CFICE1CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICE1CLI)
            Me.columnCFIUF1CLI = New Global.System.Data.DataColumn("CFIUF1CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIUF1CLI)
            Me.columnCFICI1CLI = New Global.System.Data.DataColumn("CFICI1CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICI1CLI)
            Me.columnCFIBA1CLI = New Global.System.Data.DataColumn("CFIBA1CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBA1CLI)
            Me.columnCFIEN1CLI = New Global.System.Data.DataColumn("CFIEN1CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEN1CLI)
            Me.columnCFIVALDUP = New Global.System.Data.DataColumn("CFIVALDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALDUP)
            Me.columnCFIDTVDUP = New Global.System.Data.DataColumn("CFIDTVDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTVDUP)
            Me.columnCFIDTEDUP = New Global.System.Data.DataColumn("CFIDTEDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEDUP)
            Me.columnCFIFANDUP = New Global.System.Data.DataColumn("CFIFANDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANDUP)
            Me.columnCFICPLDUP = New Global.System.Data.DataColumn("CFICPLDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPLDUP)
            Me.columnCFICODDUP = New Global.System.Data.DataColumn("CFICODDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODDUP)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_FinImpressaoDuplicataRow() As rel_FinImpressaoDuplicataRow
            Return CType(Me.NewRow,rel_FinImpressaoDuplicataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_FinImpressaoDuplicataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_FinImpressaoDuplicataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rel_FinImpressaoDuplicataRowChanged(Me, New rel_FinImpressaoDuplicataRowChangeEvent(CType(e.Row,rel_FinImpressaoDuplicataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_FinImpressaoDuplicataRowChanging(Me, New rel_FinImpressaoDuplicataRowChangeEvent(CType(e.Row,rel_FinImpressaoDuplicataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rel_FinImpressaoDuplicataRowDeleted(Me, New rel_FinImpressaoDuplicataRowChangeEvent(CType(e.Row,rel_FinImpressaoDuplicataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rel_FinImpressaoDuplicataRowDeleting(Me, New rel_FinImpressaoDuplicataRowChangeEvent(CType(e.Row,rel_FinImpressaoDuplicataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_FinImpressaoDuplicataRow(ByVal row As rel_FinImpressaoDuplicataRow)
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
            attribute2.FixedValue = "rel_FinImpressaoDuplicataDataTable"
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
    Partial Public Class rel_FinResumoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinResumoRow)
        
        Private columnTABELA As Global.System.Data.DataColumn
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnCOMPLEMENTO As Global.System.Data.DataColumn
        
        Private columnRESPONSAVEL As Global.System.Data.DataColumn
        
        Private columnVENCIMENTO As Global.System.Data.DataColumn
        
        Private columnVALOR As Global.System.Data.DataColumn
        
        Private columnLOJA As Global.System.Data.DataColumn
        
        Private columnVALOR_SUM As Global.System.Data.DataColumn
        
        Private columnORIGEM As Global.System.Data.DataColumn
        
        Private columnDOCORIGEM As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_FinResumo"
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
        Public ReadOnly Property TABELAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTABELA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPLEMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLEMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RESPONSAVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESPONSAVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VENCIMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENCIMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VALORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VALOR_SUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR_SUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ORIGEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DOCORIGEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCORIGEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFANLOJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANLOJ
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_FinResumoRow
            Get
                Return CType(Me.Rows(index),rel_FinResumoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinResumoRowChanging As rel_FinResumoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinResumoRowChanged As rel_FinResumoRowChangeEventHandler
        
    End Class
    
End Class
