Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ResumoProdutosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ResumoProdutosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTPCUITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTPCUITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTPRCITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTPRCITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTMEDLUCROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTMEDLUCRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUMQTDITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMQTDITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUMPCUITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMPCUITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUMPRCITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMPRCITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUMMEDLUCROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMMEDLUCRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFABLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFABLIS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ResumoProdutosRow
            Get
                Return CType(Me.Rows(index),rel_ResumoProdutosRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_ResumoProdutosRow(ByVal row As rel_ResumoProdutosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_ResumoProdutosRow(ByVal CFIPROITE As String, ByVal CFIDESITE As String, ByVal CFIEMBITE As String, ByVal CFIESTLIS As String, ByVal CFIPCULIS As String, ByVal CFIREPPED As String, ByVal CFINOMREP As String, ByVal CFIQTDITE As String, ByVal CFIPCUITE As String, ByVal CFIPRCITE As String, ByVal MEDPCUITE As String, ByVal MEDPRCITE As String, ByVal MEDLUCRO As String, ByVal TOTQTDITE As String, ByVal TOTPCUITE As String, ByVal TOTPRCITE As String, ByVal TOTMEDLUCRO As String, ByVal SUMQTDITE As String, ByVal SUMPCUITE As String, ByVal SUMPRCITE As String, ByVal SUMMEDLUCRO As String, ByVal CFIFABLIS As String) As rel_ResumoProdutosRow
            Dim rel_ResumoProdutosRowrel_ResumoProdutosRow As rel_ResumoProdutosRow = CType(Me.NewRow,rel_ResumoProdutosRow)
            Dim columnValuesArray() As Object = New Object() {CFIPROITE, CFIDESITE, CFIEMBITE, CFIESTLIS, CFIPCULIS, CFIREPPED, CFINOMREP, CFIQTDITE, CFIPCUITE, CFIPRCITE, MEDPCUITE, MEDPRCITE, MEDLUCRO, TOTQTDITE, TOTPCUITE, TOTPRCITE, TOTMEDLUCRO, SUMQTDITE, SUMPCUITE, SUMPRCITE, SUMMEDLUCRO, CFIFABLIS}
            rel_ResumoProdutosRowrel_ResumoProdutosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rel_ResumoProdutosRowrel_ResumoProdutosRow)
            Return rel_ResumoProdutosRowrel_ResumoProdutosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ResumoProdutosDataTable = CType(MyBase.Clone,rel_ResumoProdutosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ResumoProdutosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFIESTLIS = MyBase.Columns("CFIESTLIS")
            Me.columnCFIPCULIS = MyBase.Columns("CFIPCULIS")
            Me.columnCFIREPPED = MyBase.Columns("CFIREPPED")
            Me.columnCFINOMREP = MyBase.Columns("CFINOMREP")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
            Me.columnCFIPCUITE = MyBase.Columns("CFIPCUITE")
            Me.columnCFIPRCITE = MyBase.Columns("CFIPRCITE")
            Me.columnMEDPCUITE = MyBase.Columns("MEDPCUITE")
            Me.columnMEDPRCITE = MyBase.Columns("MEDPRCITE")
            Me.columnMEDLUCRO = MyBase.Columns("MEDLUCRO")
            Me.columnTOTQTDITE = MyBase.Columns("TOTQTDITE")
            Me.columnTOTPCUITE = MyBase.Columns("TOTPCUITE")
            Me.columnTOTPRCITE = MyBase.Columns("TOTPRCITE")
            Me.columnTOTMEDLUCRO = MyBase.Columns("TOTMEDLUCRO")
            Me.columnSUMQTDITE = MyBase.Columns("SUMQTDITE")
            Me.columnSUMPCUITE = MyBase.Columns("SUMPCUITE")
            Me.columnSUMPRCITE = MyBase.Columns("SUMPRCITE")
            Me.columnSUMMEDLUCRO = MyBase.Columns("SUMMEDLUCRO")
            Me.columnCFIFABLIS = MyBase.Columns("CFIFABLIS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIPROITE = New Global.System.Data.DataColumn("CFIPROITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITE)
            Me.columnCFIDESITE = New Global.System.Data.DataColumn("CFIDESITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITE)
            Me.columnCFIEMBITE = New Global.System.Data.DataColumn("CFIEMBITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITE)
            Me.columnCFIESTLIS = New Global.System.Data.DataColumn("CFIESTLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIESTLIS)
            Me.columnCFIPCULIS = New Global.System.Data.DataColumn("CFIPCULIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPCULIS)
            Me.columnCFIREPPED = New Global.System.Data.DataColumn("CFIREPPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREPPED)
            Me.columnCFINOMREP = New Global.System.Data.DataColumn("CFINOMREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMREP)
            Me.columnCFIQTDITE = New Global.System.Data.DataColumn("CFIQTDITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITE)
            Me.columnCFIPCUITE = New Global.System.Data.DataColumn("CFIPCUITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPCUITE)
            Me.columnCFIPRCITE = New Global.System.Data.DataColumn("CFIPRCITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCITE)
            Me.columnMEDPCUITE = New Global.System.Data.DataColumn("MEDPCUITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDPCUITE)
            Me.columnMEDPRCITE = New Global.System.Data.DataColumn("MEDPRCITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDPRCITE)
            Me.columnMEDLUCRO = New Global.System.Data.DataColumn("MEDLUCRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDLUCRO)
            Me.columnTOTQTDITE = New Global.System.Data.DataColumn("TOTQTDITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTQTDITE)
            Me.columnTOTPCUITE = New Global.System.Data.DataColumn("TOTPCUITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPCUITE)
            Me.columnTOTPRCITE = New Global.System.Data.DataColumn("TOTPRCITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPRCITE)
            Me.columnTOTMEDLUCRO = New Global.System.Data.DataColumn("TOTMEDLUCRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTMEDLUCRO)
            Me.columnSUMQTDITE = New Global.System.Data.DataColumn("SUMQTDITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMQTDITE)
            Me.columnSUMPCUITE = New Global.System.Data.DataColumn("SUMPCUITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMPCUITE)
            Me.columnSUMPRCITE = New Global.System.Data.DataColumn("SUMPRCITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMPRCITE)
            Me.columnSUMMEDLUCRO = New Global.System.Data.DataColumn("SUMMEDLUCRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMMEDLUCRO)
            Me.columnCFIFABLIS = New Global.System.Data.DataColumn("CFIFABLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFABLIS)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_ResumoProdutosRow() As rel_ResumoProdutosRow
            Return CType(Me.NewRow,rel_ResumoProdutosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ResumoProdutosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ResumoProdutosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rel_ResumoProdutosRowChanged(Me, New rel_ResumoProdutosRowChangeEvent(CType(e.Row,rel_ResumoProdutosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_ResumoProdutosRowChanging(Me, New rel_ResumoProdutosRowChangeEvent(CType(e.Row,rel_ResumoProdutosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rel_ResumoProdutosRowDeleted(Me, New rel_ResumoProdutosRowChangeEvent(CType(e.Row,rel_ResumoProdutosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rel_ResumoProdutosRowDeleting(Me, New rel_ResumoProdutosRowChangeEvent(CType(e.Row,rel_ResumoProdutosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_ResumoProdutosRow(ByVal row As rel_ResumoProdutosRow)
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
            attribute2.FixedValue = "rel_ResumoProdutosDataTable"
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
    Partial Public Class rel_VenRepresentanteDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenRepresentanteRow)
        
        Private columnCFIREPPED As Global.System.Data.DataColumn
        
        Private columnCFINOMREP As Global.System.Data.DataColumn
        
        Private columnCFIPROITE As Global.System.Data.DataColumn
        
        Private columnCFIDESITE As Global.System.Data.DataColumn
        
        Private columnCFIEMBITE As Global.System.Data.DataColumn
        
        Private columnCFIPEDITE As Global.System.Data.DataColumn
        
        Private columnCFIDATITE As Global.System.Data.DataColumn
        
        Private columnCFIQTDITE As Global.System.Data.DataColumn
        
        Private columnCFIPRCITE As Global.System.Data.DataColumn
        
        Private columnPRECO As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnTOTQTDREP As Global.System.Data.DataColumn
        
        Private columnTOTPRCREP As Global.System.Data.DataColumn
        
        Private columnTOTQTDGER As Global.System.Data.DataColumn
        
        Private columnTOTPRCGER As Global.System.Data.DataColumn
        
        Private columnMEDLUCREP As Global.System.Data.DataColumn
        
        Private columnMEDLUCGER As Global.System.Data.DataColumn
        
        Private columnPROSEMLUC As Global.System.Data.DataColumn
        
        Private columnPROCOMLUC As Global.System.Data.DataColumn
        
        Private columnCFILISPED As Global.System.Data.DataColumn
        
        Private columnCFICODCLI As Global.System.Data.DataColumn
        
        Private columnCFIFANCLI As Global.System.Data.DataColumn
        
        Private columnNOTA As Global.System.Data.DataColumn
        
        Private columnCUPOM As Global.System.Data.DataColumn
        
        Private columnCFISTAPED As Global.System.Data.DataColumn
        
        Private columnIMPOSTO As Global.System.Data.DataColumn
        
        Private columnVALOR As Global.System.Data.DataColumn
        
        Private columnACRESCIMO As Global.System.Data.DataColumn
        
        Private columnVALOR_DESC As Global.System.Data.DataColumn
        
        Private columnDESCONTO As Global.System.Data.DataColumn
        
        Private columnLUCROMED As Global.System.Data.DataColumn
        
        Private columnTOTIMPREP As Global.System.Data.DataColumn
        
        Private columnTOTIMPGER As Global.System.Data.DataColumn
        
        Private columnTOTVDSREP As Global.System.Data.DataColumn
        
        Private columnTOTACRREP As Global.System.Data.DataColumn
        
        Private columnTOTDSCREP As Global.System.Data.DataColumn
        
        Private columnTOTVDSGER As Global.System.Data.DataColumn
        
        Private columnTOTACRGER As Global.System.Data.DataColumn
        
        Private columnTOTDSCGER As Global.System.Data.DataColumn
        
        Private columnTOTVLRREP As Global.System.Data.DataColumn
        
        Private columnTOTVLRGER As Global.System.Data.DataColumn
        
        Private columnPROGDIARIO As Global.System.Data.DataColumn
        
        Private columnCFICPGPED As Global.System.Data.DataColumn
        
        Private columnCFIDESPED As Global.System.Data.DataColumn
        
        Private columnCFIREGCLI As Global.System.Data.DataColumn
        
        Private columnCFIDESREG As Global.System.Data.DataColumn
        
        Private columnCFIDESTPR As Global.System.Data.DataColumn
        
        Private columnLUCROMEDIA As Global.System.Data.DataColumn
        
        Private columnCFIFANPED As Global.System.Data.DataColumn
        
        Private columnCFICLIPED As Global.System.Data.DataColumn
        
        Private columnCFIFANPIN As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenRepresentanteRowChanging As rel_VenRepresentanteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenRepresentanteRowChanged As rel_VenRepresentanteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenRepresentanteRowDeleting As rel_VenRepresentanteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenRepresentanteRowDeleted As rel_VenRepresentanteRowChangeEventHandler
        
    End Class
    
End Class
