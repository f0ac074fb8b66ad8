Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenRepresentanteDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenRepresentanteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIREPPED = MyBase.Columns("CFIREPPED")
            Me.columnCFINOMREP = MyBase.Columns("CFINOMREP")
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFIPEDITE = MyBase.Columns("CFIPEDITE")
            Me.columnCFIDATITE = MyBase.Columns("CFIDATITE")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
            Me.columnCFIPRCITE = MyBase.Columns("CFIPRCITE")
            Me.columnPRECO = MyBase.Columns("PRECO")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnTOTQTDREP = MyBase.Columns("TOTQTDREP")
            Me.columnTOTPRCREP = MyBase.Columns("TOTPRCREP")
            Me.columnTOTQTDGER = MyBase.Columns("TOTQTDGER")
            Me.columnTOTPRCGER = MyBase.Columns("TOTPRCGER")
            Me.columnMEDLUCREP = MyBase.Columns("MEDLUCREP")
            Me.columnMEDLUCGER = MyBase.Columns("MEDLUCGER")
            Me.columnPROSEMLUC = MyBase.Columns("PROSEMLUC")
            Me.columnPROCOMLUC = MyBase.Columns("PROCOMLUC")
            Me.columnCFILISPED = MyBase.Columns("CFILISPED")
            Me.columnCFICODCLI = MyBase.Columns("CFICODCLI")
            Me.columnCFIFANCLI = MyBase.Columns("CFIFANCLI")
            Me.columnNOTA = MyBase.Columns("NOTA")
            Me.columnCUPOM = MyBase.Columns("CUPOM")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnIMPOSTO = MyBase.Columns("IMPOSTO")
            Me.columnVALOR = MyBase.Columns("VALOR")
            Me.columnACRESCIMO = MyBase.Columns("ACRESCIMO")
            Me.columnVALOR_DESC = MyBase.Columns("VALOR_DESC")
            Me.columnDESCONTO = MyBase.Columns("DESCONTO")
            Me.columnLUCROMED = MyBase.Columns("LUCROMED")
            Me.columnTOTIMPREP = MyBase.Columns("TOTIMPREP")
            Me.columnTOTIMPGER = MyBase.Columns("TOTIMPGER")
            Me.columnTOTVDSREP = MyBase.Columns("TOTVDSREP")
            Me.columnTOTACRREP = MyBase.Columns("TOTACRREP")
            Me.columnTOTDSCREP = MyBase.Columns("TOTDSCREP")
            Me.columnTOTVDSGER = MyBase.Columns("TOTVDSGER")
            Me.columnTOTACRGER = MyBase.Columns("TOTACRGER")
            Me.columnTOTDSCGER = MyBase.Columns("TOTDSCGER")
            Me.columnTOTVLRREP = MyBase.Columns("TOTVLRREP")
            Me.columnTOTVLRGER = MyBase.Columns("TOTVLRGER")
            Me.columnPROGDIARIO = MyBase.Columns("PROGDIARIO")
            Me.columnCFICPGPED = MyBase.Columns("CFICPGPED")
            Me.columnCFIDESPED = MyBase.Columns("CFIDESPED")
            Me.columnCFIREGCLI = MyBase.Columns("CFIREGCLI")
            Me.columnCFIDESREG = MyBase.Columns("CFIDESREG")
            Me.columnCFIDESTPR = MyBase.Columns("CFIDESTPR")
            Me.columnLUCROMEDIA = MyBase.Columns("LUCROMEDIA")
            Me.columnCFIFANPED = MyBase.Columns("CFIFANPED")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnCFIFANPIN = MyBase.Columns("CFIFANPIN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIREPPED = New Global.System.Data.DataColumn("CFIREPPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREPPED)
            Me.columnCFINOMREP = New Global.System.Data.DataColumn("CFINOMREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMREP)
            Me.columnCFIPROITE = New Global.System.Data.DataColumn("CFIPROITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITE)
            Me.columnCFIDESITE = New Global.System.Data.DataColumn("CFIDESITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITE)
            Me.columnCFIEMBITE = New Global.System.Data.DataColumn("CFIEMBITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITE)
            Me.columnCFIPEDITE = New Global.System.Data.DataColumn("CFIPEDITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPEDITE)
            Me.columnCFIDATITE = New Global.System.Data.DataColumn("CFIDATITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATITE)
            Me.columnCFIQTDITE = New Global.System.Data.DataColumn("CFIQTDITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITE)
            Me.columnCFIPRCITE = New Global.System.Data.DataColumn("CFIPRCITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCITE)
            Me.columnPRECO = New Global.System.Data.DataColumn("PRECO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRECO)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnTOTQTDREP = New Global.System.Data.DataColumn("TOTQTDREP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTQTDREP)
            Me.columnTOTPRCREP = New Global.System.Data.DataColumn("TOTPRCREP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPRCREP)
            Me.columnTOTQTDGER = New Global.System.Data.DataColumn("TOTQTDGER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTQTDGER)
            Me.columnTOTPRCGER = New Global.System.Data.DataColumn("TOTPRCGER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPRCGER)
            Me.columnMEDLUCREP = New Global.System.Data.DataColumn("MEDLUCREP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDLUCREP)
            Me.columnMEDLUCGER = New Global.System.Data.DataColumn("MEDLUCGER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDLUCGER)
            Me.columnPROSEMLUC = New Global.System.Data.DataColumn("PROSEMLUC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROSEMLUC)
            Me.columnPROCOMLUC = New Global.System.Data.DataColumn("PROCOMLUC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROCOMLUC)
            Me.columnCFILISPED = New Global.System.Data.DataColumn("CFILISPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILISPED)
            Me.columnCFICODCLI = New Global.System.Data.DataColumn("CFICODCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODCLI)
            Me.columnCFIFANCLI = New Global.System.Data.DataColumn("CFIFANCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANCLI)
            Me.columnNOTA = New Global.System.Data.DataColumn("NOTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTA)
            Me.columnCUPOM = New Global.System.Data.DataColumn("CUPOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUPOM)
            Me.columnCFISTAPED = New Global.System.Data.DataColumn("CFISTAPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAPED)
            Me.columnIMPOSTO = New Global.System.Data.DataColumn("IMPOSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPOSTO)
            Me.columnVALOR = New Global.System.Data.DataColumn("VALOR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR)
            Me.columnACRESCIMO = New Global.System.Data.DataColumn("ACRESCIMO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACRESCIMO)
            Me.columnVALOR_DESC = New Global.System.Data.DataColumn("VALOR_DESC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR_DESC)
            Me.columnDESCONTO = New Global.System.Data.DataColumn("DESCONTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCONTO)
            Me.columnLUCROMED = New Global.System.Data.DataColumn("LUCROMED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUCROMED)
            Me.columnTOTIMPREP = New Global.System.Data.DataColumn("TOTIMPREP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTIMPREP)
            Me.columnTOTIMPGER = New Global.System.Data.DataColumn("TOTIMPGER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTIMPGER)
            Me.columnTOTVDSREP = New Global.System.Data.DataColumn("TOTVDSREP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVDSREP)
            Me.columnTOTACRREP = New Global.System.Data.DataColumn("TOTACRREP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTACRREP)
            Me.columnTOTDSCREP = New Global.System.Data.DataColumn("TOTDSCREP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTDSCREP)
            Me.columnTOTVDSGER = New Global.System.Data.DataColumn("TOTVDSGER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVDSGER)
            Me.columnTOTACRGER = New Global.System.Data.DataColumn("TOTACRGER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTACRGER)
            Me.columnTOTDSCGER = New Global.System.Data.DataColumn("TOTDSCGER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTDSCGER)
            Me.columnTOTVLRREP = New Global.System.Data.DataColumn("TOTVLRREP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVLRREP)
            Me.columnTOTVLRGER = New Global.System.Data.DataColumn("TOTVLRGER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVLRGER)
            Me.columnPROGDIARIO = New Global.System.Data.DataColumn("PROGDIARIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROGDIARIO)
            Me.columnCFICPGPED = New Global.System.Data.DataColumn("CFICPGPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPGPED)
            Me.columnCFIDESPED = New Global.System.Data.DataColumn("CFIDESPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESPED)
            Me.columnCFIREGCLI = New Global.System.Data.DataColumn("CFIREGCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREGCLI)
            Me.columnCFIDESREG = New Global.System.Data.DataColumn("CFIDESREG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESREG)
            Me.columnCFIDESTPR = New Global.System.Data.DataColumn("CFIDESTPR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESTPR)
            Me.columnLUCROMEDIA = New Global.System.Data.DataColumn("LUCROMEDIA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUCROMEDIA)
            Me.columnCFIFANPED = New Global.System.Data.DataColumn("CFIFANPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANPED)
            Me.columnCFICLIPED = New Global.System.Data.DataColumn("CFICLIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIPED)
            Me.columnCFIFANPIN = New Global.System.Data.DataColumn("CFIFANPIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANPIN)
            Me.columnCFIQTDITE.DefaultValue = CType(0,Decimal)
            Me.columnCFIPRCITE.DefaultValue = CType(0,Decimal)
            Me.columnPRECO.DefaultValue = CType(0,Decimal)
            Me.columnTOTQTDREP.DefaultValue = CType(0,Decimal)
            Me.columnTOTPRCREP.DefaultValue = CType(0,Decimal)
            Me.columnTOTQTDGER.DefaultValue = CType(0,Decimal)
            Me.columnTOTPRCGER.DefaultValue = CType(0,Decimal)
            Me.columnMEDLUCREP.DefaultValue = CType(0,Decimal)
            Me.columnMEDLUCGER.DefaultValue = CType(0,Decimal)
            Me.columnPROSEMLUC.DefaultValue = CType(0,Decimal)
            Me.columnPROCOMLUC.DefaultValue = CType(0,Decimal)
            Me.columnIMPOSTO.DefaultValue = CType(0,Decimal)
            Me.columnVALOR.DefaultValue = CType(0,Decimal)
            Me.columnACRESCIMO.DefaultValue = CType(0,Decimal)
            Me.columnVALOR_DESC.DefaultValue = CType(0,Decimal)
            Me.columnDESCONTO.DefaultValue = CType(0,Decimal)
            Me.columnLUCROMED.DefaultValue = CType(0,Decimal)
            Me.columnTOTIMPREP.DefaultValue = CType(0,Decimal)
            Me.columnTOTIMPGER.DefaultValue = CType(0,Decimal)
            Me.columnTOTVDSREP.DefaultValue = CType(0,Decimal)
            Me.columnTOTACRREP.DefaultValue = CType(0,Decimal)
            Me.columnTOTDSCREP.DefaultValue = CType(0,Decimal)
            Me.columnTOTVDSGER.DefaultValue = CType(0,Decimal)
            Me.columnTOTACRGER.DefaultValue = CType(0,Decimal)
            Me.columnTOTDSCGER.DefaultValue = CType(0,Decimal)
            Me.columnTOTVLRREP.DefaultValue = CType(0,Decimal)
            Me.columnTOTVLRGER.DefaultValue = CType(0,Decimal)
            Me.columnPROGDIARIO.DefaultValue = CType(0,Decimal)
            Me.columnLUCROMEDIA.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_VenRepresentanteRow() As rel_VenRepresentanteRow
            Return CType(Me.NewRow,rel_VenRepresentanteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenRepresentanteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenRepresentanteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_VenRepresentanteRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_VenRepresentanteRowChanged(Me, New rel_VenRepresentanteRowChangeEvent(CType(e.Row,rel_VenRepresentanteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_VenRepresentanteRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_VenRepresentanteRowChanging(Me, New rel_VenRepresentanteRowChangeEvent(CType(e.Row,rel_VenRepresentanteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_VenRepresentanteRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_VenRepresentanteRowDeleted(Me, New rel_VenRepresentanteRowChangeEvent(CType(e.Row,rel_VenRepresentanteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_VenRepresentanteRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_VenRepresentanteRowDeleting(Me, New rel_VenRepresentanteRowChangeEvent(CType(e.Row,rel_VenRepresentanteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_VenRepresentanteRow(ByVal row As rel_VenRepresentanteRow)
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
            attribute2.FixedValue = "rel_VenRepresentanteDataTable"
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
    Partial Public Class rel_VenProdutosControladosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenProdutosControladosRow)
        
        Private columnCFICODPED As Global.System.Data.DataColumn
        
        Private columnCFINLJPED As Global.System.Data.DataColumn
        
        Private columnCFIDTEPED As Global.System.Data.DataColumn
        
        Private columnCFIHORPED As Global.System.Data.DataColumn
        
        Private columnCFICLIPED As Global.System.Data.DataColumn
        
        Private columnCFIPROITE As Global.System.Data.DataColumn
        
        Private columnCFIDESITE As Global.System.Data.DataColumn
        
        Private columnCFIEMBITE As Global.System.Data.DataColumn
        
        Private columnCFIQTDITE As Global.System.Data.DataColumn
        
        Private columnCFICODPCV As Global.System.Data.DataColumn
        
        Private columnCFINNFRPC As Global.System.Data.DataColumn
        
        Private columnCFISTAPED As Global.System.Data.DataColumn
        
        Private columnCFIPESCLI As Global.System.Data.DataColumn
        
        Private columnCFICPFPED As Global.System.Data.DataColumn
        
        Private columnCFIENDPED As Global.System.Data.DataColumn
        
        Private columnCFIBAIPED As Global.System.Data.DataColumn
        
        Private columnCFICIDPED As Global.System.Data.DataColumn
        
        Private columnCFICEPPED As Global.System.Data.DataColumn
        
        Private columnCFIESTPED As Global.System.Data.DataColumn
        
        Private columnCFINCLPED As Global.System.Data.DataColumn
        
        Private columnCFINRGPED As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFIFONPED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenProdutosControlados"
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
        Public ReadOnly Property CFICODPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINLJPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIDTEPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTEPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIHORPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIHORPED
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
        Public ReadOnly Property CFIEMBITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIEMBITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIQTDITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIQTDITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICODPCVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODPCV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINNFRPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINNFRPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFISTAPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISTAPED
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenProdutosControladosRowChanging As rel_VenProdutosControladosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenProdutosControladosRowChanged As rel_VenProdutosControladosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenProdutosControladosRowDeleting As rel_VenProdutosControladosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenProdutosControladosRowDeleted As rel_VenProdutosControladosRowChangeEventHandler
        
    End Class
    
End Class
