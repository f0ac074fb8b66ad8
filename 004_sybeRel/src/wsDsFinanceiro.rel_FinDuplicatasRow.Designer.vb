Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_DepositosBancariosRecebidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_DepositosBancariosRecebidosRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_DepositosBancariosRecebidosRowDeleted As rel_DepositosBancariosRecebidosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_DepositosBancariosRecebidosRow(ByVal row As rel_DepositosBancariosRecebidosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_DepositosBancariosRecebidosRow(ByVal CFICODPOR As Integer, ByVal CFICORPOR As String, ByVal DATA As String, ByVal CFIDATCCC As String, ByVal CFIFANLOJ As String, ByVal CFIDOCCCC As String, ByVal DOCUMENTO_FISCAL As String, ByVal CFIVALCCC As Decimal, ByVal CFIHISCCC As String, ByVal CFIBANPOR As String) As rel_DepositosBancariosRecebidosRow
            Dim rowrel_DepositosBancariosRecebidosRow As rel_DepositosBancariosRecebidosRow = CType(Me.NewRow,rel_DepositosBancariosRecebidosRow)
            Dim columnValuesArray() As Object = New Object() {CFICODPOR, CFICORPOR, DATA, CFIDATCCC, CFIFANLOJ, CFIDOCCCC, DOCUMENTO_FISCAL, CFIVALCCC, CFIHISCCC, CFIBANPOR}
            rowrel_DepositosBancariosRecebidosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_DepositosBancariosRecebidosRow)
            Return rowrel_DepositosBancariosRecebidosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_DepositosBancariosRecebidosDataTable = CType(MyBase.Clone,rel_DepositosBancariosRecebidosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_DepositosBancariosRecebidosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODPOR = MyBase.Columns("CFICODPOR")
            Me.columnCFICORPOR = MyBase.Columns("CFICORPOR")
            Me.columnDATA = MyBase.Columns("DATA")
            Me.columnCFIDATCCC = MyBase.Columns("CFIDATCCC")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFIDOCCCC = MyBase.Columns("CFIDOCCCC")
            Me.columnDOCUMENTO_FISCAL = MyBase.Columns("DOCUMENTO_FISCAL")
            Me.columnCFIVALCCC = MyBase.Columns("CFIVALCCC")
            Me.columnCFIHISCCC = MyBase.Columns("CFIHISCCC")
            Me.columnCFIBANPOR = MyBase.Columns("CFIBANPOR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODPOR = New Global.System.Data.DataColumn("CFICODPOR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPOR)
            Me.columnCFICORPOR = New Global.System.Data.DataColumn("CFICORPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICORPOR)
            Me.columnDATA = New Global.System.Data.DataColumn("DATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA)
            Me.columnCFIDATCCC = New Global.System.Data.DataColumn("CFIDATCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATCCC)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFIDOCCCC = New Global.System.Data.DataColumn("CFIDOCCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDOCCCC)
            Me.columnDOCUMENTO_FISCAL = New Global.System.Data.DataColumn("DOCUMENTO_FISCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENTO_FISCAL)
            Me.columnCFIVALCCC = New Global.System.Data.DataColumn("CFIVALCCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALCCC)
            Me.columnCFIHISCCC = New Global.System.Data.DataColumn("CFIHISCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIHISCCC)
            Me.columnCFIBANPOR = New Global.System.Data.DataColumn("CFIBANPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBANPOR)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_DepositosBancariosRecebidosRow() As rel_DepositosBancariosRecebidosRow
            Return CType(Me.NewRow,rel_DepositosBancariosRecebidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_DepositosBancariosRecebidosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_DepositosBancariosRecebidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_DepositosBancariosRecebidosRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_DepositosBancariosRecebidosRowChanged(Me, New rel_DepositosBancariosRecebidosRowChangeEvent(CType(e.Row,rel_DepositosBancariosRecebidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_DepositosBancariosRecebidosRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_DepositosBancariosRecebidosRowChanging(Me, New rel_DepositosBancariosRecebidosRowChangeEvent(CType(e.Row,rel_DepositosBancariosRecebidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_DepositosBancariosRecebidosRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_DepositosBancariosRecebidosRowDeleted(Me, New rel_DepositosBancariosRecebidosRowChangeEvent(CType(e.Row,rel_DepositosBancariosRecebidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_DepositosBancariosRecebidosRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_DepositosBancariosRecebidosRowDeleting(Me, New rel_DepositosBancariosRecebidosRowChangeEvent(CType(e.Row,rel_DepositosBancariosRecebidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_DepositosBancariosRecebidosRow(ByVal row As rel_DepositosBancariosRecebidosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As wsDsFinanceiro = New wsDsFinanceiro()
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
            attribute2.FixedValue = "rel_DepositosBancariosRecebidosDataTable"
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
    Partial Public Class rel_FinDuplicatasRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinDuplicatas As rel_FinDuplicatasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinDuplicatas = CType(Me.Table,rel_FinDuplicatasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTVDUP() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIDTVDUPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTVDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIDTVDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIFANDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIFANDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICPLDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFICPLDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICPLDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFICPLDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFICODDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFICODDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINLJDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFINLJDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFINLJDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTEDUP() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIDTEDUPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIDTEDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVALDUP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIVALDUPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIVALDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIATRDUP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIATRDUPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIATRDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIATRDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINBADUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFINBADUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINBADUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFINBADUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVMADUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIVMADUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVMADUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIVMADUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFINDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIFINDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFINDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIFINDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDCADUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIDCADUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDCADUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIDCADUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDPPDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIDPPDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDPPDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIDPPDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTPDUP() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIDTPDUPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTPDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIDTPDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICBADUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFICBADUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICBADUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFICBADUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDSCDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIDSCDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIDSCDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVPGDUP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIVPGDUPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVPGDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinDuplicatas.CFIVPGDUPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
