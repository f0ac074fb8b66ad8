Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ImpressaoCarneFinanciamentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ImpressaoCarneFinanciamentoRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ImpressaoCarneFinanciamentoRowChanging As rel_ImpressaoCarneFinanciamentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ImpressaoCarneFinanciamentoRowChanged As rel_ImpressaoCarneFinanciamentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ImpressaoCarneFinanciamentoRowDeleting As rel_ImpressaoCarneFinanciamentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ImpressaoCarneFinanciamentoRowDeleted As rel_ImpressaoCarneFinanciamentoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_ImpressaoCarneFinanciamentoRow(ByVal row As rel_ImpressaoCarneFinanciamentoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_ImpressaoCarneFinanciamentoRow(ByVal CFIDOCPCL As String, ByVal CFICODPCL As String, ByVal CFICCOPCL As String, ByVal CFINOMCLI As String, ByVal CFICODCLI As String, ByVal CFIEN1CLI As String, ByVal CFIBA1CLI As String, ByVal CFICI1CLI As String, ByVal CFIFO1CLI As String, ByVal CFIVALPED As String, ByVal CFIVALDUP As String, ByVal CFIDTVDUP As String) As rel_ImpressaoCarneFinanciamentoRow
            Dim rowrel_ImpressaoCarneFinanciamentoRow As rel_ImpressaoCarneFinanciamentoRow = CType(Me.NewRow,rel_ImpressaoCarneFinanciamentoRow)
            Dim columnValuesArray() As Object = New Object() {CFIDOCPCL, CFICODPCL, CFICCOPCL, CFINOMCLI, CFICODCLI, CFIEN1CLI, CFIBA1CLI, CFICI1CLI, CFIFO1CLI, CFIVALPED, CFIVALDUP, CFIDTVDUP}
            rowrel_ImpressaoCarneFinanciamentoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ImpressaoCarneFinanciamentoRow)
            Return rowrel_ImpressaoCarneFinanciamentoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ImpressaoCarneFinanciamentoDataTable = CType(MyBase.Clone,rel_ImpressaoCarneFinanciamentoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ImpressaoCarneFinanciamentoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIDOCPCL = MyBase.Columns("CFIDOCPCL")
            Me.columnCFICODPCL = MyBase.Columns("CFICODPCL")
            Me.columnCFICCOPCL = MyBase.Columns("CFICCOPCL")
            Me.columnCFINOMCLI = MyBase.Columns("CFINOMCLI")
            Me.columnCFICODCLI = MyBase.Columns("CFICODCLI")
            Me.columnCFIEN1CLI = MyBase.Columns("CFIEN1CLI")
            Me.columnCFIBA1CLI = MyBase.Columns("CFIBA1CLI")
            Me.columnCFICI1CLI = MyBase.Columns("CFICI1CLI")
            Me.columnCFIFO1CLI = MyBase.Columns("CFIFO1CLI")
            Me.columnCFIVALPED = MyBase.Columns("CFIVALPED")
            Me.columnCFIVALDUP = MyBase.Columns("CFIVALDUP")
            Me.columnCFIDTVDUP = MyBase.Columns("CFIDTVDUP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIDOCPCL = New Global.System.Data.DataColumn("CFIDOCPCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDOCPCL)
            Me.columnCFICODPCL = New Global.System.Data.DataColumn("CFICODPCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPCL)
            Me.columnCFICCOPCL = New Global.System.Data.DataColumn("CFICCOPCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICCOPCL)
            Me.columnCFINOMCLI = New Global.System.Data.DataColumn("CFINOMCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMCLI)
            Me.columnCFICODCLI = New Global.System.Data.DataColumn("CFICODCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODCLI)
            Me.columnCFIEN1CLI = New Global.System.Data.DataColumn("CFIEN1CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEN1CLI)
            Me.columnCFIBA1CLI = New Global.System.Data.DataColumn("CFIBA1CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBA1CLI)
            Me.columnCFICI1CLI = New Global.System.Data.DataColumn("CFICI1CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICI1CLI)
            Me.columnCFIFO1CLI = New Global.System.Data.DataColumn("CFIFO1CLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFO1CLI)
            Me.columnCFIVALPED = New Global.System.Data.DataColumn("CFIVALPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALPED)
            Me.columnCFIVALDUP = New Global.System.Data.DataColumn("CFIVALDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALDUP)
            Me.columnCFIDTVDUP = New Global.System.Data.DataColumn("CFIDTVDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTVDUP)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_ImpressaoCarneFinanciamentoRow() As rel_ImpressaoCarneFinanciamentoRow
            Return CType(Me.NewRow,rel_ImpressaoCarneFinanciamentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ImpressaoCarneFinanciamentoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ImpressaoCarneFinanciamentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_ImpressaoCarneFinanciamentoRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_ImpressaoCarneFinanciamentoRowChanged(Me, New rel_ImpressaoCarneFinanciamentoRowChangeEvent(CType(e.Row,rel_ImpressaoCarneFinanciamentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_ImpressaoCarneFinanciamentoRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_ImpressaoCarneFinanciamentoRowChanging(Me, New rel_ImpressaoCarneFinanciamentoRowChangeEvent(CType(e.Row,rel_ImpressaoCarneFinanciamentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_ImpressaoCarneFinanciamentoRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_ImpressaoCarneFinanciamentoRowDeleted(Me, New rel_ImpressaoCarneFinanciamentoRowChangeEvent(CType(e.Row,rel_ImpressaoCarneFinanciamentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_ImpressaoCarneFinanciamentoRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_ImpressaoCarneFinanciamentoRowDeleting(Me, New rel_ImpressaoCarneFinanciamentoRowChangeEvent(CType(e.Row,rel_ImpressaoCarneFinanciamentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_ImpressaoCarneFinanciamentoRow(ByVal row As rel_ImpressaoCarneFinanciamentoRow)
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
            attribute2.FixedValue = "rel_ImpressaoCarneFinanciamentoDataTable"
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
    Partial Public Class rel_VenLitragemPorDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenLitragemPorRow)
        
        Private columnR_CFICLIPED As Global.System.Data.DataColumn
        
        Private columnR_CFIFANCLI As Global.System.Data.DataColumn
        
        Private columnR_CFIESTCLI As Global.System.Data.DataColumn
        
        Private columnR_CFICIDCLI As Global.System.Data.DataColumn
        
        Private columnR_CFIPROITE As Global.System.Data.DataColumn
        
        Private columnR_CFIDESLIS As Global.System.Data.DataColumn
        
        Private columnR_CFIEMBLIS As Global.System.Data.DataColumn
        
        Private columnR_CFIGRPLIS As Global.System.Data.DataColumn
        
        Private columnR_CFIDESGRP As Global.System.Data.DataColumn
        
        Private columnR_CFICODMAQ As Global.System.Data.DataColumn
        
        Private columnR_CFISOFMAQ As Global.System.Data.DataColumn
        
        Private columnR_CFIREGCLI As Global.System.Data.DataColumn
        
        Private columnR_CFIDESREG As Global.System.Data.DataColumn
        
        Private columnR_CFIREPPED As Global.System.Data.DataColumn
        
        Private columnR_CFINOMREP As Global.System.Data.DataColumn
        
        Private columnR_CFILITCOV As Global.System.Data.DataColumn
        
        Private columnQTDCLI As Global.System.Data.DataColumn
        
        Private columnQTDVEN As Global.System.Data.DataColumn
        
        Private columnLTRUNI As Global.System.Data.DataColumn
        
        Private columnVALOR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenLitragemPor"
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
        Public ReadOnly Property R_CFICLIPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFICLIPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIFANCLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIFANCLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIESTCLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIESTCLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFICIDCLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFICIDCLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIPROITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIPROITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIDESLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIDESLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIEMBLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIEMBLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIGRPLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIGRPLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIDESGRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIDESGRP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFICODMAQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFICODMAQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFISOFMAQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFISOFMAQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIREGCLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIREGCLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIDESREGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIDESREG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFIREPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFIREPPED
            End Get
        End Property
        
    End Class
    
End Class
