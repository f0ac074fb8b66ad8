Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class relImpPedTotaisDataTable
        Inherits Global.System.Data.TypedTableBase(Of relImpPedTotaisRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lBrutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlBruto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lLiquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlLiquido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lValTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlValTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lValProdutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlValProdutos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lTotItensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlTotItens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lClicsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlClics
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ICFCFGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICFCFG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lValSeguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlValSeguro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lValICMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlValICMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cEmbalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncEmbal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As relImpPedTotaisRow
            Get
                Return CType(Me.Rows(index),relImpPedTotaisRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedTotaisRowChanging As relImpPedTotaisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedTotaisRowChanged As relImpPedTotaisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedTotaisRowDeleting As relImpPedTotaisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedTotaisRowDeleted As relImpPedTotaisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddrelImpPedTotaisRow(ByVal row As relImpPedTotaisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddrelImpPedTotaisRow(ByVal lValIPI As Decimal, ByVal lValFrete As Decimal, ByVal lValDespesas As Decimal, ByVal lValDescontos As Decimal, ByVal lBruto As Decimal, ByVal lLiquido As Decimal, ByVal lValTotal As Decimal, ByVal lValProdutos As Decimal, ByVal lTotItens As String, ByVal lClics As String, ByVal ICFCFG As String, ByVal lValSeguro As Decimal, ByVal lValICMS As Decimal, ByVal cEmbal As String) As relImpPedTotaisRow
            Dim rowrelImpPedTotaisRow As relImpPedTotaisRow = CType(Me.NewRow,relImpPedTotaisRow)
            Dim columnValuesArray() As Object = New Object() {lValIPI, lValFrete, lValDespesas, lValDescontos, lBruto, lLiquido, lValTotal, lValProdutos, lTotItens, lClics, ICFCFG, lValSeguro, lValICMS, cEmbal}
            rowrelImpPedTotaisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrelImpPedTotaisRow)
            Return rowrelImpPedTotaisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As relImpPedTotaisDataTable = CType(MyBase.Clone,relImpPedTotaisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New relImpPedTotaisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnlValIPI = MyBase.Columns("lValIPI")
            Me.columnlValFrete = MyBase.Columns("lValFrete")
            Me.columnlValDespesas = MyBase.Columns("lValDespesas")
            Me.columnlValDescontos = MyBase.Columns("lValDescontos")
            Me.columnlBruto = MyBase.Columns("lBruto")
            Me.columnlLiquido = MyBase.Columns("lLiquido")
            Me.columnlValTotal = MyBase.Columns("lValTotal")
            Me.columnlValProdutos = MyBase.Columns("lValProdutos")
            Me.columnlTotItens = MyBase.Columns("lTotItens")
            Me.columnlClics = MyBase.Columns("lClics")
            Me.columnICFCFG = MyBase.Columns("ICFCFG")
            Me.columnlValSeguro = MyBase.Columns("lValSeguro")
            Me.columnlValICMS = MyBase.Columns("lValICMS")
            Me.columncEmbal = MyBase.Columns("cEmbal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnlValIPI = New Global.System.Data.DataColumn("lValIPI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlValIPI)
            Me.columnlValFrete = New Global.System.Data.DataColumn("lValFrete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlValFrete)
            Me.columnlValDespesas = New Global.System.Data.DataColumn("lValDespesas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlValDespesas)
            Me.columnlValDescontos = New Global.System.Data.DataColumn("lValDescontos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlValDescontos)
            Me.columnlBruto = New Global.System.Data.DataColumn("lBruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlBruto)
            Me.columnlLiquido = New Global.System.Data.DataColumn("lLiquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlLiquido)
            Me.columnlValTotal = New Global.System.Data.DataColumn("lValTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlValTotal)
            Me.columnlValProdutos = New Global.System.Data.DataColumn("lValProdutos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlValProdutos)
            Me.columnlTotItens = New Global.System.Data.DataColumn("lTotItens", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlTotItens)
            Me.columnlClics = New Global.System.Data.DataColumn("lClics", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlClics)
            Me.columnICFCFG = New Global.System.Data.DataColumn("ICFCFG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICFCFG)
            Me.columnlValSeguro = New Global.System.Data.DataColumn("lValSeguro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlValSeguro)
            Me.columnlValICMS = New Global.System.Data.DataColumn("lValICMS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlValICMS)
            Me.columncEmbal = New Global.System.Data.DataColumn("cEmbal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEmbal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewrelImpPedTotaisRow() As relImpPedTotaisRow
            Return CType(Me.NewRow,relImpPedTotaisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New relImpPedTotaisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(relImpPedTotaisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.relImpPedTotaisRowChangedEvent) Is Nothing) Then
                RaiseEvent relImpPedTotaisRowChanged(Me, New relImpPedTotaisRowChangeEvent(CType(e.Row,relImpPedTotaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.relImpPedTotaisRowChangingEvent) Is Nothing) Then
                RaiseEvent relImpPedTotaisRowChanging(Me, New relImpPedTotaisRowChangeEvent(CType(e.Row,relImpPedTotaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.relImpPedTotaisRowDeletedEvent) Is Nothing) Then
                RaiseEvent relImpPedTotaisRowDeleted(Me, New relImpPedTotaisRowChangeEvent(CType(e.Row,relImpPedTotaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.relImpPedTotaisRowDeletingEvent) Is Nothing) Then
                RaiseEvent relImpPedTotaisRowDeleting(Me, New relImpPedTotaisRowChangeEvent(CType(e.Row,relImpPedTotaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoverelImpPedTotaisRow(ByVal row As relImpPedTotaisRow)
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
            attribute2.FixedValue = "relImpPedTotaisDataTable"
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
    Partial Public Class relImpPedParametersDataTable
        Inherits Global.System.Data.TypedTableBase(Of relImpPedParametersRow)
        
        Private columnTipoImpressao As Global.System.Data.DataColumn
        
        Private columnDCP As Global.System.Data.DataColumn
        
        Private columnlImpAssinatura As Global.System.Data.DataColumn
        
        Private columnimpAssinatura As Global.System.Data.DataColumn
        
        Private columnIDS As Global.System.Data.DataColumn
        
        Private columnIDG As Global.System.Data.DataColumn
        
        Private columnCEE As Global.System.Data.DataColumn
        
        Private columnlImpEndereco As Global.System.Data.DataColumn
        
        Private columnlImpTelefone As Global.System.Data.DataColumn
        
        Private columnlImpFax As Global.System.Data.DataColumn
        
        Private columnlImpRecebimento As Global.System.Data.DataColumn
        
        Private columnImpCnpjInscricaoEstadualLoja As Global.System.Data.DataColumn
        
        Private columnImpCnpjInscricaoEstadual As Global.System.Data.DataColumn
        
        Private columnlImpVencimento As Global.System.Data.DataColumn
        
        Private columnlClicsPantanal As Global.System.Data.DataColumn
        
        Private columnIVR As Global.System.Data.DataColumn
        
        Private columnlVeiculo As Global.System.Data.DataColumn
        
        Private columnITO As Global.System.Data.DataColumn
        
        Private columnIVP As Global.System.Data.DataColumn
        
        Private columnlConsumidor As Global.System.Data.DataColumn
        
        Private columnImpCliCS As Global.System.Data.DataColumn
        
        Private columnDESTDO As Global.System.Data.DataColumn
        
        Private columnOBSMDO As Global.System.Data.DataColumn
        
        Private columnSTAPED As Global.System.Data.DataColumn
        
        Private columnNCL As Global.System.Data.DataColumn
        
        Private columnPagueMaxFpg As Global.System.Data.DataColumn
        
        Private columnlImpNCM As Global.System.Data.DataColumn
        
        Private columnlImpICMS As Global.System.Data.DataColumn
        
        Private columnlImpCST As Global.System.Data.DataColumn
        
        Private columnIDI As Global.System.Data.DataColumn
        
        Private columnIMU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "relImpPedParameters"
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
        Public ReadOnly Property TipoImpressaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoImpressao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lImpAssinaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpAssinatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property impAssinaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimpAssinatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lImpEnderecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpEndereco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lImpTelefoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpTelefone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lImpFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpFax
            End Get
        End Property
        
    End Class
    
End Class
