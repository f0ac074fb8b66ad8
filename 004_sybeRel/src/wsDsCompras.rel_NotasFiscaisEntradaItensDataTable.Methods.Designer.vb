Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_NotasFiscaisEntradaItensDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_NotasFiscaisEntradaItensRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFINOEITS = MyBase.Columns("CFINOEITS")
            Me.columnCFIQTDITS = MyBase.Columns("CFIQTDITS")
            Me.columnCFIPROITS = MyBase.Columns("CFIPROITS")
            Me.columnCFIDESITS = MyBase.Columns("CFIDESITS")
            Me.columnCFIEMBITS = MyBase.Columns("CFIEMBITS")
            Me.columnCFIPRCITS = MyBase.Columns("CFIPRCITS")
            Me.columnCFINOPITS = MyBase.Columns("CFINOPITS")
            Me.columnCFIIPIITS = MyBase.Columns("CFIIPIITS")
            Me.columnCFIICMITS = MyBase.Columns("CFIICMITS")
            Me.columnCFIDSCITS = MyBase.Columns("CFIDSCITS")
            Me.columnCFIDS1ITS = MyBase.Columns("CFIDS1ITS")
            Me.columnCFIDS2ITS = MyBase.Columns("CFIDS2ITS")
            Me.columnCFIVSCITS = MyBase.Columns("CFIVSCITS")
            Me.columnCFIVS1ITS = MyBase.Columns("CFIVS1ITS")
            Me.columnCFIVS2ITS = MyBase.Columns("CFIVS2ITS")
            Me.columnSUMPRCITS = MyBase.Columns("SUMPRCITS")
            Me.columnTOTPRCITS = MyBase.Columns("TOTPRCITS")
            Me.columnSUMTOTPRCITS = MyBase.Columns("SUMTOTPRCITS")
            Me.columnCFINLJITS = MyBase.Columns("CFINLJITS")
            Me.columnCFIDATNOE = MyBase.Columns("CFIDATNOE")
            Me.columnCFIDTCNOE = MyBase.Columns("CFIDTCNOE")
            Me.columnTip_Dat = MyBase.Columns("Tip_Dat")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFINOTNOE = MyBase.Columns("CFINOTNOE")
            Me.columnSR_RECNO = MyBase.Columns("SR_RECNO")
            Me.columnCFIFABITS = MyBase.Columns("CFIFABITS")
            Me.columnCFIFANFOR = MyBase.Columns("CFIFANFOR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFINOEITS = New Global.System.Data.DataColumn("CFINOEITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOEITS)
            Me.columnCFIQTDITS = New Global.System.Data.DataColumn("CFIQTDITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITS)
            Me.columnCFIPROITS = New Global.System.Data.DataColumn("CFIPROITS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITS)
            Me.columnCFIDESITS = New Global.System.Data.DataColumn("CFIDESITS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITS)
            Me.columnCFIEMBITS = New Global.System.Data.DataColumn("CFIEMBITS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITS)
            Me.columnCFIPRCITS = New Global.System.Data.DataColumn("CFIPRCITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCITS)
            Me.columnCFINOPITS = New Global.System.Data.DataColumn("CFINOPITS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOPITS)
            Me.columnCFIIPIITS = New Global.System.Data.DataColumn("CFIIPIITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIIPIITS)
            Me.columnCFIICMITS = New Global.System.Data.DataColumn("CFIICMITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIICMITS)
            Me.columnCFIDSCITS = New Global.System.Data.DataColumn("CFIDSCITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCITS)
            Me.columnCFIDS1ITS = New Global.System.Data.DataColumn("CFIDS1ITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDS1ITS)
            Me.columnCFIDS2ITS = New Global.System.Data.DataColumn("CFIDS2ITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDS2ITS)
            Me.columnCFIVSCITS = New Global.System.Data.DataColumn("CFIVSCITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVSCITS)
            Me.columnCFIVS1ITS = New Global.System.Data.DataColumn("CFIVS1ITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVS1ITS)
            Me.columnCFIVS2ITS = New Global.System.Data.DataColumn("CFIVS2ITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVS2ITS)
            Me.columnSUMPRCITS = New Global.System.Data.DataColumn("SUMPRCITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMPRCITS)
            Me.columnTOTPRCITS = New Global.System.Data.DataColumn("TOTPRCITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPRCITS)
            Me.columnSUMTOTPRCITS = New Global.System.Data.DataColumn("SUMTOTPRCITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMTOTPRCITS)
            Me.columnCFINLJITS = New Global.System.Data.DataColumn("CFINLJITS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJITS)
            Me.columnCFIDATNOE = New Global.System.Data.DataColumn("CFIDATNOE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATNOE)
            Me.columnCFIDTCNOE = New Global.System.Data.DataColumn("CFIDTCNOE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTCNOE)
            Me.columnTip_Dat = New Global.System.Data.DataColumn("Tip_Dat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTip_Dat)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFINOTNOE = New Global.System.Data.DataColumn("CFINOTNOE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOTNOE)
            Me.columnSR_RECNO = New Global.System.Data.DataColumn("SR_RECNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSR_RECNO)
            Me.columnCFIFABITS = New Global.System.Data.DataColumn("CFIFABITS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFABITS)
            Me.columnCFIFANFOR = New Global.System.Data.DataColumn("CFIFANFOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANFOR)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_NotasFiscaisEntradaItensRow() As rel_NotasFiscaisEntradaItensRow
            Return CType(Me.NewRow,rel_NotasFiscaisEntradaItensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_NotasFiscaisEntradaItensRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_NotasFiscaisEntradaItensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_NotasFiscaisEntradaItensRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_NotasFiscaisEntradaItensRowChanged(Me, New rel_NotasFiscaisEntradaItensRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaItensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_NotasFiscaisEntradaItensRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_NotasFiscaisEntradaItensRowChanging(Me, New rel_NotasFiscaisEntradaItensRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaItensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_NotasFiscaisEntradaItensRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_NotasFiscaisEntradaItensRowDeleted(Me, New rel_NotasFiscaisEntradaItensRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaItensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_NotasFiscaisEntradaItensRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_NotasFiscaisEntradaItensRowDeleting(Me, New rel_NotasFiscaisEntradaItensRowChangeEvent(CType(e.Row,rel_NotasFiscaisEntradaItensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_NotasFiscaisEntradaItensRow(ByVal row As rel_NotasFiscaisEntradaItensRow)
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
            attribute2.FixedValue = "rel_NotasFiscaisEntradaItensDataTable"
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
    Partial Public Class rel_ComComprasPorLitragemDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComComprasPorLitragemRow)
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnDESCRICAO As Global.System.Data.DataColumn
        
        Private columnF_CFIEMBITS As Global.System.Data.DataColumn
        
        Private columnF_CFIQTDITS As Global.System.Data.DataColumn
        
        Private columnF_CFILTRITS As Global.System.Data.DataColumn
        
        Private columnF_CFIVALITS As Global.System.Data.DataColumn
        
        Private columnINFO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ComComprasPorLitragem"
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
        Public ReadOnly Property CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESCRICAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRICAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_CFIEMBITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_CFIEMBITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_CFIQTDITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_CFIQTDITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_CFILTRITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_CFILTRITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_CFIVALITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_CFIVALITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINFO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ComComprasPorLitragemRow
            Get
                Return CType(Me.Rows(index),rel_ComComprasPorLitragemRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComComprasPorLitragemRowChanging As rel_ComComprasPorLitragemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComComprasPorLitragemRowChanged As rel_ComComprasPorLitragemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComComprasPorLitragemRowDeleting As rel_ComComprasPorLitragemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComComprasPorLitragemRowDeleted As rel_ComComprasPorLitragemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_ComComprasPorLitragemRow(ByVal row As rel_ComComprasPorLitragemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_ComComprasPorLitragemRow(ByVal CODIGO As String, ByVal DESCRICAO As String, ByVal F_CFIEMBITS As String, ByVal F_CFIQTDITS As Decimal, ByVal F_CFILTRITS As Decimal, ByVal F_CFIVALITS As Decimal, ByVal INFO As String) As rel_ComComprasPorLitragemRow
            Dim rowrel_ComComprasPorLitragemRow As rel_ComComprasPorLitragemRow = CType(Me.NewRow,rel_ComComprasPorLitragemRow)
            Dim columnValuesArray() As Object = New Object() {CODIGO, DESCRICAO, F_CFIEMBITS, F_CFIQTDITS, F_CFILTRITS, F_CFIVALITS, INFO}
            rowrel_ComComprasPorLitragemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ComComprasPorLitragemRow)
            Return rowrel_ComComprasPorLitragemRow
        End Function
        
    End Class
    
End Class
