Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_PedidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_PedidosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIPROITE = New Global.System.Data.DataColumn("CFIPROITE", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITE)
            Me.columnCFIDESITE = New Global.System.Data.DataColumn("CFIDESITE", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITE)
            Me.columnCFIEMBITE = New Global.System.Data.DataColumn("CFIEMBITE", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITE)
            Me.columnCFICODPED = New Global.System.Data.DataColumn("CFICODPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFINLJPED = New Global.System.Data.DataColumn("CFINLJPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJPED)
            Me.columnCFIDTEPED = New Global.System.Data.DataColumn("CFIDTEPED", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEPED)
            Me.columnCFISTAPED = New Global.System.Data.DataColumn("CFISTAPED", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAPED)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFINCLPED = New Global.System.Data.DataColumn("CFINCLPED", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCLPED)
            Me.columnCFINOMREP = New Global.System.Data.DataColumn("CFINOMREP", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMREP)
            Me.columnCFIDESCPG = New Global.System.Data.DataColumn("CFIDESCPG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESCPG)
            Me.columnCFIDIAPED = New Global.System.Data.DataColumn("CFIDIAPED", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDIAPED)
            Me.columnCFIQTDITE = New Global.System.Data.DataColumn("CFIQTDITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITE)
            Me.columnCFIPRCITE = New Global.System.Data.DataColumn("CFIPRCITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCITE)
            Me.columnSUMPRCITE = New Global.System.Data.DataColumn("SUMPRCITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMPRCITE)
            Me.columnCFIDSCITE = New Global.System.Data.DataColumn("CFIDSCITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCITE)
            Me.columnCFIVALPED = New Global.System.Data.DataColumn("CFIVALPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALPED)
            Me.columnCFIDSCPED = New Global.System.Data.DataColumn("CFIDSCPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCPED)
            Me.columnCFIQTDPED = New Global.System.Data.DataColumn("CFIQTDPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDPED)
            Me.columnCFIFREPED = New Global.System.Data.DataColumn("CFIFREPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFREPED)
            Me.columnCFIOUTPED = New Global.System.Data.DataColumn("CFIOUTPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIOUTPED)
            Me.columnCFIVLOITE = New Global.System.Data.DataColumn("CFIVLOITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVLOITE)
            Me.columnCFIQTOITE = New Global.System.Data.DataColumn("CFIQTOITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTOITE)
            Me.columnPRGDIARIO = New Global.System.Data.DataColumn("PRGDIARIO", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRGDIARIO)
            Me.columnPRGLOJA = New Global.System.Data.DataColumn("PRGLOJA", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRGLOJA)
            Me.columnTOTVENPED = New Global.System.Data.DataColumn("TOTVENPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVENPED)
            Me.columnTOTRESPED = New Global.System.Data.DataColumn("TOTRESPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTRESPED)
            Me.columnTOTVALPED = New Global.System.Data.DataColumn("TOTVALPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVALPED)
            Me.columnTOTORCPED = New Global.System.Data.DataColumn("TOTORCPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTORCPED)
            Me.columnTOTOPEPED = New Global.System.Data.DataColumn("TOTOPEPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTOPEPED)
            Me.columnGERORC = New Global.System.Data.DataColumn("GERORC", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERORC)
            Me.columnGERPED = New Global.System.Data.DataColumn("GERPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERPED)
            Me.columnGERPRA = New Global.System.Data.DataColumn("GERPRA", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERPRA)
            Me.columnGERPRP = New Global.System.Data.DataColumn("GERPRP", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERPRP)
            Me.columnGERDEV = New Global.System.Data.DataColumn("GERDEV", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERDEV)
            Me.columnGERDVA = New Global.System.Data.DataColumn("GERDVA", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERDVA)
            Me.columnGERDVP = New Global.System.Data.DataColumn("GERDVP", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERDVP)
            Me.columnFREORC = New Global.System.Data.DataColumn("FREORC", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFREORC)
            Me.columnOUTORC = New Global.System.Data.DataColumn("OUTORC", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUTORC)
            Me.columnFREPED = New Global.System.Data.DataColumn("FREPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFREPED)
            Me.columnOUTPED = New Global.System.Data.DataColumn("OUTPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUTPED)
            Me.columnTOTPRCITE = New Global.System.Data.DataColumn("TOTPRCITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPRCITE)
            Me.columnTOTVLOITE = New Global.System.Data.DataColumn("TOTVLOITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTVLOITE)
            Me.columnTOTQTDITE = New Global.System.Data.DataColumn("TOTQTDITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTQTDITE)
            Me.columnTOTQTOITE = New Global.System.Data.DataColumn("TOTQTOITE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTQTOITE)
            Me.columnPCLVALDIN = New Global.System.Data.DataColumn("PCLVALDIN", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALDIN)
            Me.columnPCLVALCHQ = New Global.System.Data.DataColumn("PCLVALCHQ", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALCHQ)
            Me.columnPCLVALCAR = New Global.System.Data.DataColumn("PCLVALCAR", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALCAR)
            Me.columnPCLVALDUP = New Global.System.Data.DataColumn("PCLVALDUP", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALDUP)
            Me.columnPCLVALOUT = New Global.System.Data.DataColumn("PCLVALOUT", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALOUT)
            Me.columnCFIFANPED = New Global.System.Data.DataColumn("CFIFANPED", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANPED)
            Me.columnCFIGRJPED = New Global.System.Data.DataColumn("CFIGRJPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIGRJPED)
            Me.columnPCLVALDEP = New Global.System.Data.DataColumn("PCLVALDEP", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALDEP)
            Me.columnPCLVALVOU = New Global.System.Data.DataColumn("PCLVALVOU", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALVOU)
            Me.columnPCLVALVAE = New Global.System.Data.DataColumn("PCLVALVAE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALVAE)
            Me.columnPCLVALCRE = New Global.System.Data.DataColumn("PCLVALCRE", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALCRE)
            Me.columnCFIREPPED = New Global.System.Data.DataColumn("CFIREPPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREPPED)
            Me.columnPCLVALREC = New Global.System.Data.DataColumn("PCLVALREC", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALREC)
            Me.columnPCLVALCDS = New Global.System.Data.DataColumn("PCLVALCDS", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALCDS)
            Me.columnPCLCODLOT = New Global.System.Data.DataColumn("PCLCODLOT", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLCODLOT)
            Me.columnPCLFCXCCC = New Global.System.Data.DataColumn("PCLFCXCCC", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLFCXCCC)
            Me.columnPEDCOUNT = New Global.System.Data.DataColumn("PEDCOUNT", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEDCOUNT)
            Me.columnVLRBRUPED = New Global.System.Data.DataColumn("VLRBRUPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVLRBRUPED)
            Me.columnVLRACRPED = New Global.System.Data.DataColumn("VLRACRPED", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVLRACRPED)
            Me.columnCFICLIPED = New Global.System.Data.DataColumn("CFICLIPED", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIPED)
            Me.columnPCLVALPIX = New Global.System.Data.DataColumn("PCLVALPIX", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALPIX)
            Me.columnPCLVALIFO = New Global.System.Data.DataColumn("PCLVALIFO", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALIFO)
            Me.columnPCLVALLKP = New Global.System.Data.DataColumn("PCLVALLKP", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCLVALLKP)
            Me.columnCFIQTDITE.DefaultValue = CType(0,Decimal)
            Me.columnCFIPRCITE.DefaultValue = CType(0,Decimal)
            Me.columnSUMPRCITE.DefaultValue = CType(0,Decimal)
            Me.columnCFIDSCITE.DefaultValue = CType(0,Decimal)
            Me.columnCFIVALPED.DefaultValue = CType(0,Decimal)
            Me.columnCFIDSCPED.DefaultValue = CType(0,Decimal)
            Me.columnCFIQTDPED.DefaultValue = CType(0,Decimal)
            Me.columnCFIFREPED.DefaultValue = CType(0,Decimal)
            Me.columnCFIOUTPED.DefaultValue = CType(0,Decimal)
            Me.columnCFIVLOITE.DefaultValue = CType(0,Decimal)
            Me.columnCFIQTOITE.DefaultValue = CType(0,Decimal)
            Me.columnPRGDIARIO.DefaultValue = CType(0,Decimal)
            Me.columnPRGLOJA.DefaultValue = CType(0,Decimal)
            Me.columnTOTVENPED.DefaultValue = CType(0,Decimal)
            Me.columnTOTRESPED.DefaultValue = CType(0,Decimal)
            Me.columnTOTVALPED.DefaultValue = CType(0,Decimal)
            Me.columnTOTORCPED.DefaultValue = CType(0,Decimal)
            Me.columnTOTOPEPED.DefaultValue = CType(0,Decimal)
            Me.columnGERORC.DefaultValue = CType(0,Decimal)
            Me.columnGERPED.DefaultValue = CType(0,Decimal)
            Me.columnGERPRA.DefaultValue = CType(0,Decimal)
            Me.columnGERPRP.DefaultValue = CType(0,Decimal)
            Me.columnGERDEV.DefaultValue = CType(0,Decimal)
            Me.columnGERDVA.DefaultValue = CType(0,Decimal)
            Me.columnGERDVP.DefaultValue = CType(0,Decimal)
            Me.columnFREORC.DefaultValue = CType(0,Decimal)
            Me.columnOUTORC.DefaultValue = CType(0,Decimal)
            Me.columnFREPED.DefaultValue = CType(0,Decimal)
            Me.columnOUTPED.DefaultValue = CType(0,Decimal)
            Me.columnTOTPRCITE.DefaultValue = CType(0,Decimal)
            Me.columnTOTVLOITE.DefaultValue = CType(0,Decimal)
            Me.columnTOTQTDITE.DefaultValue = CType(0,Decimal)
            Me.columnTOTQTOITE.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_PedidosRow() As rel_PedidosRow
            Return CType(Me.NewRow,rel_PedidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_PedidosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_PedidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_PedidosRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_PedidosRowChanged(Me, New rel_PedidosRowChangeEvent(CType(e.Row,rel_PedidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_PedidosRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_PedidosRowChanging(Me, New rel_PedidosRowChangeEvent(CType(e.Row,rel_PedidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_PedidosRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_PedidosRowDeleted(Me, New rel_PedidosRowChangeEvent(CType(e.Row,rel_PedidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_PedidosRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_PedidosRowDeleting(Me, New rel_PedidosRowChangeEvent(CType(e.Row,rel_PedidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_PedidosRow(ByVal row As rel_PedidosRow)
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
            attribute2.FixedValue = "rel_PedidosDataTable"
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
    Partial Public Class rel_ResumoProdutosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ResumoProdutosRow)
        
        Private columnCFIPROITE As Global.System.Data.DataColumn
        
        Private columnCFIDESITE As Global.System.Data.DataColumn
        
        Private columnCFIEMBITE As Global.System.Data.DataColumn
        
        Private columnCFIESTLIS As Global.System.Data.DataColumn
        
        Private columnCFIPCULIS As Global.System.Data.DataColumn
        
        Private columnCFIREPPED As Global.System.Data.DataColumn
        
        Private columnCFINOMREP As Global.System.Data.DataColumn
        
        Private columnCFIQTDITE As Global.System.Data.DataColumn
        
        Private columnCFIPCUITE As Global.System.Data.DataColumn
        
        Private columnCFIPRCITE As Global.System.Data.DataColumn
        
        Private columnMEDPCUITE As Global.System.Data.DataColumn
        
        Private columnMEDPRCITE As Global.System.Data.DataColumn
        
        Private columnMEDLUCRO As Global.System.Data.DataColumn
        
        Private columnTOTQTDITE As Global.System.Data.DataColumn
        
        Private columnTOTPCUITE As Global.System.Data.DataColumn
        
        Private columnTOTPRCITE As Global.System.Data.DataColumn
        
        Private columnTOTMEDLUCRO As Global.System.Data.DataColumn
        
        Private columnSUMQTDITE As Global.System.Data.DataColumn
        
        Private columnSUMPCUITE As Global.System.Data.DataColumn
        
        Private columnSUMPRCITE As Global.System.Data.DataColumn
        
        Private columnSUMMEDLUCRO As Global.System.Data.DataColumn
        
        Private columnCFIFABLIS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ResumoProdutos"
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
        Public ReadOnly Property CFIESTLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIESTLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIPCULISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPCULIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIREPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIREPPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINOMREPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOMREP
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
        Public ReadOnly Property CFIPCUITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPCUITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIPRCITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPRCITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MEDPCUITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEDPCUITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MEDPRCITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEDPRCITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MEDLUCROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEDLUCRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTQTDITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTQTDITE
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ResumoProdutosRowChanging As rel_ResumoProdutosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ResumoProdutosRowChanged As rel_ResumoProdutosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ResumoProdutosRowDeleting As rel_ResumoProdutosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ResumoProdutosRowDeleted As rel_ResumoProdutosRowChangeEventHandler
        
    End Class
    
End Class
