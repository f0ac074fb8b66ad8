Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rel_FinDuplicatasDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinDuplicatasRow)
        
        Private columnCFIDTVDUP As Global.System.Data.DataColumn
        
        Private columnCFIFANDUP As Global.System.Data.DataColumn
        
        Private columnCFICPLDUP As Global.System.Data.DataColumn
        
        Private columnCFICODDUP As Global.System.Data.DataColumn
        
        Private columnCFINLJDUP As Global.System.Data.DataColumn
        
        Private columnCFIDTEDUP As Global.System.Data.DataColumn
        
        Private columnCFIVALDUP As Global.System.Data.DataColumn
        
        Private columnCFIATRDUP As Global.System.Data.DataColumn
        
        Private columnCFINBADUP As Global.System.Data.DataColumn
        
        Private columnCFIVMADUP As Global.System.Data.DataColumn
        
        Private columnCFIFINDUP As Global.System.Data.DataColumn
        
        Private columnCFIDCADUP As Global.System.Data.DataColumn
        
        Private columnCFIDPPDUP As Global.System.Data.DataColumn
        
        Private columnCFIDTPDUP As Global.System.Data.DataColumn
        
        Private columnCFICBADUP As Global.System.Data.DataColumn
        
        Private columnCFIDSCDUP As Global.System.Data.DataColumn
        
        Private columnCFIVPGDUP As Global.System.Data.DataColumn
        
        Private columnCFIACRDUP As Global.System.Data.DataColumn
        
        Private columnCFIMATDUP As Global.System.Data.DataColumn
        
        Private columnCFIJMCDUP As Global.System.Data.DataColumn
        
        Private columnCFIPORDUP As Global.System.Data.DataColumn
        
        Private columnCFIDSPDUP As Global.System.Data.DataColumn
        
        Private columnCFIBANPOR As Global.System.Data.DataColumn
        
        Private columnJUROSMULTA As Global.System.Data.DataColumn
        
        Private columnDESCONTO As Global.System.Data.DataColumn
        
        Private columnSALDO As Global.System.Data.DataColumn
        
        Private columnVLRLIQUIDO As Global.System.Data.DataColumn
        
        Private columnprog As Global.System.Data.DataColumn
        
        Private columnIMPCODDUP As Global.System.Data.DataColumn
        
        Private columnTARIFA As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFIREPDUP As Global.System.Data.DataColumn
        
        Private columnCFINOMREP As Global.System.Data.DataColumn
        
        Private columnCFITOTD05 As Global.System.Data.DataColumn
        
        Private columnCFITOTD10 As Global.System.Data.DataColumn
        
        Private columnCFITOTD15 As Global.System.Data.DataColumn
        
        Private columnCFITOTD20 As Global.System.Data.DataColumn
        
        Private columnCFITOTD25 As Global.System.Data.DataColumn
        
        Private columnCFITOTD30 As Global.System.Data.DataColumn
        
        Private columnCFITOTD60 As Global.System.Data.DataColumn
        
        Private columnCFITOTD90 As Global.System.Data.DataColumn
        
        Private columnDUPLICATA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_FinDuplicatas"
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
        Public ReadOnly Property CFIDTVDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTVDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFANDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICPLDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICPLDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICODDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINLJDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTEDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTEDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVALDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVALDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIATRDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIATRDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINBADUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINBADUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVMADUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVMADUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFINDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFINDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDCADUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDCADUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDPPDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDPPDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTPDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTPDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICBADUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICBADUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDSCDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDSCDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVPGDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVPGDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIACRDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIACRDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIMATDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIMATDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIJMCDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIJMCDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIPORDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPORDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDSPDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDSPDUP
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
        Public ReadOnly Property JUROSMULTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUROSMULTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESCONTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCONTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VLRLIQUIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVLRLIQUIDO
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
        Public ReadOnly Property IMPCODDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPCODDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIFA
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
        Public ReadOnly Property CFIREPDUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIREPDUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINOMREPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOMREP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITOTD05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITOTD05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITOTD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITOTD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITOTD15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITOTD15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITOTD20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITOTD20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITOTD25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITOTD25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITOTD30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITOTD30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITOTD60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITOTD60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITOTD90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITOTD90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DUPLICATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUPLICATA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_FinDuplicatasRow
            Get
                Return CType(Me.Rows(index),rel_FinDuplicatasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinDuplicatasRowChanging As rel_FinDuplicatasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinDuplicatasRowChanged As rel_FinDuplicatasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinDuplicatasRowDeleting As rel_FinDuplicatasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinDuplicatasRowDeleted As rel_FinDuplicatasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinDuplicatasRow(ByVal row As rel_FinDuplicatasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinDuplicatasRow( _
                    ByVal CFIDTVDUP As Date,  _
                    ByVal CFIFANDUP As String,  _
                    ByVal CFICPLDUP As String,  _
                    ByVal CFICODDUP As String,  _
                    ByVal CFINLJDUP As String,  _
                    ByVal CFIDTEDUP As Date,  _
                    ByVal CFIVALDUP As Decimal,  _
                    ByVal CFIATRDUP As Integer,  _
                    ByVal CFINBADUP As String,  _
                    ByVal CFIVMADUP As String,  _
                    ByVal CFIFINDUP As String,  _
                    ByVal CFIDCADUP As String,  _
                    ByVal CFIDPPDUP As String,  _
                    ByVal CFIDTPDUP As Date,  _
                    ByVal CFICBADUP As String,  _
                    ByVal CFIDSCDUP As String,  _
                    ByVal CFIVPGDUP As Decimal,  _
                    ByVal CFIACRDUP As String,  _
                    ByVal CFIMATDUP As String,  _
                    ByVal CFIJMCDUP As String,  _
                    ByVal CFIPORDUP As String,  _
                    ByVal CFIDSPDUP As String,  _
                    ByVal CFIBANPOR As String,  _
                    ByVal JUROSMULTA As Decimal,  _
                    ByVal DESCONTO As Decimal,  _
                    ByVal SALDO As Decimal,  _
                    ByVal VLRLIQUIDO As Decimal,  _
                    ByVal prog As Decimal,  _
                    ByVal IMPCODDUP As String,  _
                    ByVal TARIFA As String,  _
                    ByVal CFIFANLOJ As String,  _
                    ByVal CFIREPDUP As String,  _
                    ByVal CFINOMREP As String,  _
                    ByVal CFITOTD05 As Decimal,  _
                    ByVal CFITOTD10 As Decimal,  _
                    ByVal CFITOTD15 As Decimal,  _
                    ByVal CFITOTD20 As Decimal,  _
                    ByVal CFITOTD25 As Decimal,  _
                    ByVal CFITOTD30 As Decimal,  _
                    ByVal CFITOTD60 As Decimal,  _
                    ByVal CFITOTD90 As Decimal,  _
                    ByVal DUPLICATA As String) As rel_FinDuplicatasRow
            Dim rowrel_FinDuplicatasRow As rel_FinDuplicatasRow = CType(Me.NewRow,rel_FinDuplicatasRow)
            Dim columnValuesArray() As Object = New Object() {CFIDTVDUP, CFIFANDUP, CFICPLDUP, CFICODDUP, CFINLJDUP, CFIDTEDUP, CFIVALDUP, CFIATRDUP, CFINBADUP, CFIVMADUP, CFIFINDUP, CFIDCADUP, CFIDPPDUP, CFIDTPDUP, CFICBADUP, CFIDSCDUP, CFIVPGDUP, CFIACRDUP, CFIMATDUP, CFIJMCDUP, CFIPORDUP, CFIDSPDUP, CFIBANPOR, JUROSMULTA, DESCONTO, SALDO, VLRLIQUIDO, prog, IMPCODDUP, TARIFA, CFIFANLOJ, CFIREPDUP, CFINOMREP, CFITOTD05, CFITOTD10, CFITOTD15, CFITOTD20, CFITOTD25, CFITOTD30, CFITOTD60, CFITOTD90, DUPLICATA}
            rowrel_FinDuplicatasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_FinDuplicatasRow)
            Return rowrel_FinDuplicatasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinDuplicatasDataTable = CType(MyBase.Clone,rel_FinDuplicatasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinDuplicatasDataTable()
        End Function
        
    End Class
    
End Class
