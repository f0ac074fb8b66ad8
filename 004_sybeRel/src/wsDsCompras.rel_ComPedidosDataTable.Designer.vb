Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As wsDsCompras = New wsDsCompras()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rel_ComPedidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComPedidosRow)
        
        Private columnCFICODCOM As Global.System.Data.DataColumn
        
        Private columnCFINLJCOM As Global.System.Data.DataColumn
        
        Private columnCFIDTPCOM As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFIPROITC As Global.System.Data.DataColumn
        
        Private columnCFIDESITC As Global.System.Data.DataColumn
        
        Private columnCFIEMBITC As Global.System.Data.DataColumn
        
        Private columnCFIPRCITC As Global.System.Data.DataColumn
        
        Private columnCFIDSCITC As Global.System.Data.DataColumn
        
        Private columnCFIDS1ITC As Global.System.Data.DataColumn
        
        Private columnCFIDS2ITC As Global.System.Data.DataColumn
        
        Private columnCFIIPIITC As Global.System.Data.DataColumn
        
        Private columnCFIICMITC As Global.System.Data.DataColumn
        
        Private columnCFIMVAITC As Global.System.Data.DataColumn
        
        Private columnCFITRIITC As Global.System.Data.DataColumn
        
        Private columnCFIQTRITC As Global.System.Data.DataColumn
        
        Private columnCFIQTDITC As Global.System.Data.DataColumn
        
        Private columnCFIESTITC As Global.System.Data.DataColumn
        
        Private columnPRCCOM As Global.System.Data.DataColumn
        
        Private columnTOTCOM As Global.System.Data.DataColumn
        
        Private columnCFIFORCOM As Global.System.Data.DataColumn
        
        Private columnCFIDTEITC As Global.System.Data.DataColumn
        
        Private columnCFIDTPITC As Global.System.Data.DataColumn
        
        Private columnSUMQTDCFI As Global.System.Data.DataColumn
        
        Private columnSUMQTRCFI As Global.System.Data.DataColumn
        
        Private columnSUMTOTCOM As Global.System.Data.DataColumn
        
        Private columnSUMLITTOT As Global.System.Data.DataColumn
        
        Private columnSUMVQRTOT As Global.System.Data.DataColumn
        
        Private columnSUMVQETOT As Global.System.Data.DataColumn
        
        Private columnCFINCOCOM As Global.System.Data.DataColumn
        
        Private columnCFIVLTCOM As Global.System.Data.DataColumn
        
        Private columnCFIDTECOM As Global.System.Data.DataColumn
        
        Private columnCFIFONFOR As Global.System.Data.DataColumn
        
        Private columnCFICE1FOR As Global.System.Data.DataColumn
        
        Private columnCFICONFOR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ComPedidos"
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
        Public ReadOnly Property CFICODCOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODCOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINLJCOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJCOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTPCOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTPCOM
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIPROITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPROITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDESITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIEMBITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIEMBITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIPRCITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPRCITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDSCITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDSCITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDS1ITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDS1ITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDS2ITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDS2ITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIIPIITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIIPIITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIICMITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIICMITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIMVAITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIMVAITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITRIITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITRIITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIQTRITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIQTRITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIQTDITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIQTDITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIESTITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIESTITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRCCOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRCCOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTCOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTCOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFORCOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFORCOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTEITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTEITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTPITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTPITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMQTDCFIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMQTDCFI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMQTRCFIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMQTRCFI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMTOTCOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMTOTCOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMLITTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMLITTOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMVQRTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMVQRTOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMVQETOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMVQETOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINCOCOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINCOCOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVLTCOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVLTCOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTECOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTECOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFONFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFONFOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICE1FORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICE1FOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICONFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICONFOR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ComPedidosRow
            Get
                Return CType(Me.Rows(index),rel_ComPedidosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComPedidosRowChanging As rel_ComPedidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComPedidosRowChanged As rel_ComPedidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComPedidosRowDeleting As rel_ComPedidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComPedidosRowDeleted As rel_ComPedidosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_ComPedidosRow(ByVal row As rel_ComPedidosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_ComPedidosRow( _
                    ByVal CFICODCOM As String,  _
                    ByVal CFINLJCOM As String,  _
                    ByVal CFIDTPCOM As String,  _
                    ByVal CFIFANLOJ As String,  _
                    ByVal CFIPROITC As String,  _
                    ByVal CFIDESITC As String,  _
                    ByVal CFIEMBITC As String,  _
                    ByVal CFIPRCITC As Decimal,  _
                    ByVal CFIDSCITC As Decimal,  _
                    ByVal CFIDS1ITC As Decimal,  _
                    ByVal CFIDS2ITC As Decimal,  _
                    ByVal CFIIPIITC As Decimal,  _
                    ByVal CFIICMITC As Decimal,  _
                    ByVal CFIMVAITC As Decimal,  _
                    ByVal CFITRIITC As String,  _
                    ByVal CFIQTRITC As Decimal,  _
                    ByVal CFIQTDITC As Decimal,  _
                    ByVal CFIESTITC As String,  _
                    ByVal PRCCOM As Decimal,  _
                    ByVal TOTCOM As Decimal,  _
                    ByVal CFIFORCOM As String,  _
                    ByVal CFIDTEITC As String,  _
                    ByVal CFIDTPITC As String,  _
                    ByVal SUMQTDCFI As Decimal,  _
                    ByVal SUMQTRCFI As Decimal,  _
                    ByVal SUMTOTCOM As Decimal,  _
                    ByVal SUMLITTOT As Decimal,  _
                    ByVal SUMVQRTOT As Decimal,  _
                    ByVal SUMVQETOT As Decimal,  _
                    ByVal CFINCOCOM As String,  _
                    ByVal CFIVLTCOM As String,  _
                    ByVal CFIDTECOM As String,  _
                    ByVal CFIFONFOR As String,  _
                    ByVal CFICE1FOR As String,  _
                    ByVal CFICONFOR As String) As rel_ComPedidosRow
            Dim rowrel_ComPedidosRow As rel_ComPedidosRow = CType(Me.NewRow,rel_ComPedidosRow)
            Dim columnValuesArray() As Object = New Object() {CFICODCOM, CFINLJCOM, CFIDTPCOM, CFIFANLOJ, CFIPROITC, CFIDESITC, CFIEMBITC, CFIPRCITC, CFIDSCITC, CFIDS1ITC, CFIDS2ITC, CFIIPIITC, CFIICMITC, CFIMVAITC, CFITRIITC, CFIQTRITC, CFIQTDITC, CFIESTITC, PRCCOM, TOTCOM, CFIFORCOM, CFIDTEITC, CFIDTPITC, SUMQTDCFI, SUMQTRCFI, SUMTOTCOM, SUMLITTOT, SUMVQRTOT, SUMVQETOT, CFINCOCOM, CFIVLTCOM, CFIDTECOM, CFIFONFOR, CFICE1FOR, CFICONFOR}
            rowrel_ComPedidosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ComPedidosRow)
            Return rowrel_ComPedidosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ComPedidosDataTable = CType(MyBase.Clone,rel_ComPedidosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ComPedidosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODCOM = MyBase.Columns("CFICODCOM")
            Me.columnCFINLJCOM = MyBase.Columns("CFINLJCOM")
            Me.columnCFIDTPCOM = MyBase.Columns("CFIDTPCOM")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFIPROITC = MyBase.Columns("CFIPROITC")
            Me.columnCFIDESITC = MyBase.Columns("CFIDESITC")
            Me.columnCFIEMBITC = MyBase.Columns("CFIEMBITC")
            Me.columnCFIPRCITC = MyBase.Columns("CFIPRCITC")
            Me.columnCFIDSCITC = MyBase.Columns("CFIDSCITC")
            Me.columnCFIDS1ITC = MyBase.Columns("CFIDS1ITC")
            Me.columnCFIDS2ITC = MyBase.Columns("CFIDS2ITC")
            Me.columnCFIIPIITC = MyBase.Columns("CFIIPIITC")
            Me.columnCFIICMITC = MyBase.Columns("CFIICMITC")
            Me.columnCFIMVAITC = MyBase.Columns("CFIMVAITC")
            Me.columnCFITRIITC = MyBase.Columns("CFITRIITC")
            Me.columnCFIQTRITC = MyBase.Columns("CFIQTRITC")
            Me.columnCFIQTDITC = MyBase.Columns("CFIQTDITC")
            Me.columnCFIESTITC = MyBase.Columns("CFIESTITC")
            Me.columnPRCCOM = MyBase.Columns("PRCCOM")
            Me.columnTOTCOM = MyBase.Columns("TOTCOM")
            Me.columnCFIFORCOM = MyBase.Columns("CFIFORCOM")
            Me.columnCFIDTEITC = MyBase.Columns("CFIDTEITC")
            Me.columnCFIDTPITC = MyBase.Columns("CFIDTPITC")
            Me.columnSUMQTDCFI = MyBase.Columns("SUMQTDCFI")
            Me.columnSUMQTRCFI = MyBase.Columns("SUMQTRCFI")
            Me.columnSUMTOTCOM = MyBase.Columns("SUMTOTCOM")
            Me.columnSUMLITTOT = MyBase.Columns("SUMLITTOT")
            Me.columnSUMVQRTOT = MyBase.Columns("SUMVQRTOT")
            Me.columnSUMVQETOT = MyBase.Columns("SUMVQETOT")
            Me.columnCFINCOCOM = MyBase.Columns("CFINCOCOM")
            Me.columnCFIVLTCOM = MyBase.Columns("CFIVLTCOM")
            Me.columnCFIDTECOM = MyBase.Columns("CFIDTECOM")
            Me.columnCFIFONFOR = MyBase.Columns("CFIFONFOR")
            Me.columnCFICE1FOR = MyBase.Columns("CFICE1FOR")
            Me.columnCFICONFOR = MyBase.Columns("CFICONFOR")
        End Sub
        
    End Class
    
End Class
