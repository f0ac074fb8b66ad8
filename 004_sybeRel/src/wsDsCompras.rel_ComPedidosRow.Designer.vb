Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ImpComEspelhoPedidoCompraDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ImpComEspelhoPedidoCompraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_ImpComEspelhoPedidoCompraRow(ByVal NCL As String) As rel_ImpComEspelhoPedidoCompraRow
            Dim rel_ImpComEspelhoPedidoCompraRowTemp As rel_ImpComEspelhoPedidoCompraRow = CType(Me.NewRow,rel_ImpComEspelhoPedidoCompraRow)
            Dim columnValuesArray() As Object = New Object() {NCL}
            rel_ImpComEspelhoPedidoCompraRowTemp.ItemArray = columnValuesArray
            Me.Rows.Add(rel_ImpComEspelhoPedidoCompraRowTemp)
            Return rel_ImpComEspelhoPedidoCompraRowTemp
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ImpComEspelhoPedidoCompraDataTable = CType(MyBase.Clone,rel_ImpComEspelhoPedidoCompraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ImpComEspelhoPedidoCompraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNCL = MyBase.Columns("NCL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNCL = New Global.System.Data.DataColumn("NCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCL)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_ImpComEspelhoPedidoCompraRow() As rel_ImpComEspelhoPedidoCompraRow
            Return CType(Me.NewRow,rel_ImpComEspelhoPedidoCompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ImpComEspelhoPedidoCompraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ImpComEspelhoPedidoCompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_ImpComEspelhoPedidoCompraRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_ImpComEspelhoPedidoCompraRowChanged(Me, New rel_ImpComEspelhoPedidoCompraRowChangeEvent(CType(e.Row,rel_ImpComEspelhoPedidoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_ImpComEspelhoPedidoCompraRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_ImpComEspelhoPedidoCompraRowChanging(Me, New rel_ImpComEspelhoPedidoCompraRowChangeEvent(CType(e.Row,rel_ImpComEspelhoPedidoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_ImpComEspelhoPedidoCompraRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_ImpComEspelhoPedidoCompraRowDeleted(Me, New rel_ImpComEspelhoPedidoCompraRowChangeEvent(CType(e.Row,rel_ImpComEspelhoPedidoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_ImpComEspelhoPedidoCompraRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_ImpComEspelhoPedidoCompraRowDeleting(Me, New rel_ImpComEspelhoPedidoCompraRowChangeEvent(CType(e.Row,rel_ImpComEspelhoPedidoCompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_ImpComEspelhoPedidoCompraRow(ByVal row As rel_ImpComEspelhoPedidoCompraRow)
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
            attribute2.FixedValue = "rel_ImpComEspelhoPedidoCompraDataTable"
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
    Partial Public Class rel_ComPedidosRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_ComPedidos As rel_ComPedidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_ComPedidos = CType(Me.Table,rel_ComPedidosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODCOM() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFICODCOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODCOM' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFICODCOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINLJCOM() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFINLJCOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJCOM' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFINLJCOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTPCOM() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIDTPCOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTPCOM' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIDTPCOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPROITC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIPROITCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPROITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIPROITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDESITC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIDESITCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIDESITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIEMBITC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIEMBITCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEMBITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIEMBITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPRCITC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIPRCITCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIPRCITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDSCITC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIDSCITCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIDSCITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDS1ITC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIDS1ITCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDS1ITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIDS1ITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDS2ITC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIDS2ITCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDS2ITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIDS2ITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIIPIITC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIIPIITCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIIPIITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIIPIITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIICMITC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIICMITCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIICMITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIICMITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIMVAITC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIMVAITCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIMVAITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIMVAITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFITRIITC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFITRIITCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITRIITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFITRIITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIQTRITC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIQTRITCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTRITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIQTRITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIQTDITC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIQTDITCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTDITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIQTDITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIESTITC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIESTITCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIESTITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIESTITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRCCOM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.PRCCOMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRCCOM' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.PRCCOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTCOM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.TOTCOMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTCOM' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.TOTCOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFORCOM() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIFORCOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFORCOM' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIFORCOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTEITC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIDTEITCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIDTEITCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTPITC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComPedidos.CFIDTPITCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTPITC' in table 'rel_ComPedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComPedidos.CFIDTPITCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
