Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class reL_VenVeiculosAtendidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of reL_VenVeiculosAtendidosRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event reL_VenVeiculosAtendidosRowChanged As reL_VenVeiculosAtendidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event reL_VenVeiculosAtendidosRowDeleted As reL_VenVeiculosAtendidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event reL_VenVeiculosAtendidosRowDeleting As reL_VenVeiculosAtendidosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddreL_VenVeiculosAtendidosRow(ByVal row As reL_VenVeiculosAtendidosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddreL_VenVeiculosAtendidosRow( _
                    ByVal V_CFICODPED As Decimal,  _
                    ByVal V_CFIDTEPED As Date,  _
                    ByVal V_CFIHORPED As String,  _
                    ByVal V_CFIVALPED As Decimal,  _
                    ByVal V_CFICLIPED As String,  _
                    ByVal V_CFIPLCPED As String,  _
                    ByVal V_VEIPED As String,  _
                    ByVal V_CFIPROITE As String,  _
                    ByVal V_CFIDESITE As String,  _
                    ByVal V_CFIEMBITE As String,  _
                    ByVal V_CFIQTDITE As Decimal,  _
                    ByVal V_CFIPRCITE As Decimal,  _
                    ByVal V_TOTITE As Decimal,  _
                    ByVal V_ACRITE As Decimal,  _
                    ByVal V_CFIRDSITE As Decimal,  _
                    ByVal V_LIQITE As Decimal) As reL_VenVeiculosAtendidosRow
            Dim rowreL_VenVeiculosAtendidosRow As reL_VenVeiculosAtendidosRow = CType(Me.NewRow,reL_VenVeiculosAtendidosRow)
            Dim columnValuesArray() As Object = New Object() {V_CFICODPED, V_CFIDTEPED, V_CFIHORPED, V_CFIVALPED, V_CFICLIPED, V_CFIPLCPED, V_VEIPED, V_CFIPROITE, V_CFIDESITE, V_CFIEMBITE, V_CFIQTDITE, V_CFIPRCITE, V_TOTITE, V_ACRITE, V_CFIRDSITE, V_LIQITE}
            rowreL_VenVeiculosAtendidosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowreL_VenVeiculosAtendidosRow)
            Return rowreL_VenVeiculosAtendidosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As reL_VenVeiculosAtendidosDataTable = CType(MyBase.Clone,reL_VenVeiculosAtendidosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New reL_VenVeiculosAtendidosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnV_CFICODPED = MyBase.Columns("V_CFICODPED")
            Me.columnV_CFIDTEPED = MyBase.Columns("V_CFIDTEPED")
            Me.columnV_CFIHORPED = MyBase.Columns("V_CFIHORPED")
            Me.columnV_CFIVALPED = MyBase.Columns("V_CFIVALPED")
            Me.columnV_CFICLIPED = MyBase.Columns("V_CFICLIPED")
            Me.columnV_CFIPLCPED = MyBase.Columns("V_CFIPLCPED")
            Me.columnV_VEIPED = MyBase.Columns("V_VEIPED")
            Me.columnV_CFIPROITE = MyBase.Columns("V_CFIPROITE")
            Me.columnV_CFIDESITE = MyBase.Columns("V_CFIDESITE")
            Me.columnV_CFIEMBITE = MyBase.Columns("V_CFIEMBITE")
            Me.columnV_CFIQTDITE = MyBase.Columns("V_CFIQTDITE")
            Me.columnV_CFIPRCITE = MyBase.Columns("V_CFIPRCITE")
            Me.columnV_TOTITE = MyBase.Columns("V_TOTITE")
            Me.columnV_ACRITE = MyBase.Columns("V_ACRITE")
            Me.columnV_CFIRDSITE = MyBase.Columns("V_CFIRDSITE")
            Me.columnV_LIQITE = MyBase.Columns("V_LIQITE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnV_CFICODPED = New Global.System.Data.DataColumn("V_CFICODPED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFICODPED)
            Me.columnV_CFIDTEPED = New Global.System.Data.DataColumn("V_CFIDTEPED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIDTEPED)
            Me.columnV_CFIHORPED = New Global.System.Data.DataColumn("V_CFIHORPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIHORPED)
            Me.columnV_CFIVALPED = New Global.System.Data.DataColumn("V_CFIVALPED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIVALPED)
            Me.columnV_CFICLIPED = New Global.System.Data.DataColumn("V_CFICLIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFICLIPED)
            Me.columnV_CFIPLCPED = New Global.System.Data.DataColumn("V_CFIPLCPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIPLCPED)
            Me.columnV_VEIPED = New Global.System.Data.DataColumn("V_VEIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_VEIPED)
            Me.columnV_CFIPROITE = New Global.System.Data.DataColumn("V_CFIPROITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIPROITE)
            Me.columnV_CFIDESITE = New Global.System.Data.DataColumn("V_CFIDESITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIDESITE)
            Me.columnV_CFIEMBITE = New Global.System.Data.DataColumn("V_CFIEMBITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIEMBITE)
            Me.columnV_CFIQTDITE = New Global.System.Data.DataColumn("V_CFIQTDITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIQTDITE)
            Me.columnV_CFIPRCITE = New Global.System.Data.DataColumn("V_CFIPRCITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIPRCITE)
            Me.columnV_TOTITE = New Global.System.Data.DataColumn("V_TOTITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_TOTITE)
            Me.columnV_ACRITE = New Global.System.Data.DataColumn("V_ACRITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_ACRITE)
            Me.columnV_CFIRDSITE = New Global.System.Data.DataColumn("V_CFIRDSITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIRDSITE)
            Me.columnV_LIQITE = New Global.System.Data.DataColumn("V_LIQITE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_LIQITE)
            Me.ExtendedProperties.Add("Generator_RowClassName", "reL_VenVeiculosAtendidosRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "reL_VenVeiculosAtendidosRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "reL_VenVeiculosAtendidosRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "reL_VenVeiculosAtendidosDataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "reL_VenVeiculosAtendidos")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tablereL_VenVeiculosAtendidos")
            Me.ExtendedProperties.Add("Generator_UserTableName", "rel_VenVeiculosAtendidos")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewreL_VenVeiculosAtendidosRow() As reL_VenVeiculosAtendidosRow
            Return CType(Me.NewRow,reL_VenVeiculosAtendidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New reL_VenVeiculosAtendidosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(reL_VenVeiculosAtendidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.reL_VenVeiculosAtendidosRowChangedEvent) Is Nothing) Then
                RaiseEvent reL_VenVeiculosAtendidosRowChanged(Me, New reL_VenVeiculosAtendidosRowChangeEvent(CType(e.Row,reL_VenVeiculosAtendidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.reL_VenVeiculosAtendidosRowChangingEvent) Is Nothing) Then
                RaiseEvent reL_VenVeiculosAtendidosRowChanging(Me, New reL_VenVeiculosAtendidosRowChangeEvent(CType(e.Row,reL_VenVeiculosAtendidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.reL_VenVeiculosAtendidosRowDeletedEvent) Is Nothing) Then
                RaiseEvent reL_VenVeiculosAtendidosRowDeleted(Me, New reL_VenVeiculosAtendidosRowChangeEvent(CType(e.Row,reL_VenVeiculosAtendidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.reL_VenVeiculosAtendidosRowDeletingEvent) Is Nothing) Then
                RaiseEvent reL_VenVeiculosAtendidosRowDeleting(Me, New reL_VenVeiculosAtendidosRowChangeEvent(CType(e.Row,reL_VenVeiculosAtendidosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovereL_VenVeiculosAtendidosRow(ByVal row As reL_VenVeiculosAtendidosRow)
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
            attribute2.FixedValue = "reL_VenVeiculosAtendidosDataTable"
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
    Partial Public Class rel_ParceirosIndicantesDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ParceirosIndicantesRow)
        
        Private columnCFIPROITE As Global.System.Data.DataColumn
        
        Private columnCFIDESITE As Global.System.Data.DataColumn
        
        Private columnCFIEMBITE As Global.System.Data.DataColumn
        
        Private columnCFIQTDITE As Global.System.Data.DataColumn
        
        Private columnCFIPRCITE As Global.System.Data.DataColumn
        
        Private columnTOTAL As Global.System.Data.DataColumn
        
        Private columnVALORCOMISSAO As Global.System.Data.DataColumn
        
        Private columnCFIDTEPED As Global.System.Data.DataColumn
        
        Private columnCFICODPED As Global.System.Data.DataColumn
        
        Private columnCFINLJPED As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFISTAPED As Global.System.Data.DataColumn
        
        Private columnCFICLIPED As Global.System.Data.DataColumn
        
        Private columnCFIFANPED As Global.System.Data.DataColumn
        
        Private columnCFICOMPIN As Global.System.Data.DataColumn
        
        Private columnCFICPFPIN As Global.System.Data.DataColumn
        
        Private columnCFIFANPIN As Global.System.Data.DataColumn
        
        Private columnCFIREPPED As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ParceirosIndicantes"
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
        Public ReadOnly Property CFIPROITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPROITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIDESITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIEMBITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIEMBITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIQTDITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIQTDITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIPRCITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPRCITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALORCOMISSAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALORCOMISSAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIDTEPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTEPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICODPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINLJPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFANLOJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANLOJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFISTAPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISTAPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICLIPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICLIPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFANPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICOMPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICOMPIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICPFPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICPFPIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFANPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANPIN
            End Get
        End Property
        
    End Class
    
End Class
