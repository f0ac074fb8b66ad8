Option Strict Off
Option Explicit On

Partial Public Class wsDsProduto
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ListaPrecosCompDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ListaPrecosCompRow)
        
        Private columnCFICODLIS As Global.System.Data.DataColumn
        
        Private columnCFIDESLIS As Global.System.Data.DataColumn
        
        Private columnCFIEMBLIS As Global.System.Data.DataColumn
        
        Private columnCFIGRPLIS As Global.System.Data.DataColumn
        
        Private columnCFIDESGRP As Global.System.Data.DataColumn
        
        Private columnCFIFABLIS As Global.System.Data.DataColumn
        
        Private columnCFITRILIS As Global.System.Data.DataColumn
        
        Private columnCFIPCTLIS As Global.System.Data.DataColumn
        
        Private columnCFILOCLIS As Global.System.Data.DataColumn
        
        Private columnCFIPCULIS As Global.System.Data.DataColumn
        
        Private columnCFIPR0LIS As Global.System.Data.DataColumn
        
        Private columnCFIPR1LIS As Global.System.Data.DataColumn
        
        Private columnCFIPR2LIS As Global.System.Data.DataColumn
        
        Private columnCFIPR3LIS As Global.System.Data.DataColumn
        
        Private columnCFIPR4LIS As Global.System.Data.DataColumn
        
        Private columnCFIPR5LIS As Global.System.Data.DataColumn
        
        Private columnCFIPR6LIS As Global.System.Data.DataColumn
        
        Private columnCFIPR7LIS As Global.System.Data.DataColumn
        
        Private columnCFIPR8LIS As Global.System.Data.DataColumn
        
        Private columnCFIPR9LIS As Global.System.Data.DataColumn
        
        Private columnDESFABCFI As Global.System.Data.DataColumn
        
        Private columnFORFABLIS As Global.System.Data.DataColumn
        
        Private columnDESFORLIS As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_ListaPrecosCompRowDeleted As rel_ListaPrecosCompRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addrel_ListaPrecosCompRow(ByVal row As rel_ListaPrecosCompRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addrel_ListaPrecosCompRow( _
                    ByVal CFICODLIS As String,  _
                    ByVal CFIDESLIS As String,  _
                    ByVal CFIEMBLIS As String,  _
                    ByVal CFIGRPLIS As String,  _
                    ByVal CFIDESGRP As String,  _
                    ByVal CFIFABLIS As String,  _
                    ByVal CFITRILIS As String,  _
                    ByVal CFIPCTLIS As String,  _
                    ByVal CFILOCLIS As String,  _
                    ByVal CFIPCULIS As String,  _
                    ByVal CFIPR0LIS As String,  _
                    ByVal CFIPR1LIS As String,  _
                    ByVal CFIPR2LIS As String,  _
                    ByVal CFIPR3LIS As String,  _
                    ByVal CFIPR4LIS As String,  _
                    ByVal CFIPR5LIS As String,  _
                    ByVal CFIPR6LIS As String,  _
                    ByVal CFIPR7LIS As String,  _
                    ByVal CFIPR8LIS As String,  _
                    ByVal CFIPR9LIS As String,  _
                    ByVal DESFABCFI As String,  _
                    ByVal FORFABLIS As String,  _
                    ByVal DESFORLIS As String) As rel_ListaPrecosCompRow
            Dim rel_ListaPrecosCompRowToAdd As rel_ListaPrecosCompRow = CType(Me.NewRow,rel_ListaPrecosCompRow)
            Dim columnValuesArray() As Object = New Object() {CFICODLIS, CFIDESLIS, CFIEMBLIS, CFIGRPLIS, CFIDESGRP, CFIFABLIS, CFITRILIS, CFIPCTLIS, CFILOCLIS, CFIPCULIS, CFIPR0LIS, CFIPR1LIS, CFIPR2LIS, CFIPR3LIS, CFIPR4LIS, CFIPR5LIS, CFIPR6LIS, CFIPR7LIS, CFIPR8LIS, CFIPR9LIS, DESFABCFI, FORFABLIS, DESFORLIS}
            rel_ListaPrecosCompRowToAdd.ItemArray = columnValuesArray
            Me.Rows.Add(rel_ListaPrecosCompRowToAdd)
            Return rel_ListaPrecosCompRowToAdd
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ListaPrecosCompDataTable = CType(MyBase.Clone,rel_ListaPrecosCompDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ListaPrecosCompDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODLIS = MyBase.Columns("CFICODLIS")
            Me.columnCFIDESLIS = MyBase.Columns("CFIDESLIS")
            Me.columnCFIEMBLIS = MyBase.Columns("CFIEMBLIS")
            Me.columnCFIGRPLIS = MyBase.Columns("CFIGRPLIS")
            Me.columnCFIDESGRP = MyBase.Columns("CFIDESGRP")
            Me.columnCFIFABLIS = MyBase.Columns("CFIFABLIS")
            Me.columnCFITRILIS = MyBase.Columns("CFITRILIS")
            Me.columnCFIPCTLIS = MyBase.Columns("CFIPCTLIS")
            Me.columnCFILOCLIS = MyBase.Columns("CFILOCLIS")
            Me.columnCFIPCULIS = MyBase.Columns("CFIPCULIS")
            Me.columnCFIPR0LIS = MyBase.Columns("CFIPR0LIS")
            Me.columnCFIPR1LIS = MyBase.Columns("CFIPR1LIS")
            Me.columnCFIPR2LIS = MyBase.Columns("CFIPR2LIS")
            Me.columnCFIPR3LIS = MyBase.Columns("CFIPR3LIS")
            Me.columnCFIPR4LIS = MyBase.Columns("CFIPR4LIS")
            Me.columnCFIPR5LIS = MyBase.Columns("CFIPR5LIS")
            Me.columnCFIPR6LIS = MyBase.Columns("CFIPR6LIS")
            Me.columnCFIPR7LIS = MyBase.Columns("CFIPR7LIS")
            Me.columnCFIPR8LIS = MyBase.Columns("CFIPR8LIS")
            Me.columnCFIPR9LIS = MyBase.Columns("CFIPR9LIS")
            Me.columnDESFABCFI = MyBase.Columns("DESFABCFI")
            Me.columnFORFABLIS = MyBase.Columns("FORFABLIS")
            Me.columnDESFORLIS = MyBase.Columns("DESFORLIS")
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
            Me.columnCFIDESGRP = New Global.System.Data.DataColumn("CFIDESGRP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESGRP)
            Me.columnCFIFABLIS = New Global.System.Data.DataColumn("CFIFABLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFABLIS)
            Me.columnCFITRILIS = New Global.System.Data.DataColumn("CFITRILIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITRILIS)
            Me.columnCFIPCTLIS = New Global.System.Data.DataColumn("CFIPCTLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPCTLIS)
            Me.columnCFILOCLIS = New Global.System.Data.DataColumn("CFILOCLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILOCLIS)
            Me.columnCFIPCULIS = New Global.System.Data.DataColumn("CFIPCULIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPCULIS)
            Me.columnCFIPR0LIS = New Global.System.Data.DataColumn("CFIPR0LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR0LIS)
            Me.columnCFIPR1LIS = New Global.System.Data.DataColumn("CFIPR1LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR1LIS)
            Me.columnCFIPR2LIS = New Global.System.Data.DataColumn("CFIPR2LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR2LIS)
            Me.columnCFIPR3LIS = New Global.System.Data.DataColumn("CFIPR3LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR3LIS)
            Me.columnCFIPR4LIS = New Global.System.Data.DataColumn("CFIPR4LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR4LIS)
            Me.columnCFIPR5LIS = New Global.System.Data.DataColumn("CFIPR5LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR5LIS)
            Me.columnCFIPR6LIS = New Global.System.Data.DataColumn("CFIPR6LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR6LIS)
            Me.columnCFIPR7LIS = New Global.System.Data.DataColumn("CFIPR7LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR7LIS)
            Me.columnCFIPR8LIS = New Global.System.Data.DataColumn("CFIPR8LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR8LIS)
            Me.columnCFIPR9LIS = New Global.System.Data.DataColumn("CFIPR9LIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPR9LIS)
            Me.columnDESFABCFI = New Global.System.Data.DataColumn("DESFABCFI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESFABCFI)
            Me.columnFORFABLIS = New Global.System.Data.DataColumn("FORFABLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORFABLIS)
            Me.columnDESFORLIS = New Global.System.Data.DataColumn("DESFORLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESFORLIS)
            Me.columnCFIPR0LIS.DefaultValue = CType("""0""",String)
            Me.columnCFIPR1LIS.DefaultValue = CType("""0""",String)
            Me.columnCFIPR2LIS.DefaultValue = CType("""0""",String)
            Me.columnCFIPR3LIS.DefaultValue = CType("""0""",String)
            Me.columnCFIPR4LIS.DefaultValue = CType("""0""",String)
            Me.columnCFIPR5LIS.DefaultValue = CType("""0""",String)
            Me.columnCFIPR6LIS.DefaultValue = CType("""0""",String)
            Me.columnCFIPR7LIS.DefaultValue = CType("""0""",String)
            Me.columnCFIPR8LIS.DefaultValue = CType("""0""",String)
            Me.columnCFIPR9LIS.DefaultValue = CType("""0""",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newrel_ListaPrecosCompRow() As rel_ListaPrecosCompRow
            Return CType(Me.NewRow,rel_ListaPrecosCompRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ListaPrecosCompRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ListaPrecosCompRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_ListaPrecosCompRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_ListaPrecosCompRowChanged(Me, New rel_ListaPrecosCompRowChangeEvent(CType(e.Row,rel_ListaPrecosCompRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_ListaPrecosCompRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_ListaPrecosCompRowChanging(Me, New rel_ListaPrecosCompRowChangeEvent(CType(e.Row,rel_ListaPrecosCompRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_ListaPrecosCompRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_ListaPrecosCompRowDeleted(Me, New rel_ListaPrecosCompRowChangeEvent(CType(e.Row,rel_ListaPrecosCompRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_ListaPrecosCompRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_ListaPrecosCompRowDeleting(Me, New rel_ListaPrecosCompRowChangeEvent(CType(e.Row,rel_ListaPrecosCompRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removerel_ListaPrecosCompRow(ByVal row As rel_ListaPrecosCompRow)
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
            attribute2.FixedValue = "rel_ListaPrecosCompDataTable"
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
    Partial Public Class rel_ListaPrecosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ListaPrecosRow)
        
        Private columnCFICODLIS As Global.System.Data.DataColumn
        
        Private columnCFIDESLIS As Global.System.Data.DataColumn
        
        Private columnCFIEMBLIS As Global.System.Data.DataColumn
        
        Private columnCFIGRPLIS As Global.System.Data.DataColumn
        
        Private columnCFIDESGRP As Global.System.Data.DataColumn
        
        Private columnCFIFABLIS As Global.System.Data.DataColumn
        
        Private columnCFITRILIS As Global.System.Data.DataColumn
        
        Private columnCFIPCTLIS As Global.System.Data.DataColumn
        
        Private columnCFILOCLIS As Global.System.Data.DataColumn
        
        Private columnCFIPCULIS As Global.System.Data.DataColumn
        
        Private columnDESFABCFI As Global.System.Data.DataColumn
        
        Private columnCFIPRCLIS As Global.System.Data.DataColumn
        
        Private columnCFIFATLIS As Global.System.Data.DataColumn
        
        Private columnCFILUCLIS As Global.System.Data.DataColumn
        
        Private columnFORFABLIS As Global.System.Data.DataColumn
        
        Private columnDESFORLIS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ListaPrecos"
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
        Public ReadOnly Property CFICODLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIDESLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIEMBLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIEMBLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIGRPLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIGRPLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIDESGRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESGRP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIFABLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFABLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFITRILISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITRILIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIPCTLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPCTLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFILOCLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFILOCLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIPCULISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPCULIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DESFABCFIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESFABCFI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIPRCLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPRCLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFIFATLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFATLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CFILUCLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFILUCLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FORFABLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORFABLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DESFORLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESFORLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ListaPrecosRow
            Get
                Return CType(Me.Rows(index),rel_ListaPrecosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_ListaPrecosRowChanging As rel_ListaPrecosRowChangeEventHandler
        
    End Class
    
End Class
