Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rel_FinContaCorrenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinContaCorrenteRow)
        
        Private columnCFIPORCCC As Global.System.Data.DataColumn
        
        Private columnCFIBANPOR As Global.System.Data.DataColumn
        
        Private columnCFICORPOR As Global.System.Data.DataColumn
        
        Private columnCFIDATCCC As Global.System.Data.DataColumn
        
        Private columnCFICODCCC As Global.System.Data.DataColumn
        
        Private columnCFIDOCCCC As Global.System.Data.DataColumn
        
        Private columnCFIOPECCC As Global.System.Data.DataColumn
        
        Private columnCFIVALCCC As Global.System.Data.DataColumn
        
        Private columnCFIHISCCC As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFIFONPOR As Global.System.Data.DataColumn
        
        Private columnCFICONPOR As Global.System.Data.DataColumn
        
        Private columnCFIAGEPOR As Global.System.Data.DataColumn
        
        Private columnCFICTAPOR As Global.System.Data.DataColumn
        
        Private columnSALVAL As Global.System.Data.DataColumn
        
        Private columnCREVAL As Global.System.Data.DataColumn
        
        Private columnDEBVAL As Global.System.Data.DataColumn
        
        Private columnprog As Global.System.Data.DataColumn
        
        Private columnprogGer As Global.System.Data.DataColumn
        
        Private columnPRGTOT As Global.System.Data.DataColumn
        
        Private columnVALANT As Global.System.Data.DataColumn
        
        Private columnCFICTRCCC As Global.System.Data.DataColumn
        
        Private columnVALOR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_FinContaCorrente"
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
        Public ReadOnly Property CFIPORCCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPORCCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIBANPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIBANPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICORPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICORPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDATCCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDATCCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICODCCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODCCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDOCCCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDOCCCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIOPECCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIOPECCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVALCCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVALCCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIHISCCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIHISCCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFANLOJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANLOJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFONPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFONPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICONPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICONPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIAGEPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIAGEPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICTAPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICTAPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CREVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEBVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property progColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property progGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogGer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRGTOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRGTOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VALANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICTRCCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICTRCCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VALORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_FinContaCorrenteRow
            Get
                Return CType(Me.Rows(index),rel_FinContaCorrenteRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinContaCorrenteRowChanging As rel_FinContaCorrenteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinContaCorrenteRowChanged As rel_FinContaCorrenteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinContaCorrenteRowDeleting As rel_FinContaCorrenteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinContaCorrenteRowDeleted As rel_FinContaCorrenteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinContaCorrenteRow(ByVal row As rel_FinContaCorrenteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinContaCorrenteRow( _
                    ByVal CFIPORCCC As String,  _
                    ByVal CFIBANPOR As String,  _
                    ByVal CFICORPOR As String,  _
                    ByVal CFIDATCCC As String,  _
                    ByVal CFICODCCC As String,  _
                    ByVal CFIDOCCCC As String,  _
                    ByVal CFIOPECCC As String,  _
                    ByVal CFIVALCCC As String,  _
                    ByVal CFIHISCCC As String,  _
                    ByVal CFIFANLOJ As String,  _
                    ByVal CFIFONPOR As String,  _
                    ByVal CFICONPOR As String,  _
                    ByVal CFIAGEPOR As String,  _
                    ByVal CFICTAPOR As String,  _
                    ByVal SALVAL As String,  _
                    ByVal CREVAL As String,  _
                    ByVal DEBVAL As String,  _
                    ByVal prog As String,  _
                    ByVal progGer As String,  _
                    ByVal PRGTOT As String,  _
                    ByVal VALANT As String,  _
                    ByVal CFICTRCCC As String,  _
                    ByVal VALOR As String) As rel_FinContaCorrenteRow
            Dim rel_FinContaCorrenteRowObject As rel_FinContaCorrenteRow = CType(Me.NewRow,rel_FinContaCorrenteRow)
            Dim columnValuesArray() As Object = New Object() {CFIPORCCC, CFIBANPOR, CFICORPOR, CFIDATCCC, CFICODCCC, CFIDOCCCC, CFIOPECCC, CFIVALCCC, CFIHISCCC, CFIFANLOJ, CFIFONPOR, CFICONPOR, CFIAGEPOR, CFICTAPOR, SALVAL, CREVAL, DEBVAL, prog, progGer, PRGTOT, VALANT, CFICTRCCC, VALOR}
            rel_FinContaCorrenteRowObject.ItemArray = columnValuesArray
            Me.Rows.Add(rel_FinContaCorrenteRowObject)
            Return rel_FinContaCorrenteRowObject
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinContaCorrenteDataTable = CType(MyBase.Clone,rel_FinContaCorrenteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinContaCorrenteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIPORCCC = MyBase.Columns("CFIPORCCC")
            Me.columnCFIBANPOR = MyBase.Columns("CFIBANPOR")
            Me.columnCFICORPOR = MyBase.Columns("CFICORPOR")
            Me.columnCFIDATCCC = MyBase.Columns("CFIDATCCC")
            Me.columnCFICODCCC = MyBase.Columns("CFICODCCC")
            Me.columnCFIDOCCCC = MyBase.Columns("CFIDOCCCC")
            Me.columnCFIOPECCC = MyBase.Columns("CFIOPECCC")
            Me.columnCFIVALCCC = MyBase.Columns("CFIVALCCC")
            Me.columnCFIHISCCC = MyBase.Columns("CFIHISCCC")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFIFONPOR = MyBase.Columns("CFIFONPOR")
            Me.columnCFICONPOR = MyBase.Columns("CFICONPOR")
            Me.columnCFIAGEPOR = MyBase.Columns("CFIAGEPOR")
            Me.columnCFICTAPOR = MyBase.Columns("CFICTAPOR")
            Me.columnSALVAL = MyBase.Columns("SALVAL")
            Me.columnCREVAL = MyBase.Columns("CREVAL")
            Me.columnDEBVAL = MyBase.Columns("DEBVAL")
            Me.columnprog = MyBase.Columns("prog")
            Me.columnprogGer = MyBase.Columns("progGer")
            Me.columnPRGTOT = MyBase.Columns("PRGTOT")
            Me.columnVALANT = MyBase.Columns("VALANT")
            Me.columnCFICTRCCC = MyBase.Columns("CFICTRCCC")
            Me.columnVALOR = MyBase.Columns("VALOR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFIPORCCC = New Global.System.Data.DataColumn("CFIPORCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPORCCC)
            Me.columnCFIBANPOR = New Global.System.Data.DataColumn("CFIBANPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIBANPOR)
            Me.columnCFICORPOR = New Global.System.Data.DataColumn("CFICORPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICORPOR)
            Me.columnCFIDATCCC = New Global.System.Data.DataColumn("CFIDATCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATCCC)
            Me.columnCFICODCCC = New Global.System.Data.DataColumn("CFICODCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODCCC)
            Me.columnCFIDOCCCC = New Global.System.Data.DataColumn("CFIDOCCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDOCCCC)
            Me.columnCFIOPECCC = New Global.System.Data.DataColumn("CFIOPECCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIOPECCC)
            Me.columnCFIVALCCC = New Global.System.Data.DataColumn("CFIVALCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALCCC)
            Me.columnCFIHISCCC = New Global.System.Data.DataColumn("CFIHISCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIHISCCC)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFIFONPOR = New Global.System.Data.DataColumn("CFIFONPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFONPOR)
            Me.columnCFICONPOR = New Global.System.Data.DataColumn("CFICONPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICONPOR)
            Me.columnCFIAGEPOR = New Global.System.Data.DataColumn("CFIAGEPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIAGEPOR)
            Me.columnCFICTAPOR = New Global.System.Data.DataColumn("CFICTAPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICTAPOR)
            Me.columnSALVAL = New Global.System.Data.DataColumn("SALVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALVAL)
            Me.columnCREVAL = New Global.System.Data.DataColumn("CREVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREVAL)
            Me.columnDEBVAL = New Global.System.Data.DataColumn("DEBVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEBVAL)
            Me.columnprog = New Global.System.Data.DataColumn("prog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog)
            Me.columnprogGer = New Global.System.Data.DataColumn("progGer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogGer)
            Me.columnPRGTOT = New Global.System.Data.DataColumn("PRGTOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRGTOT)
            Me.columnVALANT = New Global.System.Data.DataColumn("VALANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALANT)
            Me.columnCFICTRCCC = New Global.System.Data.DataColumn("CFICTRCCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICTRCCC)
            Me.columnVALOR = New Global.System.Data.DataColumn("VALOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR)
            Me.columnCFIPORCCC.Caption = "Column_1"
            Me.columnCFIBANPOR.Caption = "Column_2"
            Me.columnCFICORPOR.Caption = "Column_3"
            Me.columnCFIDATCCC.Caption = "Column_4"
            Me.columnCFICODCCC.Caption = "Column_5"
            Me.columnCFIDOCCCC.Caption = "Column_6"
            Me.columnCFIOPECCC.Caption = "Column_7"
            Me.columnCFIVALCCC.Caption = "Column_9"
            Me.columnCFIHISCCC.Caption = "Column_10"
            Me.columnCFIFANLOJ.Caption = "Column_8"
            Me.columnCFIFONPOR.Caption = "Column_11"
            Me.columnCFICONPOR.Caption = "prog"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_FinContaCorrenteRow() As rel_FinContaCorrenteRow
            Return CType(Me.NewRow,rel_FinContaCorrenteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_FinContaCorrenteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_FinContaCorrenteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rel_FinContaCorrenteRowChanged(Me, New rel_FinContaCorrenteRowChangeEvent(CType(e.Row,rel_FinContaCorrenteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_FinContaCorrenteRowChanging(Me, New rel_FinContaCorrenteRowChangeEvent(CType(e.Row,rel_FinContaCorrenteRow), e.Action))
        End Sub
        
    End Class
    
End Class
