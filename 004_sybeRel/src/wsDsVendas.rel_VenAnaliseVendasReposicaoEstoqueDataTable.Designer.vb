Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenAnaliseVendasReposicaoEstoqueDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenAnaliseVendasReposicaoEstoqueRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenAnaliseVendasReposicaoEstoqueRowChanging As rel_VenAnaliseVendasReposicaoEstoqueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenAnaliseVendasReposicaoEstoqueRowChanged As rel_VenAnaliseVendasReposicaoEstoqueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenAnaliseVendasReposicaoEstoqueRowDeleting As rel_VenAnaliseVendasReposicaoEstoqueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenAnaliseVendasReposicaoEstoqueRowDeleted As rel_VenAnaliseVendasReposicaoEstoqueRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDVENLJ3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDVENLJ3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDVENLJ4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDVENLJ4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTAL_VENDIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_VENDIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDESTLJ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDESTLJ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDESTLJ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDESTLJ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDESTLJ3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDESTLJ3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDESTLJ4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDESTLJ4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTAL_ESTOQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_ESTOQUE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenAnaliseVendasReposicaoEstoqueRow
            Get
                Return CType(Me.Rows(index),rel_VenAnaliseVendasReposicaoEstoqueRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_VenAnaliseVendasReposicaoEstoqueRow(ByVal row As rel_VenAnaliseVendasReposicaoEstoqueRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_VenAnaliseVendasReposicaoEstoqueRow(ByVal CFICODLIS As String, ByVal CFIDESLIS As String, ByVal QTDVENLJ1 As Double, ByVal QTDVENLJ2 As Double, ByVal QTDVENLJ3 As Double, ByVal QTDVENLJ4 As Double, ByVal TOTAL_VENDIDO As Double, ByVal QTDESTLJ1 As Double, ByVal QTDESTLJ2 As Double, ByVal QTDESTLJ3 As Double, ByVal QTDESTLJ4 As Double, ByVal TOTAL_ESTOQUE As Double) As rel_VenAnaliseVendasReposicaoEstoqueRow
            Dim rowrel_VenAnaliseVendasReposicaoEstoqueRow As rel_VenAnaliseVendasReposicaoEstoqueRow = CType(Me.NewRow,rel_VenAnaliseVendasReposicaoEstoqueRow)
            Dim columnValuesArray() As Object = New Object() {CFICODLIS, CFIDESLIS, QTDVENLJ1, QTDVENLJ2, QTDVENLJ3, QTDVENLJ4, TOTAL_VENDIDO, QTDESTLJ1, QTDESTLJ2, QTDESTLJ3, QTDESTLJ4, TOTAL_ESTOQUE}
            rowrel_VenAnaliseVendasReposicaoEstoqueRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_VenAnaliseVendasReposicaoEstoqueRow)
            Return rowrel_VenAnaliseVendasReposicaoEstoqueRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_VenAnaliseVendasReposicaoEstoqueDataTable = CType(MyBase.Clone,rel_VenAnaliseVendasReposicaoEstoqueDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_VenAnaliseVendasReposicaoEstoqueDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODLIS = MyBase.Columns("CFICODLIS")
            Me.columnCFIDESLIS = MyBase.Columns("CFIDESLIS")
            Me.columnQTDVENLJ1 = MyBase.Columns("QTDVENLJ1")
            Me.columnQTDVENLJ2 = MyBase.Columns("QTDVENLJ2")
            Me.columnQTDVENLJ3 = MyBase.Columns("QTDVENLJ3")
            Me.columnQTDVENLJ4 = MyBase.Columns("QTDVENLJ4")
            Me.columnTOTAL_VENDIDO = MyBase.Columns("TOTAL_VENDIDO")
            Me.columnQTDESTLJ1 = MyBase.Columns("QTDESTLJ1")
            Me.columnQTDESTLJ2 = MyBase.Columns("QTDESTLJ2")
            Me.columnQTDESTLJ3 = MyBase.Columns("QTDESTLJ3")
            Me.columnQTDESTLJ4 = MyBase.Columns("QTDESTLJ4")
            Me.columnTOTAL_ESTOQUE = MyBase.Columns("TOTAL_ESTOQUE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODLIS = New Global.System.Data.DataColumn("CFICODLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODLIS)
            Me.columnCFIDESLIS = New Global.System.Data.DataColumn("CFIDESLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESLIS)
            Me.columnQTDVENLJ1 = New Global.System.Data.DataColumn("QTDVENLJ1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDVENLJ1)
            Me.columnQTDVENLJ2 = New Global.System.Data.DataColumn("QTDVENLJ2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDVENLJ2)
            Me.columnQTDVENLJ3 = New Global.System.Data.DataColumn("QTDVENLJ3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDVENLJ3)
            Me.columnQTDVENLJ4 = New Global.System.Data.DataColumn("QTDVENLJ4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDVENLJ4)
            Me.columnTOTAL_VENDIDO = New Global.System.Data.DataColumn("TOTAL_VENDIDO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_VENDIDO)
            Me.columnQTDESTLJ1 = New Global.System.Data.DataColumn("QTDESTLJ1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDESTLJ1)
            Me.columnQTDESTLJ2 = New Global.System.Data.DataColumn("QTDESTLJ2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDESTLJ2)
            Me.columnQTDESTLJ3 = New Global.System.Data.DataColumn("QTDESTLJ3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDESTLJ3)
            Me.columnQTDESTLJ4 = New Global.System.Data.DataColumn("QTDESTLJ4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDESTLJ4)
            Me.columnTOTAL_ESTOQUE = New Global.System.Data.DataColumn("TOTAL_ESTOQUE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_ESTOQUE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_VenAnaliseVendasReposicaoEstoqueRow() As rel_VenAnaliseVendasReposicaoEstoqueRow
            Return CType(Me.NewRow,rel_VenAnaliseVendasReposicaoEstoqueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenAnaliseVendasReposicaoEstoqueRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenAnaliseVendasReposicaoEstoqueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_VenAnaliseVendasReposicaoEstoqueRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_VenAnaliseVendasReposicaoEstoqueRowChanged(Me, New rel_VenAnaliseVendasReposicaoEstoqueRowChangeEvent(CType(e.Row,rel_VenAnaliseVendasReposicaoEstoqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_VenAnaliseVendasReposicaoEstoqueRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_VenAnaliseVendasReposicaoEstoqueRowChanging(Me, New rel_VenAnaliseVendasReposicaoEstoqueRowChangeEvent(CType(e.Row,rel_VenAnaliseVendasReposicaoEstoqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_VenAnaliseVendasReposicaoEstoqueRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_VenAnaliseVendasReposicaoEstoqueRowDeleted(Me, New rel_VenAnaliseVendasReposicaoEstoqueRowChangeEvent(CType(e.Row,rel_VenAnaliseVendasReposicaoEstoqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_VenAnaliseVendasReposicaoEstoqueRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_VenAnaliseVendasReposicaoEstoqueRowDeleting(Me, New rel_VenAnaliseVendasReposicaoEstoqueRowChangeEvent(CType(e.Row,rel_VenAnaliseVendasReposicaoEstoqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_VenAnaliseVendasReposicaoEstoqueRow(ByVal row As rel_VenAnaliseVendasReposicaoEstoqueRow)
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
            attribute2.FixedValue = "rel_VenAnaliseVendasReposicaoEstoqueDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_PedidosRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_Pedidos As rel_PedidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_Pedidos = CType(Me.Table,rel_PedidosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPROITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIPROITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPROITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIPROITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIDESITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIDESITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIEMBITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIEMBITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEMBITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIEMBITEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
