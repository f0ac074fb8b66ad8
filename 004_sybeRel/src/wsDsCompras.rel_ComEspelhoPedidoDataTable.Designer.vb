Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ComPedidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComPedidosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODCOM = New Global.System.Data.DataColumn("CFICODCOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODCOM)
            Me.columnCFINLJCOM = New Global.System.Data.DataColumn("CFINLJCOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJCOM)
            Me.columnCFIDTPCOM = New Global.System.Data.DataColumn("CFIDTPCOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTPCOM)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFIPROITC = New Global.System.Data.DataColumn("CFIPROITC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITC)
            Me.columnCFIDESITC = New Global.System.Data.DataColumn("CFIDESITC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITC)
            Me.columnCFIEMBITC = New Global.System.Data.DataColumn("CFIEMBITC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITC)
            Me.columnCFIPRCITC = New Global.System.Data.DataColumn("CFIPRCITC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCITC)
            Me.columnCFIDSCITC = New Global.System.Data.DataColumn("CFIDSCITC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCITC)
            Me.columnCFIDS1ITC = New Global.System.Data.DataColumn("CFIDS1ITC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDS1ITC)
            Me.columnCFIDS2ITC = New Global.System.Data.DataColumn("CFIDS2ITC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDS2ITC)
            Me.columnCFIIPIITC = New Global.System.Data.DataColumn("CFIIPIITC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIIPIITC)
            Me.columnCFIICMITC = New Global.System.Data.DataColumn("CFIICMITC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIICMITC)
            Me.columnCFIMVAITC = New Global.System.Data.DataColumn("CFIMVAITC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIMVAITC)
            Me.columnCFITRIITC = New Global.System.Data.DataColumn("CFITRIITC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITRIITC)
            Me.columnCFIQTRITC = New Global.System.Data.DataColumn("CFIQTRITC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTRITC)
            Me.columnCFIQTDITC = New Global.System.Data.DataColumn("CFIQTDITC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITC)
            Me.columnCFIESTITC = New Global.System.Data.DataColumn("CFIESTITC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIESTITC)
            Me.columnPRCCOM = New Global.System.Data.DataColumn("PRCCOM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRCCOM)
            Me.columnTOTCOM = New Global.System.Data.DataColumn("TOTCOM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTCOM)
            Me.columnCFIFORCOM = New Global.System.Data.DataColumn("CFIFORCOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFORCOM)
            Me.columnCFIDTEITC = New Global.System.Data.DataColumn("CFIDTEITC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEITC)
            Me.columnCFIDTPITC = New Global.System.Data.DataColumn("CFIDTPITC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTPITC)
            Me.columnSUMQTDCFI = New Global.System.Data.DataColumn("SUMQTDCFI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMQTDCFI)
            Me.columnSUMQTRCFI = New Global.System.Data.DataColumn("SUMQTRCFI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMQTRCFI)
            Me.columnSUMTOTCOM = New Global.System.Data.DataColumn("SUMTOTCOM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMTOTCOM)
            Me.columnSUMLITTOT = New Global.System.Data.DataColumn("SUMLITTOT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMLITTOT)
            Me.columnSUMVQRTOT = New Global.System.Data.DataColumn("SUMVQRTOT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMVQRTOT)
            Me.columnSUMVQETOT = New Global.System.Data.DataColumn("SUMVQETOT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMVQETOT)
            Me.columnCFINCOCOM = New Global.System.Data.DataColumn("CFINCOCOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCOCOM)
            Me.columnCFIVLTCOM = New Global.System.Data.DataColumn("CFIVLTCOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVLTCOM)
            Me.columnCFIDTECOM = New Global.System.Data.DataColumn("CFIDTECOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTECOM)
            Me.columnCFIFONFOR = New Global.System.Data.DataColumn("CFIFONFOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFONFOR)
            Me.columnCFICE1FOR = New Global.System.Data.DataColumn("CFICE1FOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICE1FOR)
            Me.columnCFICONFOR = New Global.System.Data.DataColumn("CFICONFOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICONFOR)
            Me.columnCFIPRCITC.DefaultValue = CType(0,Decimal)
            Me.columnCFIDSCITC.DefaultValue = CType(0,Decimal)
            Me.columnCFIDS1ITC.DefaultValue = CType(0,Decimal)
            Me.columnCFIDS2ITC.DefaultValue = CType(0,Decimal)
            Me.columnCFIIPIITC.DefaultValue = CType(0,Decimal)
            Me.columnCFIICMITC.DefaultValue = CType(0,Decimal)
            Me.columnCFIMVAITC.DefaultValue = CType(0,Decimal)
            Me.columnCFIQTRITC.DefaultValue = CType(0,Decimal)
            Me.columnCFIQTDITC.DefaultValue = CType(0,Decimal)
            Me.columnPRCCOM.DefaultValue = CType(0,Decimal)
            Me.columnTOTCOM.DefaultValue = CType(0,Decimal)
            Me.columnSUMQTDCFI.DefaultValue = CType(0,Decimal)
            Me.columnSUMQTRCFI.DefaultValue = CType(0,Decimal)
            Me.columnSUMTOTCOM.DefaultValue = CType(0,Decimal)
            Me.columnSUMLITTOT.DefaultValue = CType(0,Decimal)
            Me.columnSUMVQRTOT.DefaultValue = CType(0,Decimal)
            Me.columnSUMVQETOT.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_ComPedidosRow() As rel_ComPedidosRow
            Return CType(Me.NewRow,rel_ComPedidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ComPedidosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ComPedidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rel_ComPedidosRowChanged(Me, New rel_ComPedidosRowChangeEvent(CType(e.Row,rel_ComPedidosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_ComPedidosRowChanging(Me, New rel_ComPedidosRowChangeEvent(CType(e.Row,rel_ComPedidosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rel_ComPedidosRowDeleted(Me, New rel_ComPedidosRowChangeEvent(CType(e.Row,rel_ComPedidosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rel_ComPedidosRowDeleting(Me, New rel_ComPedidosRowChangeEvent(CType(e.Row,rel_ComPedidosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_ComPedidosRow(ByVal row As rel_ComPedidosRow)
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
            attribute2.FixedValue = "rel_ComPedidosDataTable"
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
    Partial Public Class rel_ComEspelhoPedidoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComEspelhoPedidoRow)
        
        Private columnLOJ_RAZAO As Global.System.Data.DataColumn
        
        Private columnLOJ_EMISSAO As Global.System.Data.DataColumn
        
        Private columnLOJ_ENDERECO_COMPLETO As Global.System.Data.DataColumn
        
        Private columnLOJ_ENDERECO As Global.System.Data.DataColumn
        
        Private columnLOJ_CNPJ As Global.System.Data.DataColumn
        
        Private columnLOJ_PEDIDO As Global.System.Data.DataColumn
        
        Private columnLOJ_LOJA As Global.System.Data.DataColumn
        
        Private columnLOJ_IE As Global.System.Data.DataColumn
        
        Private columnLOJ_DADOS_COMPLETO As Global.System.Data.DataColumn
        
        Private columnFOR_NOME As Global.System.Data.DataColumn
        
        Private columnFOR_CNPJ As Global.System.Data.DataColumn
        
        Private columnFOR_ENDERECO_COMPLETO As Global.System.Data.DataColumn
        
        Private columnFOR_ENDERECO As Global.System.Data.DataColumn
        
        Private columnFOR_CIDADE As Global.System.Data.DataColumn
        
        Private columnFOR_FONE As Global.System.Data.DataColumn
        
        Private columnCOM_VENDEDOR As Global.System.Data.DataColumn
        
        Private columnITC_DISCRIMINACAO As Global.System.Data.DataColumn
        
        Private columnITC_EMBALAGEM As Global.System.Data.DataColumn
        
        Private columnITC_QUANTIDADE As Global.System.Data.DataColumn
        
        Private columnITC_PRECOUNITARIO As Global.System.Data.DataColumn
        
        Private columnITC_PRECOCUSTO As Global.System.Data.DataColumn
        
        Private columnITC_DESCONTO1 As Global.System.Data.DataColumn
        
        Private columnITC_DESCONTO2 As Global.System.Data.DataColumn
        
        Private columnITC_DESCONTO3 As Global.System.Data.DataColumn
        
        Private columnITC_VALORTOTAL As Global.System.Data.DataColumn
        
        Private columnITC_ICMS As Global.System.Data.DataColumn
        
        Private columnITC_IPI As Global.System.Data.DataColumn
        
        Private columnITC_CODIGO As Global.System.Data.DataColumn
        
        Private columnITC_VALORIPI As Global.System.Data.DataColumn
        
        Private columnCOM_VALORPRODUTOS As Global.System.Data.DataColumn
        
        Private columnCOM_VALORIPI As Global.System.Data.DataColumn
        
        Private columnCOM_VALORSUBST As Global.System.Data.DataColumn
        
        Private columnCOM_VALORDESCONTOS As Global.System.Data.DataColumn
        
        Private columnCOM_TOTALPEDIDO As Global.System.Data.DataColumn
        
        Private columnCOM_TOTALPESO As Global.System.Data.DataColumn
        
        Private columnCOM_TOTALLITROS As Global.System.Data.DataColumn
        
        Private columnCOM_PAGAMENTO As Global.System.Data.DataColumn
        
        Private columnCOM_PAGAMENTOOBS As Global.System.Data.DataColumn
        
        Private columnCOM_IMPRESSAOPADRAO As Global.System.Data.DataColumn
        
        Private columnCOM_ENTREGA As Global.System.Data.DataColumn
        
        Private columnCOM_ENTREGALOCAL As Global.System.Data.DataColumn
        
        Private columnCOM_OBSPEDIDO As Global.System.Data.DataColumn
        
        Private columnCOM_CORDIALMENTE As Global.System.Data.DataColumn
        
        Private columnCOM_COMPRADOR As Global.System.Data.DataColumn
        
        Private columnLOJ_ENDERECO2 As Global.System.Data.DataColumn
        
        Private columnLOJ_FONE As Global.System.Data.DataColumn
        
        Private columnLOJ_HOMEPAGE As Global.System.Data.DataColumn
        
        Private columnFOR_BAIRRO As Global.System.Data.DataColumn
        
        Private columnFOR_UF As Global.System.Data.DataColumn
        
        Private columnFOR_CEP As Global.System.Data.DataColumn
        
        Private columnFOR_FONE2 As Global.System.Data.DataColumn
        
        Private columnFOR_FAX As Global.System.Data.DataColumn
        
        Private columnFOR_EMAIL As Global.System.Data.DataColumn
        
        Private columnFOR_IE As Global.System.Data.DataColumn
        
        Private columnFOR_FORMAT_CONTATO As Global.System.Data.DataColumn
        
        Private columnFOR_FORMAT_CNPJIE As Global.System.Data.DataColumn
        
        Private columnCOM_FRETE As Global.System.Data.DataColumn
        
        Private columnCOM_SEGURO As Global.System.Data.DataColumn
        
        Private columnCOM_OUTROS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ComEspelhoPedido"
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
        Public ReadOnly Property LOJ_RAZAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_RAZAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_EMISSAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_EMISSAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_ENDERECO_COMPLETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_ENDERECO_COMPLETO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_ENDERECOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_ENDERECO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_CNPJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_CNPJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_PEDIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_PEDIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_LOJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_LOJA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_IEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_IE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_DADOS_COMPLETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_DADOS_COMPLETO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_NOMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_NOME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_CNPJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_CNPJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_ENDERECO_COMPLETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_ENDERECO_COMPLETO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_ENDERECOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_ENDERECO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_CIDADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_CIDADE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_FONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_FONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_VENDEDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_VENDEDOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_DISCRIMINACAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_DISCRIMINACAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_EMBALAGEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_EMBALAGEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_QUANTIDADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_QUANTIDADE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_PRECOUNITARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_PRECOUNITARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_PRECOCUSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_PRECOCUSTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_DESCONTO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_DESCONTO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_DESCONTO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_DESCONTO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_DESCONTO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_DESCONTO3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_VALORTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_VALORTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_ICMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_ICMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_IPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_IPI
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComEspelhoPedidoRowChanging As rel_ComEspelhoPedidoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComEspelhoPedidoRowChanged As rel_ComEspelhoPedidoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComEspelhoPedidoRowDeleting As rel_ComEspelhoPedidoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ComEspelhoPedidoRowDeleted As rel_ComEspelhoPedidoRowChangeEventHandler
        
    End Class
    
End Class
