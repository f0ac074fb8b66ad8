Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinDuplicatasDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinDuplicatasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.columnCFIDTVDUP = MyBase.Columns("CFIDTVDUP")
            Me.columnCFIFANDUP = MyBase.Columns("CFIFANDUP")
            Me.columnCFICPLDUP = MyBase.Columns("CFICPLDUP")
            Me.columnCFICODDUP = MyBase.Columns("CFICODDUP")
            Me.columnCFINLJDUP = MyBase.Columns("CFINLJDUP")
            Me.columnCFIDTEDUP = MyBase.Columns("CFIDTEDUP")
            Me.columnCFIVALDUP = MyBase.Columns("CFIVALDUP")
            Me.columnCFIATRDUP = MyBase.Columns("CFIATRDUP")
            Me.columnCFINBADUP = MyBase.Columns("CFINBADUP")
            Me.columnCFIVMADUP = MyBase.Columns("CFIVMADUP")
            Me.columnCFIFINDUP = MyBase.Columns("CFIFINDUP")
            Me.columnCFIDCADUP = MyBase.Columns("CFIDCADUP")
            Me.columnCFIDPPDUP = MyBase.Columns("CFIDPPDUP")
            Me.columnCFIDTPDUP = MyBase.Columns("CFIDTPDUP")
            Me.columnCFICBADUP = MyBase.Columns("CFICBADUP")
            Me.columnCFIDSCDUP = MyBase.Columns("CFIDSCDUP")
            Me.columnCFIVPGDUP = MyBase.Columns("CFIVPGDUP")
            Me.columnCFIACRDUP = MyBase.Columns("CFIACRDUP")
            Me.columnCFIMATDUP = MyBase.Columns("CFIMATDUP")
            Me.columnCFIJMCDUP = MyBase.Columns("CFIJMCDUP")
            Me.columnCFIPORDUP = MyBase.Columns("CFIPORDUP")
            Me.columnCFIDSPDUP = MyBase.Columns("CFIDSPDUP")
            Me.columnCFIBANPOR = MyBase.Columns("CFIBANPOR")
            Me.columnJUROSMULTA = MyBase.Columns("JUROSMULTA")
            Me.columnDESCONTO = MyBase.Columns("DESCONTO")
            Me.columnSALDO = MyBase.Columns("SALDO")
            Me.columnVLRLIQUIDO = MyBase.Columns("VLRLIQUIDO")
            Me.columnprog = MyBase.Columns("PROG")
            Me.columnIMPCODDUP = MyBase.Columns("IMPCODDUP")
            Me.columnTARIFA = MyBase.Columns("TARIFA")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFIREPDUP = MyBase.Columns("CFIREPDUP")
            Me.columnCFINOMREP = MyBase.Columns("CFINOMREP")
            Me.columnCFITOTD05 = MyBase.Columns("CFITOTD05")
            Me.columnCFITOTD10 = MyBase.Columns("CFITOTD10")
            Me.columnCFITOTD15 = MyBase.Columns("CFITOTD15")
            Me.columnCFITOTD20 = MyBase.Columns("CFITOTD20")
            Me.columnCFITOTD25 = MyBase.Columns("CFITOTD25")
            Me.columnCFITOTD30 = MyBase.Columns("CFITOTD30")
            Me.columnCFITOTD60 = MyBase.Columns("CFITOTD60")
            Me.columnCFITOTD90 = MyBase.Columns("CFITOTD90")
            Me.columnDUPLICATA = MyBase.Columns("DUPLICATA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIDTVDUP = New Global.System.Data.DataColumn("CFIDTVDUP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTVDUP)
            Me.columnCFIFANDUP = New Global.System.Data.DataColumn("CFIFANDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANDUP)
            Me.columnCFICPLDUP = New Global.System.Data.DataColumn("CFICPLDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPLDUP)
            Me.columnCFICODDUP = New Global.System.Data.DataColumn("CFICODDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODDUP)
            Me.columnCFINLJDUP = New Global.System.Data.DataColumn("CFINLJDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJDUP)
            Me.columnCFIDTEDUP = New Global.System.Data.DataColumn("CFIDTEDUP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEDUP)
            Me.columnCFIVALDUP = New Global.System.Data.DataColumn("CFIVALDUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALDUP)
            Me.columnCFIATRDUP = New Global.System.Data.DataColumn("CFIATRDUP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIATRDUP)
            Me.columnCFINBADUP = New Global.System.Data.DataColumn("CFINBADUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINBADUP)
            Me.columnCFIVMADUP = New Global.System.Data.DataColumn("CFIVMADUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVMADUP)
            Me.columnCFIFINDUP = New Global.System.Data.DataColumn("CFIFINDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFINDUP)
            Me.columnCFIDCADUP = New Global.System.Data.DataColumn("CFIDCADUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDCADUP)
            Me.columnCFIDPPDUP = New Global.System.Data.DataColumn("CFIDPPDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDPPDUP)
            Me.columnCFIDTPDUP = New Global.System.Data.DataColumn("CFIDTPDUP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTPDUP)
            Me.columnCFICBADUP = New Global.System.Data.DataColumn("CFICBADUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICBADUP)
            Me.columnCFIDSCDUP = New Global.System.Data.DataColumn("CFIDSCDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCDUP)
            Me.columnCFIVPGDUP = New Global.System.Data.DataColumn("CFIVPGDUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVPGDUP)
            Me.columnCFIACRDUP = New Global.System.Data.DataColumn("CFIACRDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIACRDUP)
            Me.columnCFIMATDUP = New Global.System.Data.DataColumn("CFIMATDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIMATDUP)
            Me.columnCFIJMCDUP = New Global.System.Data.DataColumn("CFIJMCDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIJMCDUP)
            Me.columnCFIPORDUP = New Global.System.Data.DataColumn("CFIPORDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPORDUP)
            Me.columnCFIDSPDUP = New Global.System.Data.DataColumn("CFIDSPDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSPDUP)
            Me.columnCFIBANPOR = New Global.System.Data.DataColumn("CFIBANPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBANPOR)
            Me.columnJUROSMULTA = New Global.System.Data.DataColumn("JUROSMULTA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUROSMULTA)
            Me.columnDESCONTO = New Global.System.Data.DataColumn("DESCONTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCONTO)
            Me.columnSALDO = New Global.System.Data.DataColumn("SALDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALDO)
            Me.columnVLRLIQUIDO = New Global.System.Data.DataColumn("VLRLIQUIDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVLRLIQUIDO)
            Me.columnprog = New Global.System.Data.DataColumn("PROG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.columnprog.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "prog")
            Me.columnprog.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "progColumn")
            Me.columnprog.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnprog")
            Me.columnprog.ExtendedProperties.Add("Generator_UserColumnName", "PROG")
            MyBase.Columns.Add(Me.columnprog)
            Me.columnIMPCODDUP = New Global.System.Data.DataColumn("IMPCODDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPCODDUP)
            Me.columnTARIFA = New Global.System.Data.DataColumn("TARIFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFIREPDUP = New Global.System.Data.DataColumn("CFIREPDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREPDUP)
            Me.columnCFINOMREP = New Global.System.Data.DataColumn("CFINOMREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMREP)
            Me.columnCFITOTD05 = New Global.System.Data.DataColumn("CFITOTD05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITOTD05)
            Me.columnCFITOTD10 = New Global.System.Data.DataColumn("CFITOTD10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITOTD10)
            Me.columnCFITOTD15 = New Global.System.Data.DataColumn("CFITOTD15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITOTD15)
            Me.columnCFITOTD20 = New Global.System.Data.DataColumn("CFITOTD20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITOTD20)
            Me.columnCFITOTD25 = New Global.System.Data.DataColumn("CFITOTD25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITOTD25)
            Me.columnCFITOTD30 = New Global.System.Data.DataColumn("CFITOTD30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITOTD30)
            Me.columnCFITOTD60 = New Global.System.Data.DataColumn("CFITOTD60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITOTD60)
            Me.columnCFITOTD90 = New Global.System.Data.DataColumn("CFITOTD90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITOTD90)
            Me.columnDUPLICATA = New Global.System.Data.DataColumn("DUPLICATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUPLICATA)
            Me.columnCFITOTD05.DefaultValue = CType(0,Decimal)
            Me.columnCFITOTD10.DefaultValue = CType(0,Decimal)
            Me.columnCFITOTD15.DefaultValue = CType(0,Decimal)
            Me.columnCFITOTD20.DefaultValue = CType(0,Decimal)
            Me.columnCFITOTD25.DefaultValue = CType(0,Decimal)
            Me.columnCFITOTD30.DefaultValue = CType(0,Decimal)
            Me.columnCFITOTD60.DefaultValue = CType(0,Decimal)
            Me.columnCFITOTD90.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_FinDuplicatasRow() As rel_FinDuplicatasRow
            Return CType(Me.NewRow,rel_FinDuplicatasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_FinDuplicatasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_FinDuplicatasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rel_FinDuplicatasRowChanged(Me, New rel_FinDuplicatasRowChangeEvent(CType(e.Row,rel_FinDuplicatasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_FinDuplicatasRowChanging(Me, New rel_FinDuplicatasRowChangeEvent(CType(e.Row,rel_FinDuplicatasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rel_FinDuplicatasRowDeleted(Me, New rel_FinDuplicatasRowChangeEvent(CType(e.Row,rel_FinDuplicatasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rel_FinDuplicatasRowDeleting(Me, New rel_FinDuplicatasRowChangeEvent(CType(e.Row,rel_FinDuplicatasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_FinDuplicatasRow(ByVal row As rel_FinDuplicatasRow)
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
            attribute2.FixedValue = "rel_FinDuplicatasDataTable"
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
    Partial Public Class rel_ContasPagarDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ContasPagarRow)
        
        Private columnCFICODPAG As Global.System.Data.DataColumn
        
        Private columnCFINLJPAG As Global.System.Data.DataColumn
        
        Private columnCFIVLRPAG As Global.System.Data.DataColumn
        
        Private columnCFIVLPPAG As Global.System.Data.DataColumn
        
        Private columnCFIDTPPAG As Global.System.Data.DataColumn
        
        Private columnCFIDTVPAG As Global.System.Data.DataColumn
        
        Private columnCFINCHPAG As Global.System.Data.DataColumn
        
        Private columnCFIBANPAG As Global.System.Data.DataColumn
        
        Private columnNUMATR As Global.System.Data.DataColumn
        
        Private columnVLRACR As Global.System.Data.DataColumn
        
        Private columnVLRDSC As Global.System.Data.DataColumn
        
        Private columnVLRLIQ As Global.System.Data.DataColumn
        
        Private columnVMAPAG As Global.System.Data.DataColumn
        
        Private columnJMOPAG As Global.System.Data.DataColumn
        
        Private columnDESFPGPAG As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFIFFOPAG As Global.System.Data.DataColumn
        
        Private columnTOTLIQPAG As Global.System.Data.DataColumn
        
        Private columnTOTVLRPAG As Global.System.Data.DataColumn
        
        Private columnTOTDSCPAG As Global.System.Data.DataColumn
        
        Private columnTOTACRPAG As Global.System.Data.DataColumn
        
        Private columnprog As Global.System.Data.DataColumn
        
        Private columnprogGer As Global.System.Data.DataColumn
        
        Private columnCFIDOCPAG As Global.System.Data.DataColumn
        
        Private columnTOTLIQD05 As Global.System.Data.DataColumn
        
        Private columnTOTLIQD10 As Global.System.Data.DataColumn
        
        Private columnTOTLIQD15 As Global.System.Data.DataColumn
        
        Private columnTOTLIQD20 As Global.System.Data.DataColumn
        
        Private columnTOTLIQD25 As Global.System.Data.DataColumn
        
        Private columnTOTLIQD30 As Global.System.Data.DataColumn
        
        Private columnTOTLIQD60 As Global.System.Data.DataColumn
        
        Private columnTOTLIQD90 As Global.System.Data.DataColumn
        
        Private columnCFIBANPOR As Global.System.Data.DataColumn
        
        Private columnTARIFA As Global.System.Data.DataColumn
        
        Private columnDESPESA As Global.System.Data.DataColumn
        
        Private columnTOTTARIFA As Global.System.Data.DataColumn
        
        Private columnTOTDESPESA As Global.System.Data.DataColumn
        
        Private columnGERTARIFA As Global.System.Data.DataColumn
        
        Private columnGERDESPESA As Global.System.Data.DataColumn
        
        Private columnCFIDTEPAG As Global.System.Data.DataColumn
        
        Private columnCOD_FAN_FOR As Global.System.Data.DataColumn
        
        Private columnACR_DSC As Global.System.Data.DataColumn
        
        Private columnCFICDEPAG As Global.System.Data.DataColumn
        
        Private columnCFIDESDES As Global.System.Data.DataColumn
        
        Private columnCOD_DES_DES As Global.System.Data.DataColumn
        
        Private columnCFIFANFOR As Global.System.Data.DataColumn
        
        Private columnCFICCTFOR As Global.System.Data.DataColumn
        
        Private columnCLASSIFICACAO As Global.System.Data.DataColumn
        
        Private columnORDER_DATA As Global.System.Data.DataColumn
        
        Private columnRECPAG As Global.System.Data.DataColumn
        
        Private columnTOTRECPAG As Global.System.Data.DataColumn
        
        Private columnCFICPLPAG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ContasPagar"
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
        Public ReadOnly Property CFICODPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINLJPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVLRPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVLRPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVLPPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVLPPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTPPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTPPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTVPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTVPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINCHPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINCHPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIBANPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIBANPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NUMATRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMATR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VLRACRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVLRACR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VLRDSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVLRDSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VLRLIQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVLRLIQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VMAPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVMAPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JMOPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJMOPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESFPGPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESFPGPAG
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
        Public ReadOnly Property CFIFFOPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFFOPAG
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ContasPagarRowChanging As rel_ContasPagarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ContasPagarRowChanged As rel_ContasPagarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ContasPagarRowDeleting As rel_ContasPagarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ContasPagarRowDeleted As rel_ContasPagarRowChangeEventHandler
        
    End Class
    
End Class
