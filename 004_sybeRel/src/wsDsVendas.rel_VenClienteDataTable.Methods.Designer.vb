Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenClienteDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenClienteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CUPOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUPOM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenClienteRow
            Get
                Return CType(Me.Rows(index),rel_VenClienteRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_VenClienteRow(ByVal row As rel_VenClienteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_VenClienteRow( _
                    ByVal CFIFANPED As String,  _
                    ByVal CFIDTEPED As String,  _
                    ByVal CFISTAPED As String,  _
                    ByVal CFIDSCPED As String,  _
                    ByVal CFICODPED As String,  _
                    ByVal CFIVALPED As String,  _
                    ByVal CFIIMPPED As String,  _
                    ByVal CFIVALPRO As String,  _
                    ByVal CFIVICPED As String,  _
                    ByVal ACRESCIMOS As String,  _
                    ByVal LUCRO As String,  _
                    ByVal CFIPCUITE As String,  _
                    ByVal GERALPROD As String,  _
                    ByVal GERALDESC As String,  _
                    ByVal GERALACRE As String,  _
                    ByVal GERALICMS As String,  _
                    ByVal GERALIMPS As String,  _
                    ByVal GERALCUST As String,  _
                    ByVal GERALVEND As String,  _
                    ByVal GERALLUCR As String,  _
                    ByVal CONTADOR As String,  _
                    ByVal PESSOA As String,  _
                    ByVal CFICLIPED As String,  _
                    ByVal PARTICIPACAO As String,  _
                    ByVal CFIQTDITE As String,  _
                    ByVal GERALQTDE As String,  _
                    ByVal LUCRATIVIDADE As String,  _
                    ByVal SUBTOTPROD As String,  _
                    ByVal SUBTOTDESC As String,  _
                    ByVal SUBTOTACRE As String,  _
                    ByVal SUBTOTICMS As String,  _
                    ByVal SUBTOTIMPS As String,  _
                    ByVal SUBTOTCUST As String,  _
                    ByVal SUBTOTVEND As String,  _
                    ByVal SUBTOTLUCR As String,  _
                    ByVal CFIPROITE As String,  _
                    ByVal CFIDESITE As String,  _
                    ByVal NOTA As String,  _
                    ByVal CUPOM As String) As rel_VenClienteRow
            Dim rowrel_VenClienteRow As rel_VenClienteRow = CType(Me.NewRow,rel_VenClienteRow)
            Dim columnValuesArray() As Object = New Object() {CFIFANPED, CFIDTEPED, CFISTAPED, CFIDSCPED, CFICODPED, CFIVALPED, CFIIMPPED, CFIVALPRO, CFIVICPED, ACRESCIMOS, LUCRO, CFIPCUITE, GERALPROD, GERALDESC, GERALACRE, GERALICMS, GERALIMPS, GERALCUST, GERALVEND, GERALLUCR, CONTADOR, PESSOA, CFICLIPED, PARTICIPACAO, CFIQTDITE, GERALQTDE, LUCRATIVIDADE, SUBTOTPROD, SUBTOTDESC, SUBTOTACRE, SUBTOTICMS, SUBTOTIMPS, SUBTOTCUST, SUBTOTVEND, SUBTOTLUCR, CFIPROITE, CFIDESITE, NOTA, CUPOM}
            rowrel_VenClienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_VenClienteRow)
            Return rowrel_VenClienteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_VenClienteDataTable = CType(MyBase.Clone,rel_VenClienteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_VenClienteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIFANPED = MyBase.Columns("CFIFANPED")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnCFIDSCPED = MyBase.Columns("CFIDSCPED")
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFIVALPED = MyBase.Columns("CFIVALPED")
            Me.columnCFIIMPPED = MyBase.Columns("CFIIMPPED")
            Me.columnCFIVALPRO = MyBase.Columns("CFIVALPRO")
            Me.columnCFIVICPED = MyBase.Columns("CFIVICPED")
            Me.columnACRESCIMOS = MyBase.Columns("ACRESCIMOS")
            Me.columnLUCRO = MyBase.Columns("LUCRO")
            Me.columnCFIPCUITE = MyBase.Columns("CFIPCUITE")
            Me.columnGERALPROD = MyBase.Columns("GERALPROD")
            Me.columnGERALDESC = MyBase.Columns("GERALDESC")
            Me.columnGERALACRE = MyBase.Columns("GERALACRE")
            Me.columnGERALICMS = MyBase.Columns("GERALICMS")
            Me.columnGERALIMPS = MyBase.Columns("GERALIMPS")
            Me.columnGERALCUST = MyBase.Columns("GERALCUST")
            Me.columnGERALVEND = MyBase.Columns("GERALVEND")
            Me.columnGERALLUCR = MyBase.Columns("GERALLUCR")
            Me.columnCONTADOR = MyBase.Columns("CONTADOR")
            Me.columnPESSOA = MyBase.Columns("PESSOA")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnPARTICIPACAO = MyBase.Columns("PARTICIPACAO")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
            Me.columnGERALQTDE = MyBase.Columns("GERALQTDE")
            Me.columnLUCRATIVIDADE = MyBase.Columns("LUCRATIVIDADE")
            Me.columnSUBTOTPROD = MyBase.Columns("SUBTOTPROD")
            Me.columnSUBTOTDESC = MyBase.Columns("SUBTOTDESC")
            Me.columnSUBTOTACRE = MyBase.Columns("SUBTOTACRE")
            Me.columnSUBTOTICMS = MyBase.Columns("SUBTOTICMS")
            Me.columnSUBTOTIMPS = MyBase.Columns("SUBTOTIMPS")
            Me.columnSUBTOTCUST = MyBase.Columns("SUBTOTCUST")
            Me.columnSUBTOTVEND = MyBase.Columns("SUBTOTVEND")
            Me.columnSUBTOTLUCR = MyBase.Columns("SUBTOTLUCR")
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnNOTA = MyBase.Columns("NOTA")
            Me.columnCUPOM = MyBase.Columns("CUPOM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIFANPED = New Global.System.Data.DataColumn("CFIFANPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANPED)
            Me.columnCFIDTEPED = New Global.System.Data.DataColumn("CFIDTEPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEPED)
            Me.columnCFISTAPED = New Global.System.Data.DataColumn("CFISTAPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAPED)
            Me.columnCFIDSCPED = New Global.System.Data.DataColumn("CFIDSCPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCPED)
            Me.columnCFICODPED = New Global.System.Data.DataColumn("CFICODPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFIVALPED = New Global.System.Data.DataColumn("CFIVALPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALPED)
            Me.columnCFIIMPPED = New Global.System.Data.DataColumn("CFIIMPPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIIMPPED)
            Me.columnCFIVALPRO = New Global.System.Data.DataColumn("CFIVALPRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALPRO)
            Me.columnCFIVICPED = New Global.System.Data.DataColumn("CFIVICPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVICPED)
            Me.columnACRESCIMOS = New Global.System.Data.DataColumn("ACRESCIMOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACRESCIMOS)
            Me.columnLUCRO = New Global.System.Data.DataColumn("LUCRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUCRO)
            Me.columnCFIPCUITE = New Global.System.Data.DataColumn("CFIPCUITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPCUITE)
            Me.columnGERALPROD = New Global.System.Data.DataColumn("GERALPROD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERALPROD)
            Me.columnGERALDESC = New Global.System.Data.DataColumn("GERALDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERALDESC)
            Me.columnGERALACRE = New Global.System.Data.DataColumn("GERALACRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERALACRE)
            Me.columnGERALICMS = New Global.System.Data.DataColumn("GERALICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERALICMS)
            Me.columnGERALIMPS = New Global.System.Data.DataColumn("GERALIMPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERALIMPS)
            Me.columnGERALCUST = New Global.System.Data.DataColumn("GERALCUST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERALCUST)
            Me.columnGERALVEND = New Global.System.Data.DataColumn("GERALVEND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERALVEND)
            Me.columnGERALLUCR = New Global.System.Data.DataColumn("GERALLUCR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERALLUCR)
            Me.columnCONTADOR = New Global.System.Data.DataColumn("CONTADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTADOR)
            Me.columnPESSOA = New Global.System.Data.DataColumn("PESSOA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESSOA)
            Me.columnCFICLIPED = New Global.System.Data.DataColumn("CFICLIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIPED)
            Me.columnPARTICIPACAO = New Global.System.Data.DataColumn("PARTICIPACAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTICIPACAO)
            Me.columnCFIQTDITE = New Global.System.Data.DataColumn("CFIQTDITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITE)
            Me.columnGERALQTDE = New Global.System.Data.DataColumn("GERALQTDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERALQTDE)
            Me.columnLUCRATIVIDADE = New Global.System.Data.DataColumn("LUCRATIVIDADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUCRATIVIDADE)
            Me.columnSUBTOTPROD = New Global.System.Data.DataColumn("SUBTOTPROD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTPROD)
            Me.columnSUBTOTDESC = New Global.System.Data.DataColumn("SUBTOTDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTDESC)
            Me.columnSUBTOTACRE = New Global.System.Data.DataColumn("SUBTOTACRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTACRE)
            Me.columnSUBTOTICMS = New Global.System.Data.DataColumn("SUBTOTICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTICMS)
            Me.columnSUBTOTIMPS = New Global.System.Data.DataColumn("SUBTOTIMPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTIMPS)
            Me.columnSUBTOTCUST = New Global.System.Data.DataColumn("SUBTOTCUST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTCUST)
            Me.columnSUBTOTVEND = New Global.System.Data.DataColumn("SUBTOTVEND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTVEND)
            Me.columnSUBTOTLUCR = New Global.System.Data.DataColumn("SUBTOTLUCR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTLUCR)
            Me.columnCFIPROITE = New Global.System.Data.DataColumn("CFIPROITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITE)
            Me.columnCFIDESITE = New Global.System.Data.DataColumn("CFIDESITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITE)
            Me.columnNOTA = New Global.System.Data.DataColumn("NOTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTA)
            Me.columnCUPOM = New Global.System.Data.DataColumn("CUPOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUPOM)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_VenClienteRow() As rel_VenClienteRow
            Return CType(Me.NewRow,rel_VenClienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenClienteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenClienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rel_VenClienteRowChanged(Me, New rel_VenClienteRowChangeEvent(CType(e.Row,rel_VenClienteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_VenClienteRowChanging(Me, New rel_VenClienteRowChangeEvent(CType(e.Row,rel_VenClienteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rel_VenClienteRowDeleted(Me, New rel_VenClienteRowChangeEvent(CType(e.Row,rel_VenClienteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rel_VenClienteRowDeleting(Me, New rel_VenClienteRowChangeEvent(CType(e.Row,rel_VenClienteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_VenClienteRow(ByVal row As rel_VenClienteRow)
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
            attribute2.FixedValue = "rel_VenClienteDataTable"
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
    Partial Public Class rel_VenFreteAnaliticoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenFreteAnaliticoRow)
        
        Private columnCFICODPED As Global.System.Data.DataColumn
        
        Private columnCFINLJPED As Global.System.Data.DataColumn
        
        Private columnCFIDTEPED As Global.System.Data.DataColumn
        
        Private columnCFITRAPED As Global.System.Data.DataColumn
        
        Private columnCFIFANPED As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFIFANTRA As Global.System.Data.DataColumn
        
        Private columnCFIFREPED As Global.System.Data.DataColumn
        
        Private columnCFIVALPED As Global.System.Data.DataColumn
        
        Private columnCFITPNPED As Global.System.Data.DataColumn
        
        Private columnCFIFEDPED As Global.System.Data.DataColumn
        
        Private columnCFIFRENOT As Global.System.Data.DataColumn
        
        Private columnTIPOFRETE As Global.System.Data.DataColumn
        
        Private columnCFICLIPED As Global.System.Data.DataColumn
        
        Private columnPORCONTA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenFreteAnalitico"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
