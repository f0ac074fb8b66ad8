Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class relImpPedDadosComplementaresDataTable
        Inherits Global.System.Data.TypedTableBase(Of relImpPedDadosComplementaresRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lCodTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlCodTra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lTraEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlTraEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lCodPetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlCodPet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lPetPrioriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlPetPriori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lPetDataEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlPetDataEntrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lPetHorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlPetHor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lDepositoRetiradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlDepositoRetirada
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As relImpPedDadosComplementaresRow
            Get
                Return CType(Me.Rows(index),relImpPedDadosComplementaresRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedDadosComplementaresRowChanging As relImpPedDadosComplementaresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedDadosComplementaresRowChanged As relImpPedDadosComplementaresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedDadosComplementaresRowDeleting As relImpPedDadosComplementaresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedDadosComplementaresRowDeleted As relImpPedDadosComplementaresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddrelImpPedDadosComplementaresRow(ByVal row As relImpPedDadosComplementaresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddrelImpPedDadosComplementaresRow( _
                    ByVal lChequeDatas As String,  _
                    ByVal lDescParc As String,  _
                    ByVal lFormaRecebmento As String,  _
                    ByVal lCondPagamento As String,  _
                    ByVal lRepresentante As String,  _
                    ByVal lRepresentanteFone As String,  _
                    ByVal lRepresentanteEmail As String,  _
                    ByVal lTransportadora As String,  _
                    ByVal lDiasChequePre As Decimal,  _
                    ByVal lParcelasPagto As Decimal,  _
                    ByVal lPedidoEntrega As Decimal,  _
                    ByVal lPagamentoCodigo As Decimal,  _
                    ByVal lCartaoDesCpg As String,  _
                    ByVal lVencimentos As String,  _
                    ByVal lCodTra As Integer,  _
                    ByVal lTraEnd As String,  _
                    ByVal lCodPet As Long,  _
                    ByVal lPetPriori As String,  _
                    ByVal lPetDataEntrega As String,  _
                    ByVal lPetHor As String,  _
                    ByVal lDepositoRetirada As String) As relImpPedDadosComplementaresRow
            Dim rowrelImpPedDadosComplementaresRow As relImpPedDadosComplementaresRow = CType(Me.NewRow,relImpPedDadosComplementaresRow)
            Dim columnValuesArray() As Object = New Object() {lChequeDatas, lDescParc, lFormaRecebmento, lCondPagamento, lRepresentante, lRepresentanteFone, lRepresentanteEmail, lTransportadora, lDiasChequePre, lParcelasPagto, lPedidoEntrega, lPagamentoCodigo, lCartaoDesCpg, lVencimentos, lCodTra, lTraEnd, lCodPet, lPetPriori, lPetDataEntrega, lPetHor, lDepositoRetirada}
            rowrelImpPedDadosComplementaresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrelImpPedDadosComplementaresRow)
            Return rowrelImpPedDadosComplementaresRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As relImpPedDadosComplementaresDataTable = CType(MyBase.Clone,relImpPedDadosComplementaresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New relImpPedDadosComplementaresDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnlChequeDatas = MyBase.Columns("lChequeDatas")
            Me.columnlDescParc = MyBase.Columns("lDescParc")
            Me.columnlFormaRecebmento = MyBase.Columns("lFormaRecebmento")
            Me.columnlCondPagamento = MyBase.Columns("lCondPagamento")
            Me.columnlRepresentante = MyBase.Columns("lRepresentante")
            Me.columnlRepresentanteFone = MyBase.Columns("lRepresentanteFone")
            Me.columnlRepresentanteEmail = MyBase.Columns("lRepresentanteEmail")
            Me.columnlTransportadora = MyBase.Columns("lTransportadora")
            Me.columnlDiasChequePre = MyBase.Columns("lDiasChequePre")
            Me.columnlParcelasPagto = MyBase.Columns("lParcelasPagto")
            Me.columnlPedidoEntrega = MyBase.Columns("lPedidoEntrega")
            Me.columnlPagamentoCodigo = MyBase.Columns("lPagamentoCodigo")
            Me.columnlCartaoDesCpg = MyBase.Columns("lCartaoDesCpg")
            Me.columnlVencimentos = MyBase.Columns("lVencimentos")
            Me.columnlCodTra = MyBase.Columns("lCodTra")
            Me.columnlTraEnd = MyBase.Columns("lTraEnd")
            Me.columnlCodPet = MyBase.Columns("lCodPet")
            Me.columnlPetPriori = MyBase.Columns("lPetPriori")
            Me.columnlPetDataEntrega = MyBase.Columns("lPetDataEntrega")
            Me.columnlPetHor = MyBase.Columns("lPetHor")
            Me.columnlDepositoRetirada = MyBase.Columns("lDepositoRetirada")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnlChequeDatas = New Global.System.Data.DataColumn("lChequeDatas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlChequeDatas)
            Me.columnlDescParc = New Global.System.Data.DataColumn("lDescParc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlDescParc)
            Me.columnlFormaRecebmento = New Global.System.Data.DataColumn("lFormaRecebmento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlFormaRecebmento)
            Me.columnlCondPagamento = New Global.System.Data.DataColumn("lCondPagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCondPagamento)
            Me.columnlRepresentante = New Global.System.Data.DataColumn("lRepresentante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlRepresentante)
            Me.columnlRepresentanteFone = New Global.System.Data.DataColumn("lRepresentanteFone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlRepresentanteFone)
            Me.columnlRepresentanteEmail = New Global.System.Data.DataColumn("lRepresentanteEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlRepresentanteEmail)
            Me.columnlTransportadora = New Global.System.Data.DataColumn("lTransportadora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlTransportadora)
            Me.columnlDiasChequePre = New Global.System.Data.DataColumn("lDiasChequePre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlDiasChequePre)
            Me.columnlParcelasPagto = New Global.System.Data.DataColumn("lParcelasPagto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlParcelasPagto)
            Me.columnlPedidoEntrega = New Global.System.Data.DataColumn("lPedidoEntrega", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlPedidoEntrega)
            Me.columnlPagamentoCodigo = New Global.System.Data.DataColumn("lPagamentoCodigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlPagamentoCodigo)
            Me.columnlCartaoDesCpg = New Global.System.Data.DataColumn("lCartaoDesCpg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCartaoDesCpg)
            Me.columnlVencimentos = New Global.System.Data.DataColumn("lVencimentos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlVencimentos)
            Me.columnlCodTra = New Global.System.Data.DataColumn("lCodTra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCodTra)
            Me.columnlTraEnd = New Global.System.Data.DataColumn("lTraEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlTraEnd)
            Me.columnlCodPet = New Global.System.Data.DataColumn("lCodPet", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlCodPet)
            Me.columnlPetPriori = New Global.System.Data.DataColumn("lPetPriori", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlPetPriori)
            Me.columnlPetDataEntrega = New Global.System.Data.DataColumn("lPetDataEntrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlPetDataEntrega)
            Me.columnlPetHor = New Global.System.Data.DataColumn("lPetHor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlPetHor)
            Me.columnlDepositoRetirada = New Global.System.Data.DataColumn("lDepositoRetirada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlDepositoRetirada)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewrelImpPedDadosComplementaresRow() As relImpPedDadosComplementaresRow
            Return CType(Me.NewRow,relImpPedDadosComplementaresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New relImpPedDadosComplementaresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(relImpPedDadosComplementaresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.relImpPedDadosComplementaresRowChangedEvent) Is Nothing) Then
                RaiseEvent relImpPedDadosComplementaresRowChanged(Me, New relImpPedDadosComplementaresRowChangeEvent(CType(e.Row,relImpPedDadosComplementaresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.relImpPedDadosComplementaresRowChangingEvent) Is Nothing) Then
                RaiseEvent relImpPedDadosComplementaresRowChanging(Me, New relImpPedDadosComplementaresRowChangeEvent(CType(e.Row,relImpPedDadosComplementaresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.relImpPedDadosComplementaresRowDeletedEvent) Is Nothing) Then
                RaiseEvent relImpPedDadosComplementaresRowDeleted(Me, New relImpPedDadosComplementaresRowChangeEvent(CType(e.Row,relImpPedDadosComplementaresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.relImpPedDadosComplementaresRowDeletingEvent) Is Nothing) Then
                RaiseEvent relImpPedDadosComplementaresRowDeleting(Me, New relImpPedDadosComplementaresRowChangeEvent(CType(e.Row,relImpPedDadosComplementaresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoverelImpPedDadosComplementaresRow(ByVal row As relImpPedDadosComplementaresRow)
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
            attribute2.FixedValue = "relImpPedDadosComplementaresDataTable"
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
    Partial Public Class relImpPedTotaisDataTable
        Inherits Global.System.Data.TypedTableBase(Of relImpPedTotaisRow)
        
        Private columnlValIPI As Global.System.Data.DataColumn
        
        Private columnlValFrete As Global.System.Data.DataColumn
        
        Private columnlValDespesas As Global.System.Data.DataColumn
        
        Private columnlValDescontos As Global.System.Data.DataColumn
        
        Private columnlBruto As Global.System.Data.DataColumn
        
        Private columnlLiquido As Global.System.Data.DataColumn
        
        Private columnlValTotal As Global.System.Data.DataColumn
        
        Private columnlValProdutos As Global.System.Data.DataColumn
        
        Private columnlTotItens As Global.System.Data.DataColumn
        
        Private columnlClics As Global.System.Data.DataColumn
        
        Private columnICFCFG As Global.System.Data.DataColumn
        
        Private columnlValSeguro As Global.System.Data.DataColumn
        
        Private columnlValICMS As Global.System.Data.DataColumn
        
        Private columncEmbal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "relImpPedTotais"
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
        Public ReadOnly Property lValIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlValIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lValFreteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlValFrete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lValDespesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlValDespesas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lValDescontosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlValDescontos
            End Get
        End Property
        
    End Class
    
End Class
