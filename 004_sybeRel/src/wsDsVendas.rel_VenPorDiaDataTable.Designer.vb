Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenPorDiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenPorDiaRow)
        
        Private columnCFICODPED As Global.System.Data.DataColumn
        
        Private columnCFINLJPED As Global.System.Data.DataColumn
        
        Private columnCFIDTEPED As Global.System.Data.DataColumn
        
        Private columnCFICLIPED As Global.System.Data.DataColumn
        
        Private columnCFINCLPED As Global.System.Data.DataColumn
        
        Private columnCFIVICNOT As Global.System.Data.DataColumn
        
        Private columnCFIVALPED As Global.System.Data.DataColumn
        
        Private columnCFIVALPCL As Global.System.Data.DataColumn
        
        Private columnCFIFPGPCL As Global.System.Data.DataColumn
        
        Private columnDESFPGPCL As Global.System.Data.DataColumn
        
        Private columnTOTVICNOT As Global.System.Data.DataColumn
        
        Private columnTOTVALPED As Global.System.Data.DataColumn
        
        Private columnTOTVALPCL As Global.System.Data.DataColumn
        
        Private columnTIPO As Global.System.Data.DataColumn
        
        Private columnEnumerador As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTVICNOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTVICNOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTVALPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTVALPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTVALPCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTVALPCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnumeradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnumerador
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenPorDiaRow
            Get
                Return CType(Me.Rows(index),rel_VenPorDiaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenPorDiaRowChanging As rel_VenPorDiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenPorDiaRowChanged As rel_VenPorDiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenPorDiaRowDeleting As rel_VenPorDiaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenPorDiaRowDeleted As rel_VenPorDiaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_VenPorDiaRow(ByVal row As rel_VenPorDiaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_VenPorDiaRow(ByVal CFICODPED As String, ByVal CFINLJPED As String, ByVal CFIDTEPED As String, ByVal CFICLIPED As String, ByVal CFINCLPED As String, ByVal CFIVICNOT As String, ByVal CFIVALPED As String, ByVal CFIVALPCL As String, ByVal CFIFPGPCL As String, ByVal DESFPGPCL As String, ByVal TOTVICNOT As String, ByVal TOTVALPED As String, ByVal TOTVALPCL As String, ByVal TIPO As Integer, ByVal Enumerador As String) As rel_VenPorDiaRow
            Dim rowrel_VenPorDiaRow As rel_VenPorDiaRow = CType(Me.NewRow,rel_VenPorDiaRow)
            Dim columnValuesArray() As Object = New Object() {CFICODPED, CFINLJPED, CFIDTEPED, CFICLIPED, CFINCLPED, CFIVICNOT, CFIVALPED, CFIVALPCL, CFIFPGPCL, DESFPGPCL, TOTVICNOT, TOTVALPED, TOTVALPCL, TIPO, Enumerador}
            rowrel_VenPorDiaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_VenPorDiaRow)
            Return rowrel_VenPorDiaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_VenPorDiaDataTable = CType(MyBase.Clone,rel_VenPorDiaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_VenPorDiaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFINLJPED = MyBase.Columns("CFINLJPED")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnCFINCLPED = MyBase.Columns("CFINCLPED")
            Me.columnCFIVICNOT = MyBase.Columns("CFIVICNOT")
            Me.columnCFIVALPED = MyBase.Columns("CFIVALPED")
            Me.columnCFIVALPCL = MyBase.Columns("CFIVALPCL")
            Me.columnCFIFPGPCL = MyBase.Columns("CFIFPGPCL")
            Me.columnDESFPGPCL = MyBase.Columns("DESFPGPCL")
            Me.columnTOTVICNOT = MyBase.Columns("TOTVICNOT")
            Me.columnTOTVALPED = MyBase.Columns("TOTVALPED")
            Me.columnTOTVALPCL = MyBase.Columns("TOTVALPCL")
            Me.columnTIPO = MyBase.Columns("TIPO")
            Me.columnEnumerador = MyBase.Columns("Enumerador")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODPED = New Global.System.Data.DataColumn("CFICODPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFINLJPED = New Global.System.Data.DataColumn("CFINLJPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJPED)
            Me.columnCFIDTEPED = New Global.System.Data.DataColumn("CFIDTEPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEPED)
            Me.columnCFICLIPED = New Global.System.Data.DataColumn("CFICLIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIPED)
            Me.columnCFINCLPED = New Global.System.Data.DataColumn("CFINCLPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCLPED)
            Me.columnCFIVICNOT = New Global.System.Data.DataColumn("CFIVICNOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVICNOT)
            Me.columnCFIVALPED = New Global.System.Data.DataColumn("CFIVALPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALPED)
            Me.columnCFIVALPCL = New Global.System.Data.DataColumn("CFIVALPCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALPCL)
            Me.columnCFIFPGPCL = New Global.System.Data.DataColumn("CFIFPGPCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFPGPCL)
            Me.columnDESFPGPCL = New Global.System.Data.DataColumn("DESFPGPCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESFPGPCL)
            Me.columnTOTVICNOT = New Global.System.Data.DataColumn("TOTVICNOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVICNOT)
            Me.columnTOTVALPED = New Global.System.Data.DataColumn("TOTVALPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVALPED)
            Me.columnTOTVALPCL = New Global.System.Data.DataColumn("TOTVALPCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVALPCL)
            Me.columnTIPO = New Global.System.Data.DataColumn("TIPO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO)
            Me.columnEnumerador = New Global.System.Data.DataColumn("Enumerador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnumerador)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_VenPorDiaRow() As rel_VenPorDiaRow
            Return CType(Me.NewRow,rel_VenPorDiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenPorDiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenPorDiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_VenPorDiaRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_VenPorDiaRowChanged(Me, New rel_VenPorDiaRowChangeEvent(CType(e.Row,rel_VenPorDiaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_VenPorDiaRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_VenPorDiaRowChanging(Me, New rel_VenPorDiaRowChangeEvent(CType(e.Row,rel_VenPorDiaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_VenPorDiaRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_VenPorDiaRowDeleted(Me, New rel_VenPorDiaRowChangeEvent(CType(e.Row,rel_VenPorDiaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_VenPorDiaRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_VenPorDiaRowDeleting(Me, New rel_VenPorDiaRowChangeEvent(CType(e.Row,rel_VenPorDiaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_VenPorDiaRow(ByVal row As rel_VenPorDiaRow)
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
            attribute2.FixedValue = "rel_VenPorDiaDataTable"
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
    Partial Public Class rel_VenProdutoCliDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenProdutoCliRow)
        
        Private columnCFIVALREL As Global.System.Data.DataColumn
        
        Private columnCFIDSCREL As Global.System.Data.DataColumn
        
        Private columnCFIPRCREL As Global.System.Data.DataColumn
        
        Private columnCFIPROITE As Global.System.Data.DataColumn
        
        Private columnCFIDESITE As Global.System.Data.DataColumn
        
        Private columnCFIDATITE As Global.System.Data.DataColumn
        
        Private columnCFICODPED As Global.System.Data.DataColumn
        
        Private columnCFICLIPED As Global.System.Data.DataColumn
        
        Private columnCFIFANPED As Global.System.Data.DataColumn
        
        Private columnCFICODLIS As Global.System.Data.DataColumn
        
        Private columnCFIDESLIS As Global.System.Data.DataColumn
        
        Private columnCFIEMBITE As Global.System.Data.DataColumn
        
        Private columnCFISTAITE As Global.System.Data.DataColumn
        
        Private columnCFIMAQLIS As Global.System.Data.DataColumn
        
        Private columnCFIDTEPED As Global.System.Data.DataColumn
        
        Private columnCFISTAPED As Global.System.Data.DataColumn
        
        Private columnCFINLJPED As Global.System.Data.DataColumn
        
        Private columnCFIREPPED As Global.System.Data.DataColumn
        
        Private columnCFICPGPED As Global.System.Data.DataColumn
        
        Private columnCFIRAMPED As Global.System.Data.DataColumn
        
        Private columnCFIREGPED As Global.System.Data.DataColumn
        
        Private columnCFIGRPLIS As Global.System.Data.DataColumn
        
        Private columnCFINOMCLI As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenProdutoCli"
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
        Public ReadOnly Property CFIVALRELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVALREL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIDSCRELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDSCREL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIPRCRELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPRCREL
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
        Public ReadOnly Property CFIDATITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDATITE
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
        Public ReadOnly Property CFICLIPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICLIPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFANPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICODLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIDESLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIEMBITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIEMBITE
            End Get
        End Property
        
    End Class
    
End Class
