Option Strict Off
Option Explicit On

Partial Public Class wsDsProduto
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_LotesValidadeProdutosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_LotesValidadeProdutosRow)
        
        Private columnCFICODIVP As Global.System.Data.DataColumn
        
        Private columnCFIDATIVP As Global.System.Data.DataColumn
        
        Private columnCFIREPIVP As Global.System.Data.DataColumn
        
        Private columnCFIPROIVP As Global.System.Data.DataColumn
        
        Private columnCFIDESLIS As Global.System.Data.DataColumn
        
        Private columnCFIEMBLIS As Global.System.Data.DataColumn
        
        Private columnCFIQTDIVP As Global.System.Data.DataColumn
        
        Private columnCFITESIVP As Global.System.Data.DataColumn
        
        Private columnCFIDVLIVP As Global.System.Data.DataColumn
        
        Private columnCFILOTIVP As Global.System.Data.DataColumn
        
        Private columnCFIFORIVP As Global.System.Data.DataColumn
        
        Private columnCFINOMFOR As Global.System.Data.DataColumn
        
        Private columnCFINOTIVP As Global.System.Data.DataColumn
        
        Private columnCFILOCEST As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_LotesValidadeProdutosRow
            Get
                Return CType(Me.Rows(index),rel_LotesValidadeProdutosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_LotesValidadeProdutosRowChanging As rel_LotesValidadeProdutosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_LotesValidadeProdutosRowChanged As rel_LotesValidadeProdutosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_LotesValidadeProdutosRowDeleting As rel_LotesValidadeProdutosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event rel_LotesValidadeProdutosRowDeleted As rel_LotesValidadeProdutosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addrel_LotesValidadeProdutosRow(ByVal row As rel_LotesValidadeProdutosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addrel_LotesValidadeProdutosRow(ByVal CFICODIVP As String, ByVal CFIDATIVP As String, ByVal CFIREPIVP As String, ByVal CFIPROIVP As String, ByVal CFIDESLIS As String, ByVal CFIEMBLIS As String, ByVal CFIQTDIVP As String, ByVal CFITESIVP As String, ByVal CFIDVLIVP As String, ByVal CFILOTIVP As String, ByVal CFIFORIVP As String, ByVal CFINOMFOR As String, ByVal CFINOTIVP As String, ByVal CFILOCEST As String) As rel_LotesValidadeProdutosRow
            Dim rowrel_LotesValidadeProdutosRow As rel_LotesValidadeProdutosRow = CType(Me.NewRow,rel_LotesValidadeProdutosRow)
            Dim columnValuesArray() As Object = New Object() {CFICODIVP, CFIDATIVP, CFIREPIVP, CFIPROIVP, CFIDESLIS, CFIEMBLIS, CFIQTDIVP, CFITESIVP, CFIDVLIVP, CFILOTIVP, CFIFORIVP, CFINOMFOR, CFINOTIVP, CFILOCEST}
            rowrel_LotesValidadeProdutosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_LotesValidadeProdutosRow)
            Return rowrel_LotesValidadeProdutosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_LotesValidadeProdutosDataTable = CType(MyBase.Clone,rel_LotesValidadeProdutosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_LotesValidadeProdutosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODIVP = MyBase.Columns("CFICODIVP")
            Me.columnCFIDATIVP = MyBase.Columns("CFIDATIVP")
            Me.columnCFIREPIVP = MyBase.Columns("CFIREPIVP")
            Me.columnCFIPROIVP = MyBase.Columns("CFIPROIVP")
            Me.columnCFIDESLIS = MyBase.Columns("CFIDESLIS")
            Me.columnCFIEMBLIS = MyBase.Columns("CFIEMBLIS")
            Me.columnCFIQTDIVP = MyBase.Columns("CFIQTDIVP")
            Me.columnCFITESIVP = MyBase.Columns("CFITESIVP")
            Me.columnCFIDVLIVP = MyBase.Columns("CFIDVLIVP")
            Me.columnCFILOTIVP = MyBase.Columns("CFILOTIVP")
            Me.columnCFIFORIVP = MyBase.Columns("CFIFORIVP")
            Me.columnCFINOMFOR = MyBase.Columns("CFINOMFOR")
            Me.columnCFINOTIVP = MyBase.Columns("CFINOTIVP")
            Me.columnCFILOCEST = MyBase.Columns("CFILOCEST")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODIVP = New Global.System.Data.DataColumn("CFICODIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODIVP)
            Me.columnCFIDATIVP = New Global.System.Data.DataColumn("CFIDATIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATIVP)
            Me.columnCFIREPIVP = New Global.System.Data.DataColumn("CFIREPIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREPIVP)
            Me.columnCFIPROIVP = New Global.System.Data.DataColumn("CFIPROIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROIVP)
            Me.columnCFIDESLIS = New Global.System.Data.DataColumn("CFIDESLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESLIS)
            Me.columnCFIEMBLIS = New Global.System.Data.DataColumn("CFIEMBLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBLIS)
            Me.columnCFIQTDIVP = New Global.System.Data.DataColumn("CFIQTDIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDIVP)
            Me.columnCFITESIVP = New Global.System.Data.DataColumn("CFITESIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITESIVP)
            Me.columnCFIDVLIVP = New Global.System.Data.DataColumn("CFIDVLIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDVLIVP)
            Me.columnCFILOTIVP = New Global.System.Data.DataColumn("CFILOTIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILOTIVP)
            Me.columnCFIFORIVP = New Global.System.Data.DataColumn("CFIFORIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFORIVP)
            Me.columnCFINOMFOR = New Global.System.Data.DataColumn("CFINOMFOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMFOR)
            Me.columnCFINOTIVP = New Global.System.Data.DataColumn("CFINOTIVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOTIVP)
            Me.columnCFILOCEST = New Global.System.Data.DataColumn("CFILOCEST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILOCEST)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newrel_LotesValidadeProdutosRow() As rel_LotesValidadeProdutosRow
            Return CType(Me.NewRow,rel_LotesValidadeProdutosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_LotesValidadeProdutosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_LotesValidadeProdutosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_LotesValidadeProdutosRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_LotesValidadeProdutosRowChanged(Me, New rel_LotesValidadeProdutosRowChangeEvent(CType(e.Row,rel_LotesValidadeProdutosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_LotesValidadeProdutosRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_LotesValidadeProdutosRowChanging(Me, New rel_LotesValidadeProdutosRowChangeEvent(CType(e.Row,rel_LotesValidadeProdutosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_LotesValidadeProdutosRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_LotesValidadeProdutosRowDeleted(Me, New rel_LotesValidadeProdutosRowChangeEvent(CType(e.Row,rel_LotesValidadeProdutosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_LotesValidadeProdutosRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_LotesValidadeProdutosRowDeleting(Me, New rel_LotesValidadeProdutosRowChangeEvent(CType(e.Row,rel_LotesValidadeProdutosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removerel_LotesValidadeProdutosRow(ByVal row As rel_LotesValidadeProdutosRow)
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
            attribute2.FixedValue = "rel_LotesValidadeProdutosDataTable"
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
    Partial Public Class rel_ProDiferencasAuditoriaRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_ProDiferencasAuditoria As rel_ProDiferencasAuditoriaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_ProDiferencasAuditoria = CType(Me.Table,rel_ProDiferencasAuditoriaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CFINLJITA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ProDiferencasAuditoria.CFINLJITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJITA' in table 'rel_ProDiferencasAuditoria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ProDiferencasAuditoria.CFINLJITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CFICAUITA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ProDiferencasAuditoria.CFICAUITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICAUITA' in table 'rel_ProDiferencasAuditoria' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ProDiferencasAuditoria.CFICAUITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CFIDATAUD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ProDiferencasAuditoria.CFIDATAUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDATAUD' in table 'rel_ProDiferencasAuditoria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ProDiferencasAuditoria.CFIDATAUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CFICPRITA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ProDiferencasAuditoria.CFICPRITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICPRITA' in table 'rel_ProDiferencasAuditoria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ProDiferencasAuditoria.CFICPRITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CFIPROITA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ProDiferencasAuditoria.CFIPROITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPROITA' in table 'rel_ProDiferencasAuditoria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ProDiferencasAuditoria.CFIPROITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CFIEMBITA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ProDiferencasAuditoria.CFIEMBITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEMBITA' in table 'rel_ProDiferencasAuditoria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ProDiferencasAuditoria.CFIEMBITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CFIESTITA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ProDiferencasAuditoria.CFIESTITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIESTITA' in table 'rel_ProDiferencasAuditoria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ProDiferencasAuditoria.CFIESTITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CFIQAPITA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ProDiferencasAuditoria.CFIQAPITAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQAPITA' in table 'rel_ProDiferencasAuditoria' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ProDiferencasAuditoria.CFIQAPITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DIFERENCA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ProDiferencasAuditoria.DIFERENCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFERENCA' in table 'rel_ProDiferencasAuditoria' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ProDiferencasAuditoria.DIFERENCAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
