Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ComEspelhoPedidoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComEspelhoPedidoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLOJ_RAZAO = New Global.System.Data.DataColumn("LOJ_RAZAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_RAZAO)
            Me.columnLOJ_EMISSAO = New Global.System.Data.DataColumn("LOJ_EMISSAO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_EMISSAO)
            Me.columnLOJ_ENDERECO_COMPLETO = New Global.System.Data.DataColumn("LOJ_ENDERECO_COMPLETO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_ENDERECO_COMPLETO)
            Me.columnLOJ_ENDERECO = New Global.System.Data.DataColumn("LOJ_ENDERECO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_ENDERECO)
            Me.columnLOJ_CNPJ = New Global.System.Data.DataColumn("LOJ_CNPJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_CNPJ)
            Me.columnLOJ_PEDIDO = New Global.System.Data.DataColumn("LOJ_PEDIDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_PEDIDO)
            Me.columnLOJ_LOJA = New Global.System.Data.DataColumn("LOJ_LOJA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_LOJA)
            Me.columnLOJ_IE = New Global.System.Data.DataColumn("LOJ_IE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_IE)
            Me.columnLOJ_DADOS_COMPLETO = New Global.System.Data.DataColumn("LOJ_DADOS_COMPLETO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_DADOS_COMPLETO)
            Me.columnFOR_NOME = New Global.System.Data.DataColumn("FOR_NOME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_NOME)
            Me.columnFOR_CNPJ = New Global.System.Data.DataColumn("FOR_CNPJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_CNPJ)
            Me.columnFOR_ENDERECO_COMPLETO = New Global.System.Data.DataColumn("FOR_ENDERECO_COMPLETO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_ENDERECO_COMPLETO)
            Me.columnFOR_ENDERECO = New Global.System.Data.DataColumn("FOR_ENDERECO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_ENDERECO)
            Me.columnFOR_CIDADE = New Global.System.Data.DataColumn("FOR_CIDADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_CIDADE)
            Me.columnFOR_FONE = New Global.System.Data.DataColumn("FOR_FONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_FONE)
            Me.columnCOM_VENDEDOR = New Global.System.Data.DataColumn("COM_VENDEDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_VENDEDOR)
            Me.columnITC_DISCRIMINACAO = New Global.System.Data.DataColumn("ITC_DISCRIMINACAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_DISCRIMINACAO)
            Me.columnITC_EMBALAGEM = New Global.System.Data.DataColumn("ITC_EMBALAGEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_EMBALAGEM)
            Me.columnITC_QUANTIDADE = New Global.System.Data.DataColumn("ITC_QUANTIDADE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_QUANTIDADE)
            Me.columnITC_PRECOUNITARIO = New Global.System.Data.DataColumn("ITC_PRECOUNITARIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_PRECOUNITARIO)
            Me.columnITC_PRECOCUSTO = New Global.System.Data.DataColumn("ITC_PRECOCUSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_PRECOCUSTO)
            Me.columnITC_DESCONTO1 = New Global.System.Data.DataColumn("ITC_DESCONTO1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_DESCONTO1)
            Me.columnITC_DESCONTO2 = New Global.System.Data.DataColumn("ITC_DESCONTO2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_DESCONTO2)
            Me.columnITC_DESCONTO3 = New Global.System.Data.DataColumn("ITC_DESCONTO3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_DESCONTO3)
            Me.columnITC_VALORTOTAL = New Global.System.Data.DataColumn("ITC_VALORTOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_VALORTOTAL)
            Me.columnITC_ICMS = New Global.System.Data.DataColumn("ITC_ICMS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_ICMS)
            Me.columnITC_IPI = New Global.System.Data.DataColumn("ITC_IPI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_IPI)
            Me.columnITC_CODIGO = New Global.System.Data.DataColumn("ITC_CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_CODIGO)
            Me.columnITC_VALORIPI = New Global.System.Data.DataColumn("ITC_VALORIPI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITC_VALORIPI)
            Me.columnCOM_VALORPRODUTOS = New Global.System.Data.DataColumn("COM_VALORPRODUTOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_VALORPRODUTOS)
            Me.columnCOM_VALORIPI = New Global.System.Data.DataColumn("COM_VALORIPI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_VALORIPI)
            Me.columnCOM_VALORSUBST = New Global.System.Data.DataColumn("COM_VALORSUBST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_VALORSUBST)
            Me.columnCOM_VALORDESCONTOS = New Global.System.Data.DataColumn("COM_VALORDESCONTOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_VALORDESCONTOS)
            Me.columnCOM_TOTALPEDIDO = New Global.System.Data.DataColumn("COM_TOTALPEDIDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_TOTALPEDIDO)
            Me.columnCOM_TOTALPESO = New Global.System.Data.DataColumn("COM_TOTALPESO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_TOTALPESO)
            Me.columnCOM_TOTALLITROS = New Global.System.Data.DataColumn("COM_TOTALLITROS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_TOTALLITROS)
            Me.columnCOM_PAGAMENTO = New Global.System.Data.DataColumn("COM_PAGAMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_PAGAMENTO)
            Me.columnCOM_PAGAMENTOOBS = New Global.System.Data.DataColumn("COM_PAGAMENTOOBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_PAGAMENTOOBS)
            Me.columnCOM_IMPRESSAOPADRAO = New Global.System.Data.DataColumn("COM_IMPRESSAOPADRAO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_IMPRESSAOPADRAO)
            Me.columnCOM_ENTREGA = New Global.System.Data.DataColumn("COM_ENTREGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_ENTREGA)
            Me.columnCOM_ENTREGALOCAL = New Global.System.Data.DataColumn("COM_ENTREGALOCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_ENTREGALOCAL)
            Me.columnCOM_OBSPEDIDO = New Global.System.Data.DataColumn("COM_OBSPEDIDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_OBSPEDIDO)
            Me.columnCOM_CORDIALMENTE = New Global.System.Data.DataColumn("COM_CORDIALMENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_CORDIALMENTE)
            Me.columnCOM_COMPRADOR = New Global.System.Data.DataColumn("COM_COMPRADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_COMPRADOR)
            Me.columnLOJ_ENDERECO2 = New Global.System.Data.DataColumn("LOJ_ENDERECO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_ENDERECO2)
            Me.columnLOJ_FONE = New Global.System.Data.DataColumn("LOJ_FONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_FONE)
            Me.columnLOJ_HOMEPAGE = New Global.System.Data.DataColumn("LOJ_HOMEPAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOJ_HOMEPAGE)
            Me.columnFOR_BAIRRO = New Global.System.Data.DataColumn("FOR_BAIRRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_BAIRRO)
            Me.columnFOR_UF = New Global.System.Data.DataColumn("FOR_UF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_UF)
            Me.columnFOR_CEP = New Global.System.Data.DataColumn("FOR_CEP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_CEP)
            Me.columnFOR_FONE2 = New Global.System.Data.DataColumn("FOR_FONE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_FONE2)
            Me.columnFOR_FAX = New Global.System.Data.DataColumn("FOR_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_FAX)
            Me.columnFOR_EMAIL = New Global.System.Data.DataColumn("FOR_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_EMAIL)
            Me.columnFOR_IE = New Global.System.Data.DataColumn("FOR_IE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_IE)
            Me.columnFOR_FORMAT_CONTATO = New Global.System.Data.DataColumn("FOR_FORMAT_CONTATO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_FORMAT_CONTATO)
            Me.columnFOR_FORMAT_CNPJIE = New Global.System.Data.DataColumn("FOR_FORMAT_CNPJIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOR_FORMAT_CNPJIE)
            Me.columnCOM_FRETE = New Global.System.Data.DataColumn("COM_FRETE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_FRETE)
            Me.columnCOM_SEGURO = New Global.System.Data.DataColumn("COM_SEGURO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_SEGURO)
            Me.columnCOM_OUTROS = New Global.System.Data.DataColumn("COM_OUTROS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOM_OUTROS)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_ComEspelhoPedidoRow() As rel_ComEspelhoPedidoRow
            Return CType(Me.NewRow,rel_ComEspelhoPedidoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ComEspelhoPedidoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ComEspelhoPedidoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_ComEspelhoPedidoRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_ComEspelhoPedidoRowChanged(Me, New rel_ComEspelhoPedidoRowChangeEvent(CType(e.Row,rel_ComEspelhoPedidoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_ComEspelhoPedidoRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_ComEspelhoPedidoRowChanging(Me, New rel_ComEspelhoPedidoRowChangeEvent(CType(e.Row,rel_ComEspelhoPedidoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_ComEspelhoPedidoRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_ComEspelhoPedidoRowDeleted(Me, New rel_ComEspelhoPedidoRowChangeEvent(CType(e.Row,rel_ComEspelhoPedidoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_ComEspelhoPedidoRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_ComEspelhoPedidoRowDeleting(Me, New rel_ComEspelhoPedidoRowChangeEvent(CType(e.Row,rel_ComEspelhoPedidoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_ComEspelhoPedidoRow(ByVal row As rel_ComEspelhoPedidoRow)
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
            attribute2.FixedValue = "rel_ComEspelhoPedidoDataTable"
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
    Partial Public Class rel_NotasFiscaisEntradaDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_NotasFiscaisEntradaRow)
        
        Private columnCFICODNOE As Global.System.Data.DataColumn
        
        Private columnCFIDATNOE As Global.System.Data.DataColumn
        
        Private columnCFIPEDNOE As Global.System.Data.DataColumn
        
        Private columnCFIDTCNOE As Global.System.Data.DataColumn
        
        Private columnCFICFONOE As Global.System.Data.DataColumn
        
        Private columnCFINOTNOE As Global.System.Data.DataColumn
        
        Private columnCFINLJNOE As Global.System.Data.DataColumn
        
        Private columnCFICPVNOE As Global.System.Data.DataColumn
        
        Private columnCFIBICNOE As Global.System.Data.DataColumn
        
        Private columnCFIVICNOE As Global.System.Data.DataColumn
        
        Private columnCFIBISNOE As Global.System.Data.DataColumn
        
        Private columnCFIVISNOE As Global.System.Data.DataColumn
        
        Private columnCFIVIPNOE As Global.System.Data.DataColumn
        
        Private columnCFIFRENOE As Global.System.Data.DataColumn
        
        Private columnCFISEGNOE As Global.System.Data.DataColumn
        
        Private columnCFIVALNOE As Global.System.Data.DataColumn
        
        Private columnCFIFRTNOE As Global.System.Data.DataColumn
        
        Private columnCFINOPNOE As Global.System.Data.DataColumn
        
        Private columnCFINO2NOE As Global.System.Data.DataColumn
        
        Private columnCFIDSCNOE As Global.System.Data.DataColumn
        
        Private columnCONNOENOE As Global.System.Data.DataColumn
        
        Private columnSUMVALNOE As Global.System.Data.DataColumn
        
        Private columnSUMVICNOE As Global.System.Data.DataColumn
        
        Private columnTOTVICNOE As Global.System.Data.DataColumn
        
        Private columnSUMVISNOE As Global.System.Data.DataColumn
        
        Private columnTOTVISNOE As Global.System.Data.DataColumn
        
        Private columnSUMVIPNOE As Global.System.Data.DataColumn
        
        Private columnTOTVIPNOE As Global.System.Data.DataColumn
        
        Private columnSUMVFSNOE As Global.System.Data.DataColumn
        
        Private columnTOTVFSNOE As Global.System.Data.DataColumn
        
        Private columnSUMDSCNOE As Global.System.Data.DataColumn
        
        Private columnTOTDSCNOE As Global.System.Data.DataColumn
        
        Private columnTOTVALNOE As Global.System.Data.DataColumn
        
        Private columnITSTOTNOE As Global.System.Data.DataColumn
        
        Private columnITSDSCNOE As Global.System.Data.DataColumn
        
        Private columnTip_Dat As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFIFANFOR As Global.System.Data.DataColumn
        
        Private columnCFIVFSNOE As Global.System.Data.DataColumn
        
        Private columnCFIFPCNOE As Global.System.Data.DataColumn
        
        Private columnCFIOUTNOE As Global.System.Data.DataColumn
        
        Private columnCFIVSFNOE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_NotasFiscaisEntrada"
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
        Public ReadOnly Property CFICODNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODNOE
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
        Public ReadOnly Property CFIPEDNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPEDNOE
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
        Public ReadOnly Property CFICFONOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICFONOE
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
        Public ReadOnly Property CFINLJNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICPVNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICPVNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIBICNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIBICNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVICNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVICNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIBISNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIBISNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVISNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVISNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVIPNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVIPNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFRENOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFRENOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFISEGNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISEGNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVALNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVALNOE
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_NotasFiscaisEntradaRowChanging As rel_NotasFiscaisEntradaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_NotasFiscaisEntradaRowChanged As rel_NotasFiscaisEntradaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_NotasFiscaisEntradaRowDeleting As rel_NotasFiscaisEntradaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_NotasFiscaisEntradaRowDeleted As rel_NotasFiscaisEntradaRowChangeEventHandler
        
    End Class
    
End Class
