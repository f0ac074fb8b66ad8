Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet

    Partial Public Class rel_VenFreteSinteticoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenFreteSinteticoRow)

        Private columnCFIFANTRA As Global.System.Data.DataColumn

        Private columnFRETE_0 As Global.System.Data.DataColumn

        Private columnFRETE_1 As Global.System.Data.DataColumn

        Private columnFRETE_2 As Global.System.Data.DataColumn

        Private columnFRETE_3 As Global.System.Data.DataColumn

        Private columnTOTFREPED As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event rel_VenFreteSinteticoRowChanging As rel_VenFreteSinteticoRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event rel_VenFreteSinteticoRowChanged As rel_VenFreteSinteticoRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event rel_VenFreteSinteticoRowDeleting As rel_VenFreteSinteticoRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event rel_VenFreteSinteticoRowDeleted As rel_VenFreteSinteticoRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub Addrel_VenFreteSinteticoRow(ByVal row As rel_VenFreteSinteticoRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function Addrel_VenFreteSinteticoRow(ByVal CFIFANTRA As Decimal, ByVal FRETE_0 As Decimal, ByVal FRETE_1 As Decimal, ByVal FRETE_2 As Decimal, ByVal FRETE_3 As Decimal, ByVal TOTFREPED As Decimal) As rel_VenFreteSinteticoRow
            Dim rowrel_VenFreteSinteticoRow As rel_VenFreteSinteticoRow = CType(Me.NewRow, rel_VenFreteSinteticoRow)
            Dim columnValuesArray() As Object = New Object() {CFIFANTRA, FRETE_0, FRETE_1, FRETE_2, FRETE_3, TOTFREPED}
            rowrel_VenFreteSinteticoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_VenFreteSinteticoRow)
            Return rowrel_VenFreteSinteticoRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_VenFreteSinteticoDataTable = CType(MyBase.Clone, rel_VenFreteSinteticoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_VenFreteSinteticoDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columnCFIFANTRA = MyBase.Columns("CFIFANTRA")
            Me.columnFRETE_0 = MyBase.Columns("FRETE_0")
            Me.columnFRETE_1 = MyBase.Columns("FRETE_1")
            Me.columnFRETE_2 = MyBase.Columns("FRETE_2")
            Me.columnFRETE_3 = MyBase.Columns("FRETE_3")
            Me.columnTOTFREPED = MyBase.Columns("TOTFREPED")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            Me.columnCFIFANTRA = New Global.System.Data.DataColumn("CFIFANTRA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANTRA)
            Me.columnFRETE_0 = New Global.System.Data.DataColumn("FRETE_0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRETE_0)
            Me.columnFRETE_1 = New Global.System.Data.DataColumn("FRETE_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRETE_1)
            Me.columnFRETE_2 = New Global.System.Data.DataColumn("FRETE_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRETE_2)
            Me.columnFRETE_3 = New Global.System.Data.DataColumn("FRETE_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRETE_3)
            Me.columnTOTFREPED = New Global.System.Data.DataColumn("TOTFREPED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTFREPED)
            Me.columnCFIFANTRA.Caption = "SUBFREPED"
            Me.columnFRETE_0.Caption = "Conta do remetente"
            Me.columnFRETE_1.Caption = "Conta do destinatário"
            Me.columnFRETE_2.Caption = "Conta de terceiros"
            Me.columnFRETE_3.Caption = "Próprio remetente"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function Newrel_VenFreteSinteticoRow() As rel_VenFreteSinteticoRow
            Return CType(Me.NewRow, rel_VenFreteSinteticoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenFreteSinteticoRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenFreteSinteticoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_VenFreteSinteticoRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_VenFreteSinteticoRowChanged(Me, New rel_VenFreteSinteticoRowChangeEvent(CType(e.Row, rel_VenFreteSinteticoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_VenFreteSinteticoRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_VenFreteSinteticoRowChanging(Me, New rel_VenFreteSinteticoRowChangeEvent(CType(e.Row, rel_VenFreteSinteticoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_VenFreteSinteticoRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_VenFreteSinteticoRowDeleted(Me, New rel_VenFreteSinteticoRowChangeEvent(CType(e.Row, rel_VenFreteSinteticoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_VenFreteSinteticoRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_VenFreteSinteticoRowDeleting(Me, New rel_VenFreteSinteticoRowChangeEvent(CType(e.Row, rel_VenFreteSinteticoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub Removerel_VenFreteSinteticoRow(ByVal row As rel_VenFreteSinteticoRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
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
            attribute2.FixedValue = "rel_VenFreteSinteticoDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class reL_VenVeiculosAtendidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of reL_VenVeiculosAtendidosRow)

        Private columnV_CFICODPED As Global.System.Data.DataColumn

        Private columnV_CFIDTEPED As Global.System.Data.DataColumn

        Private columnV_CFIHORPED As Global.System.Data.DataColumn

        Private columnV_CFIVALPED As Global.System.Data.DataColumn

        Private columnV_CFICLIPED As Global.System.Data.DataColumn

        Private columnV_CFIPLCPED As Global.System.Data.DataColumn

        Private columnV_VEIPED As Global.System.Data.DataColumn

        Private columnV_CFIPROITE As Global.System.Data.DataColumn

        Private columnV_CFIDESITE As Global.System.Data.DataColumn

        Private columnV_CFIEMBITE As Global.System.Data.DataColumn

        Private columnV_CFIQTDITE As Global.System.Data.DataColumn

        Private columnV_CFIPRCITE As Global.System.Data.DataColumn

        Private columnV_TOTITE As Global.System.Data.DataColumn

        Private columnV_ACRITE As Global.System.Data.DataColumn

        Private columnV_CFIRDSITE As Global.System.Data.DataColumn

        Private columnV_LIQITE As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "rel_VenVeiculosAtendidos"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFICODPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFICODPED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIDTEPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIDTEPED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIHORPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIHORPED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIVALPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIVALPED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFICLIPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFICLIPED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIPLCPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIPLCPED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_VEIPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_VEIPED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIPROITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIPROITE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIDESITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIDESITE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIEMBITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIEMBITE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIQTDITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIQTDITE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIPRCITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIPRCITE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_TOTITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_TOTITE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_ACRITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_ACRITE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_CFIRDSITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_CFIRDSITE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property V_LIQITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_LIQITE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As reL_VenVeiculosAtendidosRow
            Get
                Return CType(Me.Rows(index), reL_VenVeiculosAtendidosRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event reL_VenVeiculosAtendidosRowChanging As reL_VenVeiculosAtendidosRowChangeEventHandler

    End Class

End Class
