Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenProdutosControladosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenProdutosControladosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIPESCLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPESCLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICPFPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICPFPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIENDPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIENDPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIBAIPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIBAIPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICIDPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICIDPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICEPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICEPPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIESTPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIESTPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINCLPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINCLPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINRGPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINRGPED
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
        Public ReadOnly Property CFIFONPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFONPED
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenProdutosControladosRow
            Get
                Return CType(Me.Rows(index),rel_VenProdutosControladosRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_VenProdutosControladosRow(ByVal row As rel_VenProdutosControladosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_VenProdutosControladosRow( _
                    ByVal CFICODPED As String,  _
                    ByVal CFINLJPED As String,  _
                    ByVal CFIDTEPED As String,  _
                    ByVal CFIHORPED As String,  _
                    ByVal CFICLIPED As String,  _
                    ByVal CFIPROITE As String,  _
                    ByVal CFIDESITE As String,  _
                    ByVal CFIEMBITE As String,  _
                    ByVal CFIQTDITE As String,  _
                    ByVal CFICODPCV As String,  _
                    ByVal CFINNFRPC As String,  _
                    ByVal CFISTAPED As String,  _
                    ByVal CFIPESCLI As String,  _
                    ByVal CFICPFPED As String,  _
                    ByVal CFIENDPED As String,  _
                    ByVal CFIBAIPED As String,  _
                    ByVal CFICIDPED As String,  _
                    ByVal CFICEPPED As String,  _
                    ByVal CFIESTPED As String,  _
                    ByVal CFINCLPED As String,  _
                    ByVal CFINRGPED As String,  _
                    ByVal CFIFANLOJ As String,  _
                    ByVal CFIFONPED As String) As rel_VenProdutosControladosRow
            Dim rowrel_VenProdutosControladosRow As rel_VenProdutosControladosRow = CType(Me.NewRow,rel_VenProdutosControladosRow)
            Dim columnValuesArray() As Object = New Object() {CFICODPED, CFINLJPED, CFIDTEPED, CFIHORPED, CFICLIPED, CFIPROITE, CFIDESITE, CFIEMBITE, CFIQTDITE, CFICODPCV, CFINNFRPC, CFISTAPED, CFIPESCLI, CFICPFPED, CFIENDPED, CFIBAIPED, CFICIDPED, CFICEPPED, CFIESTPED, CFINCLPED, CFINRGPED, CFIFANLOJ, CFIFONPED}
            rowrel_VenProdutosControladosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_VenProdutosControladosRow)
            Return rowrel_VenProdutosControladosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_VenProdutosControladosDataTable = CType(MyBase.Clone,rel_VenProdutosControladosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_VenProdutosControladosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFINLJPED = MyBase.Columns("CFINLJPED")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnCFIHORPED = MyBase.Columns("CFIHORPED")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
            Me.columnCFICODPCV = MyBase.Columns("CFICODPCV")
            Me.columnCFINNFRPC = MyBase.Columns("CFINNFRPC")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnCFIPESCLI = MyBase.Columns("CFIPESCLI")
            Me.columnCFICPFPED = MyBase.Columns("CFICPFPED")
            Me.columnCFIENDPED = MyBase.Columns("CFIENDPED")
            Me.columnCFIBAIPED = MyBase.Columns("CFIBAIPED")
            Me.columnCFICIDPED = MyBase.Columns("CFICIDPED")
            Me.columnCFICEPPED = MyBase.Columns("CFICEPPED")
            Me.columnCFIESTPED = MyBase.Columns("CFIESTPED")
            Me.columnCFINCLPED = MyBase.Columns("CFINCLPED")
            Me.columnCFINRGPED = MyBase.Columns("CFINRGPED")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFIFONPED = MyBase.Columns("CFIFONPED")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODPED = New Global.System.Data.DataColumn("CFICODPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFINLJPED = New Global.System.Data.DataColumn("CFINLJPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJPED)
            Me.columnCFIDTEPED = New Global.System.Data.DataColumn("CFIDTEPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEPED)
            Me.columnCFIHORPED = New Global.System.Data.DataColumn("CFIHORPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIHORPED)
            Me.columnCFICLIPED = New Global.System.Data.DataColumn("CFICLIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIPED)
            Me.columnCFIPROITE = New Global.System.Data.DataColumn("CFIPROITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITE)
            Me.columnCFIDESITE = New Global.System.Data.DataColumn("CFIDESITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITE)
            Me.columnCFIEMBITE = New Global.System.Data.DataColumn("CFIEMBITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITE)
            Me.columnCFIQTDITE = New Global.System.Data.DataColumn("CFIQTDITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITE)
            Me.columnCFICODPCV = New Global.System.Data.DataColumn("CFICODPCV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPCV)
            Me.columnCFINNFRPC = New Global.System.Data.DataColumn("CFINNFRPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINNFRPC)
            Me.columnCFISTAPED = New Global.System.Data.DataColumn("CFISTAPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAPED)
            Me.columnCFIPESCLI = New Global.System.Data.DataColumn("CFIPESCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPESCLI)
            Me.columnCFICPFPED = New Global.System.Data.DataColumn("CFICPFPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPFPED)
            Me.columnCFIENDPED = New Global.System.Data.DataColumn("CFIENDPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIENDPED)
            Me.columnCFIBAIPED = New Global.System.Data.DataColumn("CFIBAIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBAIPED)
            Me.columnCFICIDPED = New Global.System.Data.DataColumn("CFICIDPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICIDPED)
            Me.columnCFICEPPED = New Global.System.Data.DataColumn("CFICEPPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICEPPED)
            Me.columnCFIESTPED = New Global.System.Data.DataColumn("CFIESTPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIESTPED)
            Me.columnCFINCLPED = New Global.System.Data.DataColumn("CFINCLPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCLPED)
            Me.columnCFINRGPED = New Global.System.Data.DataColumn("CFINRGPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINRGPED)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFIFONPED = New Global.System.Data.DataColumn("CFIFONPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFONPED)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_VenProdutosControladosRow() As rel_VenProdutosControladosRow
            Return CType(Me.NewRow,rel_VenProdutosControladosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenProdutosControladosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenProdutosControladosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_VenProdutosControladosRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_VenProdutosControladosRowChanged(Me, New rel_VenProdutosControladosRowChangeEvent(CType(e.Row,rel_VenProdutosControladosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_VenProdutosControladosRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_VenProdutosControladosRowChanging(Me, New rel_VenProdutosControladosRowChangeEvent(CType(e.Row,rel_VenProdutosControladosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_VenProdutosControladosRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_VenProdutosControladosRowDeleted(Me, New rel_VenProdutosControladosRowChangeEvent(CType(e.Row,rel_VenProdutosControladosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_VenProdutosControladosRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_VenProdutosControladosRowDeleting(Me, New rel_VenProdutosControladosRowChangeEvent(CType(e.Row,rel_VenProdutosControladosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_VenProdutosControladosRow(ByVal row As rel_VenProdutosControladosRow)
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
            attribute2.FixedValue = "rel_VenProdutosControladosDataTable"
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
    
End Class
