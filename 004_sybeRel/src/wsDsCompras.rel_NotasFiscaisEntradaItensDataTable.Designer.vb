Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_NotasFiscaisEntradaPagtosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_NotasFiscaisEntradaPagtosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_NotasFiscaisEntradaPagtosRowChanging(Me, New rel_NotasFiscaisEntradaPagtosRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaPagtosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rel_NotasFiscaisEntradaPagtosRowDeleted(Me, New rel_NotasFiscaisEntradaPagtosRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaPagtosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rel_NotasFiscaisEntradaPagtosRowDeleting(Me, New rel_NotasFiscaisEntradaPagtosRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaPagtosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_NotasFiscaisEntradaPagtosRow(ByVal row As rel_NotasFiscaisEntradaPagtosRow)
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
            attribute2.FixedValue = "rel_NotasFiscaisEntradaPagtosDataTable"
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
    Partial Public Class rel_NotasFiscaisEntradaItensDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_NotasFiscaisEntradaItensRow)
        
        Private columnCFINOEITS As Global.System.Data.DataColumn
        
        Private columnCFIQTDITS As Global.System.Data.DataColumn
        
        Private columnCFIPROITS As Global.System.Data.DataColumn
        
        Private columnCFIDESITS As Global.System.Data.DataColumn
        
        Private columnCFIEMBITS As Global.System.Data.DataColumn
        
        Private columnCFIPRCITS As Global.System.Data.DataColumn
        
        Private columnCFINOPITS As Global.System.Data.DataColumn
        
        Private columnCFIIPIITS As Global.System.Data.DataColumn
        
        Private columnCFIICMITS As Global.System.Data.DataColumn
        
        Private columnCFIDSCITS As Global.System.Data.DataColumn
        
        Private columnCFIDS1ITS As Global.System.Data.DataColumn
        
        Private columnCFIDS2ITS As Global.System.Data.DataColumn
        
        Private columnCFIVSCITS As Global.System.Data.DataColumn
        
        Private columnCFIVS1ITS As Global.System.Data.DataColumn
        
        Private columnCFIVS2ITS As Global.System.Data.DataColumn
        
        Private columnSUMPRCITS As Global.System.Data.DataColumn
        
        Private columnTOTPRCITS As Global.System.Data.DataColumn
        
        Private columnSUMTOTPRCITS As Global.System.Data.DataColumn
        
        Private columnCFINLJITS As Global.System.Data.DataColumn
        
        Private columnCFIDATNOE As Global.System.Data.DataColumn
        
        Private columnCFIDTCNOE As Global.System.Data.DataColumn
        
        Private columnTip_Dat As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFINOTNOE As Global.System.Data.DataColumn
        
        Private columnSR_RECNO As Global.System.Data.DataColumn
        
        Private columnCFIFABITS As Global.System.Data.DataColumn
        
        Private columnCFIFANFOR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_NotasFiscaisEntradaItens"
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
        Public ReadOnly Property CFINOEITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOEITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIQTDITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIQTDITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIPROITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPROITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDESITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIEMBITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIEMBITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIPRCITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPRCITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINOPITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOPITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIIPIITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIIPIITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIICMITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIICMITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDSCITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDSCITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDS1ITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDS1ITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDS2ITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDS2ITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVSCITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVSCITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVS1ITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVS1ITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVS2ITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVS2ITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMPRCITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMPRCITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTPRCITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTPRCITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMTOTPRCITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMTOTPRCITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINLJITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDATNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDATNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTCNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTCNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Tip_DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTip_Dat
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
        Public ReadOnly Property CFINOTNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOTNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SR_RECNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSR_RECNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFABITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFABITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFANFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANFOR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_NotasFiscaisEntradaItensRow
            Get
                Return CType(Me.Rows(index),rel_NotasFiscaisEntradaItensRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_NotasFiscaisEntradaItensRowChanging As rel_NotasFiscaisEntradaItensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_NotasFiscaisEntradaItensRowChanged As rel_NotasFiscaisEntradaItensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_NotasFiscaisEntradaItensRowDeleting As rel_NotasFiscaisEntradaItensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_NotasFiscaisEntradaItensRowDeleted As rel_NotasFiscaisEntradaItensRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_NotasFiscaisEntradaItensRow(ByVal row As rel_NotasFiscaisEntradaItensRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_NotasFiscaisEntradaItensRow( _
                    ByVal CFINOEITS As Decimal,  _
                    ByVal CFIQTDITS As Decimal,  _
                    ByVal CFIPROITS As String,  _
                    ByVal CFIDESITS As String,  _
                    ByVal CFIEMBITS As String,  _
                    ByVal CFIPRCITS As Decimal,  _
                    ByVal CFINOPITS As String,  _
                    ByVal CFIIPIITS As Decimal,  _
                    ByVal CFIICMITS As Decimal,  _
                    ByVal CFIDSCITS As Decimal,  _
                    ByVal CFIDS1ITS As Decimal,  _
                    ByVal CFIDS2ITS As Decimal,  _
                    ByVal CFIVSCITS As Decimal,  _
                    ByVal CFIVS1ITS As Decimal,  _
                    ByVal CFIVS2ITS As Decimal,  _
                    ByVal SUMPRCITS As Decimal,  _
                    ByVal TOTPRCITS As Decimal,  _
                    ByVal SUMTOTPRCITS As Decimal,  _
                    ByVal CFINLJITS As Decimal,  _
                    ByVal CFIDATNOE As Date,  _
                    ByVal CFIDTCNOE As Date,  _
                    ByVal Tip_Dat As String,  _
                    ByVal CFIFANLOJ As String,  _
                    ByVal CFINOTNOE As String,  _
                    ByVal SR_RECNO As String,  _
                    ByVal CFIFABITS As String,  _
                    ByVal CFIFANFOR As String) As rel_NotasFiscaisEntradaItensRow
            Dim rowrel_NotasFiscaisEntradaItensRow As rel_NotasFiscaisEntradaItensRow = CType(Me.NewRow,rel_NotasFiscaisEntradaItensRow)
            Dim columnValuesArray() As Object = New Object() {CFINOEITS, CFIQTDITS, CFIPROITS, CFIDESITS, CFIEMBITS, CFIPRCITS, CFINOPITS, CFIIPIITS, CFIICMITS, CFIDSCITS, CFIDS1ITS, CFIDS2ITS, CFIVSCITS, CFIVS1ITS, CFIVS2ITS, SUMPRCITS, TOTPRCITS, SUMTOTPRCITS, CFINLJITS, CFIDATNOE, CFIDTCNOE, Tip_Dat, CFIFANLOJ, CFINOTNOE, SR_RECNO, CFIFABITS, CFIFANFOR}
            rowrel_NotasFiscaisEntradaItensRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_NotasFiscaisEntradaItensRow)
            Return rowrel_NotasFiscaisEntradaItensRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_NotasFiscaisEntradaItensDataTable = CType(MyBase.Clone,rel_NotasFiscaisEntradaItensDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_NotasFiscaisEntradaItensDataTable()
        End Function
        
    End Class
    
End Class
