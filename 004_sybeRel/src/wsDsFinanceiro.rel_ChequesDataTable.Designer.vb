Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet

    Partial Public Class rel_ChequesDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ChequesRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIDTPCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTPCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIDTDCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTDCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIDTECHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTECHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFINOMCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOMCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFICODCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFISTACHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISTACHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIBADCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIBADCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIST2CHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIST2CHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFINCLCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINCLCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFINCHCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINCHCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIBANCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIBANCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIVALCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVALCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFISALCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISALCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property progColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIBANPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIBANPOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIFANFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANFOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property progGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogGer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIFANLOJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANLOJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIDVOCHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDVOCHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFICODPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODPAG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CFIDOCPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDOCPAG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ChequesRow
            Get
                Return CType(Me.Rows(index), rel_ChequesRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event rel_ChequesRowChanging As rel_ChequesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event rel_ChequesRowChanged As rel_ChequesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event rel_ChequesRowDeleting As rel_ChequesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event rel_ChequesRowDeleted As rel_ChequesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub Addrel_ChequesRow(ByVal row As rel_ChequesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function Addrel_ChequesRow(
                                    ByVal CFIDTPCHQ As Date, ByVal CFIDTDCHQ As Date, ByVal CFIDTECHQ As Date,
                                    ByVal CFINOMCHQ As String, ByVal CFICODCHQ As Decimal, ByVal CFISTACHQ As String,
                                    ByVal CFIBADCHQ As Decimal, ByVal CFIST2CHQ As String, ByVal CFINCLCHQ As String,
                                    ByVal CFINCHCHQ As String, ByVal CFIBANCHQ As String, ByVal CFIVALCHQ As Decimal,
                                    ByVal CFISALCHQ As Decimal, ByVal prog As Decimal, ByVal CFIBANPOR As String,
                                    ByVal CFIFANFOR As String, ByVal progGer As Decimal, ByVal CFIFANLOJ As String,
                                    ByVal CFIDVOCHQ As Date, ByVal CFICODPAG As Long, ByVal CFIDOCPAG As String) As rel_ChequesRow
            Dim rowrel_ChequesRow As rel_ChequesRow
            rowrel_ChequesRow = CType(Me.NewRow(), rel_ChequesRow)
            Dim columnValuesArray() As Object = New Object() {
                                                    CFIDTPCHQ, CFIDTDCHQ, CFIDTECHQ, CFINOMCHQ, CFICODCHQ, CFISTACHQ,
                                                    CFIBADCHQ, CFIST2CHQ, CFINCLCHQ, CFINCHCHQ, CFIBANCHQ, CFIVALCHQ,
                                                    CFISALCHQ, prog, CFIBANPOR, CFIFANFOR, progGer, CFIFANLOJ, CFIDVOCHQ,
                                                    CFICODPAG, CFIDOCPAG
                                                  }
            rowrel_ChequesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ChequesRow)
            Return rowrel_ChequesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ChequesDataTable = CType(MyBase.Clone, rel_ChequesDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ChequesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnCFIDTPCHQ = MyBase.Columns("CFIDTPCHQ")
            Me.columnCFIDTDCHQ = MyBase.Columns("CFIDTDCHQ")
            Me.columnCFIDTECHQ = MyBase.Columns("CFIDTECHQ")
            Me.columnCFINOMCHQ = MyBase.Columns("CFINOMCHQ")
            Me.columnCFICODCHQ = MyBase.Columns("CFICODCHQ")
            Me.columnCFISTACHQ = MyBase.Columns("CFISTACHQ")
            Me.columnCFIBADCHQ = MyBase.Columns("CFIBADCHQ")
            Me.columnCFIST2CHQ = MyBase.Columns("CFIST2CHQ")
            Me.columnCFINCLCHQ = MyBase.Columns("CFINCLCHQ")
            Me.columnCFINCHCHQ = MyBase.Columns("CFINCHCHQ")
            Me.columnCFIBANCHQ = MyBase.Columns("CFIBANCHQ")
            Me.columnCFIVALCHQ = MyBase.Columns("CFIVALCHQ")
            Me.columnCFISALCHQ = MyBase.Columns("CFISALCHQ")
            Me.columnprog = MyBase.Columns("prog")
            Me.columnCFIBANPOR = MyBase.Columns("CFIBANPOR")
            Me.columnCFIFANFOR = MyBase.Columns("CFIFANFOR")
            Me.columnprogGer = MyBase.Columns("progGer")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFIDVOCHQ = MyBase.Columns("CFIDVOCHQ")
            Me.columnCFICODPAG = MyBase.Columns("CFICODPAG")
            Me.columnCFIDOCPAG = MyBase.Columns("CFIDOCPAG")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnCFIDTPCHQ = New Global.System.Data.DataColumn("CFIDTPCHQ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTPCHQ)
            Me.columnCFIDTDCHQ = New Global.System.Data.DataColumn("CFIDTDCHQ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTDCHQ)
            Me.columnCFIDTECHQ = New Global.System.Data.DataColumn("CFIDTECHQ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTECHQ)
            Me.columnCFINOMCHQ = New Global.System.Data.DataColumn("CFINOMCHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMCHQ)
            Me.columnCFICODCHQ = New Global.System.Data.DataColumn("CFICODCHQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODCHQ)
            Me.columnCFISTACHQ = New Global.System.Data.DataColumn("CFISTACHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTACHQ)
            Me.columnCFIBADCHQ = New Global.System.Data.DataColumn("CFIBADCHQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBADCHQ)
            Me.columnCFIST2CHQ = New Global.System.Data.DataColumn("CFIST2CHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIST2CHQ)
            Me.columnCFINCLCHQ = New Global.System.Data.DataColumn("CFINCLCHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCLCHQ)
            Me.columnCFINCHCHQ = New Global.System.Data.DataColumn("CFINCHCHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCHCHQ)
            Me.columnCFIBANCHQ = New Global.System.Data.DataColumn("CFIBANCHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBANCHQ)
            Me.columnCFIVALCHQ = New Global.System.Data.DataColumn("CFIVALCHQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALCHQ)
            Me.columnCFISALCHQ = New Global.System.Data.DataColumn("CFISALCHQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISALCHQ)
            Me.columnprog = New Global.System.Data.DataColumn("prog", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog)
            Me.columnCFIBANPOR = New Global.System.Data.DataColumn("CFIBANPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBANPOR)
            Me.columnCFIFANFOR = New Global.System.Data.DataColumn("CFIFANFOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANFOR)
            Me.columnprogGer = New Global.System.Data.DataColumn("progGer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogGer)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFIDVOCHQ = New Global.System.Data.DataColumn("CFIDVOCHQ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDVOCHQ)
            Me.columnCFICODPAG = New Global.System.Data.DataColumn("CFICODPAG", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPAG)
            Me.columnCFIDOCPAG = New Global.System.Data.DataColumn("CFIDOCPAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDOCPAG)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function Newrel_ChequesRow() As rel_ChequesRow
            Return CType(Me.NewRow(), rel_ChequesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ChequesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ChequesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rel_ChequesRowChanged(Me, New rel_ChequesRowChangeEvent(CType(e.Row, rel_ChequesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_ChequesRowChanging(Me, New rel_ChequesRowChangeEvent(CType(e.Row, rel_ChequesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rel_ChequesRowDeleted(Me, New rel_ChequesRowChangeEvent(CType(e.Row, rel_ChequesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rel_ChequesRowDeleting(Me, New rel_ChequesRowChangeEvent(CType(e.Row, rel_ChequesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Removerel_ChequesRow(ByVal row As rel_ChequesRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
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
            attribute2.FixedValue = "rel_ChequesDataTable"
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

End Class
