Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_NotasFiscaisEntradaDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_NotasFiscaisEntradaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODNOE = New Global.System.Data.DataColumn("CFICODNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODNOE)
            Me.columnCFIDATNOE = New Global.System.Data.DataColumn("CFIDATNOE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATNOE)
            Me.columnCFIPEDNOE = New Global.System.Data.DataColumn("CFIPEDNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPEDNOE)
            Me.columnCFIDTCNOE = New Global.System.Data.DataColumn("CFIDTCNOE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTCNOE)
            Me.columnCFICFONOE = New Global.System.Data.DataColumn("CFICFONOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICFONOE)
            Me.columnCFINOTNOE = New Global.System.Data.DataColumn("CFINOTNOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOTNOE)
            Me.columnCFINLJNOE = New Global.System.Data.DataColumn("CFINLJNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJNOE)
            Me.columnCFICPVNOE = New Global.System.Data.DataColumn("CFICPVNOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPVNOE)
            Me.columnCFIBICNOE = New Global.System.Data.DataColumn("CFIBICNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBICNOE)
            Me.columnCFIVICNOE = New Global.System.Data.DataColumn("CFIVICNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVICNOE)
            Me.columnCFIBISNOE = New Global.System.Data.DataColumn("CFIBISNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBISNOE)
            Me.columnCFIVISNOE = New Global.System.Data.DataColumn("CFIVISNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVISNOE)
            Me.columnCFIVIPNOE = New Global.System.Data.DataColumn("CFIVIPNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVIPNOE)
            Me.columnCFIFRENOE = New Global.System.Data.DataColumn("CFIFRENOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFRENOE)
            Me.columnCFISEGNOE = New Global.System.Data.DataColumn("CFISEGNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISEGNOE)
            Me.columnCFIVALNOE = New Global.System.Data.DataColumn("CFIVALNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALNOE)
            Me.columnCFIFRTNOE = New Global.System.Data.DataColumn("CFIFRTNOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFRTNOE)
            Me.columnCFINOPNOE = New Global.System.Data.DataColumn("CFINOPNOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOPNOE)
            Me.columnCFINO2NOE = New Global.System.Data.DataColumn("CFINO2NOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINO2NOE)
            Me.columnCFIDSCNOE = New Global.System.Data.DataColumn("CFIDSCNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCNOE)
            Me.columnCONNOENOE = New Global.System.Data.DataColumn("CONNOENOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONNOENOE)
            Me.columnSUMVALNOE = New Global.System.Data.DataColumn("SUMVALNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMVALNOE)
            Me.columnSUMVICNOE = New Global.System.Data.DataColumn("SUMVICNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMVICNOE)
            Me.columnTOTVICNOE = New Global.System.Data.DataColumn("TOTVICNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVICNOE)
            Me.columnSUMVISNOE = New Global.System.Data.DataColumn("SUMVISNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMVISNOE)
            Me.columnTOTVISNOE = New Global.System.Data.DataColumn("TOTVISNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVISNOE)
            Me.columnSUMVIPNOE = New Global.System.Data.DataColumn("SUMVIPNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMVIPNOE)
            Me.columnTOTVIPNOE = New Global.System.Data.DataColumn("TOTVIPNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVIPNOE)
            Me.columnSUMVFSNOE = New Global.System.Data.DataColumn("SUMVFSNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMVFSNOE)
            Me.columnTOTVFSNOE = New Global.System.Data.DataColumn("TOTVFSNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVFSNOE)
            Me.columnSUMDSCNOE = New Global.System.Data.DataColumn("SUMDSCNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMDSCNOE)
            Me.columnTOTDSCNOE = New Global.System.Data.DataColumn("TOTDSCNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTDSCNOE)
            Me.columnTOTVALNOE = New Global.System.Data.DataColumn("TOTVALNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVALNOE)
            Me.columnITSTOTNOE = New Global.System.Data.DataColumn("ITSTOTNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITSTOTNOE)
            Me.columnITSDSCNOE = New Global.System.Data.DataColumn("ITSDSCNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITSDSCNOE)
            Me.columnTip_Dat = New Global.System.Data.DataColumn("Tip_Dat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTip_Dat)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFIFANFOR = New Global.System.Data.DataColumn("CFIFANFOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANFOR)
            Me.columnCFIVFSNOE = New Global.System.Data.DataColumn("CFIVFSNOE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVFSNOE)
            Me.columnCFIFPCNOE = New Global.System.Data.DataColumn("CFIFPCNOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFPCNOE)
            Me.columnCFIOUTNOE = New Global.System.Data.DataColumn("CFIOUTNOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIOUTNOE)
            Me.columnCFIVSFNOE = New Global.System.Data.DataColumn("CFIVSFNOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVSFNOE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_NotasFiscaisEntradaRow() As rel_NotasFiscaisEntradaRow
            Return CType(Me.NewRow,rel_NotasFiscaisEntradaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_NotasFiscaisEntradaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_NotasFiscaisEntradaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_NotasFiscaisEntradaRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_NotasFiscaisEntradaRowChanged(Me, New rel_NotasFiscaisEntradaRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_NotasFiscaisEntradaRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_NotasFiscaisEntradaRowChanging(Me, New rel_NotasFiscaisEntradaRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_NotasFiscaisEntradaRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_NotasFiscaisEntradaRowDeleted(Me, New rel_NotasFiscaisEntradaRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_NotasFiscaisEntradaRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_NotasFiscaisEntradaRowDeleting(Me, New rel_NotasFiscaisEntradaRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_NotasFiscaisEntradaRow(ByVal row As rel_NotasFiscaisEntradaRow)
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
            attribute2.FixedValue = "rel_NotasFiscaisEntradaDataTable"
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
    Partial Public Class rel_ComEspelhoPedidoParametersDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComEspelhoPedidoParametersRow)
        
        Private columnJOSESILVA As Global.System.Data.DataColumn
        
        Private columnCFIDC2CTR As Global.System.Data.DataColumn
        
        Private columnHeaderCodigo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ComEspelhoPedidoParameters"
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
        Public ReadOnly Property JOSESILVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOSESILVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDC2CTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDC2CTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HeaderCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderCodigo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ComEspelhoPedidoParametersRow
            Get
                Return CType(Me.Rows(index),rel_ComEspelhoPedidoParametersRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComEspelhoPedidoParametersRowChanging As rel_ComEspelhoPedidoParametersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComEspelhoPedidoParametersRowChanged As rel_ComEspelhoPedidoParametersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComEspelhoPedidoParametersRowDeleting As rel_ComEspelhoPedidoParametersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComEspelhoPedidoParametersRowDeleted As rel_ComEspelhoPedidoParametersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_ComEspelhoPedidoParametersRow(ByVal row As rel_ComEspelhoPedidoParametersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_ComEspelhoPedidoParametersRow(ByVal JOSESILVA As String, ByVal CFIDC2CTR As Integer, ByVal HeaderCodigo As String) As rel_ComEspelhoPedidoParametersRow
            Dim rowrel_ComEspelhoPedidoParametersRow As rel_ComEspelhoPedidoParametersRow = CType(Me.NewRow,rel_ComEspelhoPedidoParametersRow)
            Dim columnValuesArray() As Object = New Object() {JOSESILVA, CFIDC2CTR, HeaderCodigo}
            rowrel_ComEspelhoPedidoParametersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ComEspelhoPedidoParametersRow)
            Return rowrel_ComEspelhoPedidoParametersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ComEspelhoPedidoParametersDataTable = CType(MyBase.Clone,rel_ComEspelhoPedidoParametersDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
