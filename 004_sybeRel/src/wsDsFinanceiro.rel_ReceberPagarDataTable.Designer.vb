Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinImpBaixaLotePagIBPDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinImpBaixaLotePagIBPRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_FinImpBaixaLotePagIBPRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_FinImpBaixaLotePagIBPRowChanging(Me, New rel_FinImpBaixaLotePagIBPRowChangeEvent(CType(e.Row,rel_FinImpBaixaLotePagIBPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_FinImpBaixaLotePagIBPRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_FinImpBaixaLotePagIBPRowDeleted(Me, New rel_FinImpBaixaLotePagIBPRowChangeEvent(CType(e.Row,rel_FinImpBaixaLotePagIBPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_FinImpBaixaLotePagIBPRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_FinImpBaixaLotePagIBPRowDeleting(Me, New rel_FinImpBaixaLotePagIBPRowChangeEvent(CType(e.Row,rel_FinImpBaixaLotePagIBPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_FinImpBaixaLotePagIBPRow(ByVal row As rel_FinImpBaixaLotePagIBPRow)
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
            attribute2.FixedValue = "rel_FinImpBaixaLotePagIBPDataTable"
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
    Partial Public Class rel_ReceberPagarDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ReceberPagarRow)
        
        Private columnCFINLJREV As Global.System.Data.DataColumn
        
        Private columnCFICCLREV As Global.System.Data.DataColumn
        
        Private columnCFINCLREV As Global.System.Data.DataColumn
        
        Private columnCFIDOCREV As Global.System.Data.DataColumn
        
        Private columnDOCORIGEM As Global.System.Data.DataColumn
        
        Private columnORIGEM As Global.System.Data.DataColumn
        
        Private columnCFIDATREV As Global.System.Data.DataColumn
        
        Private columnCFIDTVREV As Global.System.Data.DataColumn
        
        Private columnCFIDTPREV As Global.System.Data.DataColumn
        
        Private columnDUP_ABERTO As Global.System.Data.DataColumn
        
        Private columnDUP_RECEBIDO As Global.System.Data.DataColumn
        
        Private columnPAG_ABERTO As Global.System.Data.DataColumn
        
        Private columnPAG_RECEBIDO As Global.System.Data.DataColumn
        
        Private columnCCD_ABERTO As Global.System.Data.DataColumn
        
        Private columnCCD_RECEBIDO As Global.System.Data.DataColumn
        
        Private columnCHQ_ABERTO As Global.System.Data.DataColumn
        
        Private columnCHQ_RECEBIDO As Global.System.Data.DataColumn
        
        Private columnPROGRESSIVO As Global.System.Data.DataColumn
        
        Private columnSR_RECNO As Global.System.Data.DataColumn
        
        Private columnTOTAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ReceberPagar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINLJREVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJREV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICCLREVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICCLREV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINCLREVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINCLREV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDOCREVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDOCREV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DOCORIGEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCORIGEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ORIGEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDATREVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDATREV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTVREVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTVREV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTPREVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTPREV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DUP_ABERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUP_ABERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DUP_RECEBIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUP_RECEBIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAG_ABERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAG_ABERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAG_RECEBIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAG_RECEBIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CCD_ABERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCD_ABERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CCD_RECEBIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCD_RECEBIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CHQ_ABERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHQ_ABERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CHQ_RECEBIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHQ_RECEBIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PROGRESSIVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROGRESSIVO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SR_RECNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSR_RECNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As rel_ReceberPagarRow
            Get
                Return CType(Me.Rows(index),rel_ReceberPagarRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ReceberPagarRowChanging As rel_ReceberPagarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ReceberPagarRowChanged As rel_ReceberPagarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ReceberPagarRowDeleting As rel_ReceberPagarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_ReceberPagarRowDeleted As rel_ReceberPagarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_ReceberPagarRow(ByVal row As rel_ReceberPagarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_ReceberPagarRow( _
                    ByVal CFINLJREV As Decimal,  _
                    ByVal CFICCLREV As Decimal,  _
                    ByVal CFINCLREV As String,  _
                    ByVal CFIDOCREV As String,  _
                    ByVal DOCORIGEM As String,  _
                    ByVal ORIGEM As String,  _
                    ByVal CFIDATREV As Date,  _
                    ByVal CFIDTVREV As Date,  _
                    ByVal CFIDTPREV As Date,  _
                    ByVal DUP_ABERTO As Decimal,  _
                    ByVal DUP_RECEBIDO As Decimal,  _
                    ByVal PAG_ABERTO As Decimal,  _
                    ByVal PAG_RECEBIDO As Decimal,  _
                    ByVal CCD_ABERTO As Decimal,  _
                    ByVal CCD_RECEBIDO As Decimal,  _
                    ByVal CHQ_ABERTO As Decimal,  _
                    ByVal CHQ_RECEBIDO As Decimal,  _
                    ByVal PROGRESSIVO As Decimal,  _
                    ByVal SR_RECNO As Decimal,  _
                    ByVal TOTAL As Decimal) As rel_ReceberPagarRow
            Dim rowrel_ReceberPagarRow As rel_ReceberPagarRow = CType(Me.NewRow,rel_ReceberPagarRow)
            Dim columnValuesArray() As Object = New Object() {CFINLJREV, CFICCLREV, CFINCLREV, CFIDOCREV, DOCORIGEM, ORIGEM, CFIDATREV, CFIDTVREV, CFIDTPREV, DUP_ABERTO, DUP_RECEBIDO, PAG_ABERTO, PAG_RECEBIDO, CCD_ABERTO, CCD_RECEBIDO, CHQ_ABERTO, CHQ_RECEBIDO, PROGRESSIVO, SR_RECNO, TOTAL}
            rowrel_ReceberPagarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ReceberPagarRow)
            Return rowrel_ReceberPagarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ReceberPagarDataTable = CType(MyBase.Clone,rel_ReceberPagarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ReceberPagarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFINLJREV = MyBase.Columns("CFINLJREV")
            Me.columnCFICCLREV = MyBase.Columns("CFICCLREV")
            Me.columnCFINCLREV = MyBase.Columns("CFINCLREV")
            Me.columnCFIDOCREV = MyBase.Columns("CFIDOCREV")
            Me.columnDOCORIGEM = MyBase.Columns("DOCORIGEM")
            Me.columnORIGEM = MyBase.Columns("ORIGEM")
            Me.columnCFIDATREV = MyBase.Columns("CFIDATREV")
            Me.columnCFIDTVREV = MyBase.Columns("CFIDTVREV")
            Me.columnCFIDTPREV = MyBase.Columns("CFIDTPREV")
            Me.columnDUP_ABERTO = MyBase.Columns("DUP_ABERTO")
            Me.columnDUP_RECEBIDO = MyBase.Columns("DUP_RECEBIDO")
            Me.columnPAG_ABERTO = MyBase.Columns("PAG_ABERTO")
            Me.columnPAG_RECEBIDO = MyBase.Columns("PAG_RECEBIDO")
            Me.columnCCD_ABERTO = MyBase.Columns("CCD_ABERTO")
            Me.columnCCD_RECEBIDO = MyBase.Columns("CCD_RECEBIDO")
            Me.columnCHQ_ABERTO = MyBase.Columns("CHQ_ABERTO")
            Me.columnCHQ_RECEBIDO = MyBase.Columns("CHQ_RECEBIDO")
            Me.columnPROGRESSIVO = MyBase.Columns("PROGRESSIVO")
            Me.columnSR_RECNO = MyBase.Columns("SR_RECNO")
            Me.columnTOTAL = MyBase.Columns("TOTAL")
        End Sub
        
    End Class
    
End Class
