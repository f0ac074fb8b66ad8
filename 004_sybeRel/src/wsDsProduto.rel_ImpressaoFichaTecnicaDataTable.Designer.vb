Option Strict Off
Option Explicit On

Partial Public Class wsDsProduto
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ImpressaoFichaTecnicaDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ImpressaoFichaTecnicaRow)
        
        Private columnCFIDESLIS As Global.System.Data.DataColumn
        
        Private columnCFIEMBLIS As Global.System.Data.DataColumn
        
        Private columnCFICODLIS As Global.System.Data.DataColumn
        
        Private columnCFIFABLIS As Global.System.Data.DataColumn
        
        Private columnCFIBARLIS As Global.System.Data.DataColumn
        
        Private columnCFINOMFAB As Global.System.Data.DataColumn
        
        Private columnCFIBRULIS As Global.System.Data.DataColumn
        
        Private columnCFILIQLIS As Global.System.Data.DataColumn
        
        Private columnCFIALTLIS As Global.System.Data.DataColumn
        
        Private columnCFILARLIS As Global.System.Data.DataColumn
        
        Private columnCFIPRFLIS As Global.System.Data.DataColumn
        
        Private columnCFINCMLIS As Global.System.Data.DataColumn
        
        Private columnCFICODCES As Global.System.Data.DataColumn
        
        Private columnCFITRILIS As Global.System.Data.DataColumn
        
        Private columnCFICSOLIS As Global.System.Data.DataColumn
        
        Private columnCFIICMLIS As Global.System.Data.DataColumn
        
        Private columnCFIISDLIS As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_ImpressaoFichaTecnicaRowChanging As rel_ImpressaoFichaTecnicaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_ImpressaoFichaTecnicaRowChanged As rel_ImpressaoFichaTecnicaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_ImpressaoFichaTecnicaRowDeleting As rel_ImpressaoFichaTecnicaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_ImpressaoFichaTecnicaRowDeleted As rel_ImpressaoFichaTecnicaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addrel_ImpressaoFichaTecnicaRow(ByVal row As rel_ImpressaoFichaTecnicaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addrel_ImpressaoFichaTecnicaRow(ByVal CFIDESLIS As String, ByVal CFIEMBLIS As String, ByVal CFICODLIS As String, ByVal CFIFABLIS As String, ByVal CFIBARLIS As String, ByVal CFINOMFAB As String, ByVal CFIBRULIS As Decimal, ByVal CFILIQLIS As Decimal, ByVal CFIALTLIS As Decimal, ByVal CFILARLIS As Decimal, ByVal CFIPRFLIS As Decimal, ByVal CFINCMLIS As String, ByVal CFICODCES As String, ByVal CFITRILIS As String, ByVal CFICSOLIS As String, ByVal CFIICMLIS As Decimal, ByVal CFIISDLIS As Decimal) As rel_ImpressaoFichaTecnicaRow
            Dim rel_ImpressaoFichaTecnicaRowrel_ImpressaoFichaTecnicaRow As rel_ImpressaoFichaTecnicaRow = CType(Me.NewRow,rel_ImpressaoFichaTecnicaRow)
            Dim columnValuesArray() As Object = New Object() {CFIDESLIS, CFIEMBLIS, CFICODLIS, CFIFABLIS, CFIBARLIS, CFINOMFAB, CFIBRULIS, CFILIQLIS, CFIALTLIS, CFILARLIS, CFIPRFLIS, CFINCMLIS, CFICODCES, CFITRILIS, CFICSOLIS, CFIICMLIS, CFIISDLIS}
            rel_ImpressaoFichaTecnicaRowrel_ImpressaoFichaTecnicaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rel_ImpressaoFichaTecnicaRowrel_ImpressaoFichaTecnicaRow)
            Return rel_ImpressaoFichaTecnicaRowrel_ImpressaoFichaTecnicaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ImpressaoFichaTecnicaDataTable = CType(MyBase.Clone,rel_ImpressaoFichaTecnicaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ImpressaoFichaTecnicaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIDESLIS = MyBase.Columns("CFIDESLIS")
            Me.columnCFIEMBLIS = MyBase.Columns("CFIEMBLIS")
            Me.columnCFICODLIS = MyBase.Columns("CFICODLIS")
            Me.columnCFIFABLIS = MyBase.Columns("CFIFABLIS")
            Me.columnCFIBARLIS = MyBase.Columns("CFIBARLIS")
            Me.columnCFINOMFAB = MyBase.Columns("CFINOMFAB")
            Me.columnCFIBRULIS = MyBase.Columns("CFIBRULIS")
            Me.columnCFILIQLIS = MyBase.Columns("CFILIQLIS")
            Me.columnCFIALTLIS = MyBase.Columns("CFIALTLIS")
            Me.columnCFILARLIS = MyBase.Columns("CFILARLIS")
            Me.columnCFIPRFLIS = MyBase.Columns("CFIPRFLIS")
            Me.columnCFINCMLIS = MyBase.Columns("CFINCMLIS")
            Me.columnCFICODCES = MyBase.Columns("CFICODCES")
            Me.columnCFITRILIS = MyBase.Columns("CFITRILIS")
            Me.columnCFICSOLIS = MyBase.Columns("CFICSOLIS")
            Me.columnCFIICMLIS = MyBase.Columns("CFIICMLIS")
            Me.columnCFIISDLIS = MyBase.Columns("CFIISDLIS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIDESLIS = New Global.System.Data.DataColumn("CFIDESLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESLIS)
            Me.columnCFIEMBLIS = New Global.System.Data.DataColumn("CFIEMBLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBLIS)
            Me.columnCFICODLIS = New Global.System.Data.DataColumn("CFICODLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODLIS)
            Me.columnCFIFABLIS = New Global.System.Data.DataColumn("CFIFABLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFABLIS)
            Me.columnCFIBARLIS = New Global.System.Data.DataColumn("CFIBARLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBARLIS)
            Me.columnCFINOMFAB = New Global.System.Data.DataColumn("CFINOMFAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMFAB)
            Me.columnCFIBRULIS = New Global.System.Data.DataColumn("CFIBRULIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBRULIS)
            Me.columnCFILIQLIS = New Global.System.Data.DataColumn("CFILIQLIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILIQLIS)
            Me.columnCFIALTLIS = New Global.System.Data.DataColumn("CFIALTLIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIALTLIS)
            Me.columnCFILARLIS = New Global.System.Data.DataColumn("CFILARLIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILARLIS)
            Me.columnCFIPRFLIS = New Global.System.Data.DataColumn("CFIPRFLIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRFLIS)
            Me.columnCFINCMLIS = New Global.System.Data.DataColumn("CFINCMLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCMLIS)
            Me.columnCFICODCES = New Global.System.Data.DataColumn("CFICODCES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODCES)
            Me.columnCFITRILIS = New Global.System.Data.DataColumn("CFITRILIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITRILIS)
            Me.columnCFICSOLIS = New Global.System.Data.DataColumn("CFICSOLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICSOLIS)
            Me.columnCFIICMLIS = New Global.System.Data.DataColumn("CFIICMLIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIICMLIS)
            Me.columnCFIISDLIS = New Global.System.Data.DataColumn("CFIISDLIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIISDLIS)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newrel_ImpressaoFichaTecnicaRow() As rel_ImpressaoFichaTecnicaRow
            Return CType(Me.NewRow,rel_ImpressaoFichaTecnicaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ImpressaoFichaTecnicaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ImpressaoFichaTecnicaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_ImpressaoFichaTecnicaRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_ImpressaoFichaTecnicaRowChanged(Me, New rel_ImpressaoFichaTecnicaRowChangeEvent(CType(e.Row,rel_ImpressaoFichaTecnicaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_ImpressaoFichaTecnicaRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_ImpressaoFichaTecnicaRowChanging(Me, New rel_ImpressaoFichaTecnicaRowChangeEvent(CType(e.Row,rel_ImpressaoFichaTecnicaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_ImpressaoFichaTecnicaRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_ImpressaoFichaTecnicaRowDeleted(Me, New rel_ImpressaoFichaTecnicaRowChangeEvent(CType(e.Row,rel_ImpressaoFichaTecnicaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_ImpressaoFichaTecnicaRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_ImpressaoFichaTecnicaRowDeleting(Me, New rel_ImpressaoFichaTecnicaRowChangeEvent(CType(e.Row,rel_ImpressaoFichaTecnicaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removerel_ImpressaoFichaTecnicaRow(ByVal row As rel_ImpressaoFichaTecnicaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As wsDsProduto = New wsDsProduto()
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
            attribute2.FixedValue = "rel_ImpressaoFichaTecnicaDataTable"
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
    Partial Public Class rel_ProKardexProdutosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ProKardexProdutosRow)
        
        Private columnp_Entrada As Global.System.Data.DataColumn
        
        Private columnp_Produto As Global.System.Data.DataColumn
        
        Private columnp_status As Global.System.Data.DataColumn
        
        Private columncfiqtdacp As Global.System.Data.DataColumn
        
        Private columncfiqatacp As Global.System.Data.DataColumn
        
        Private columncfiqanacp As Global.System.Data.DataColumn
        
        Private columncfipcuacp As Global.System.Data.DataColumn
        
        Private columnp_historico As Global.System.Data.DataColumn
        
        Private columncfipedacp As Global.System.Data.DataColumn
        
        Private columnp_numero_nf As Global.System.Data.DataColumn
        
        Private columnp_cfop As Global.System.Data.DataColumn
        
        Private columnp_codigo_cliente As Global.System.Data.DataColumn
        
        Private columnp_noeits As Global.System.Data.DataColumn
        
        Private columnp_coditn As Global.System.Data.DataColumn
        
        Private columnp_preco_lista As Global.System.Data.DataColumn
        
        Private columnp_qtde_entrada As Global.System.Data.DataColumn
        
        Private columnp_custo_unitario_entrada As Global.System.Data.DataColumn
        
        Private columnp_custo_total_entrada As Global.System.Data.DataColumn
        
        Private columnp_qtde_saida As Global.System.Data.DataColumn
        
        Private columnp_custo_medio_saida As Global.System.Data.DataColumn
        
        Private columnp_custo_total_saida As Global.System.Data.DataColumn
        
        Private columnp_qtde_saldo As Global.System.Data.DataColumn
        
        Private columnp_custo_medio_saldo As Global.System.Data.DataColumn
        
        Private columnp_total_saldo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ProKardexProdutos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property p_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_Entrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property p_ProdutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_Produto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property p_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cfiqtdacpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfiqtdacp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cfiqatacpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfiqatacp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cfiqanacpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfiqanacp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cfipcuacpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfipcuacp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property p_historicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_historico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cfipedacpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfipedacp
            End Get
        End Property
    End Class
    
End Class
