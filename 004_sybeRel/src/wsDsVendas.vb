' Holds one typed table, rel_VenDiarioDataTable, inside a DataSet subclass; its rows are
' rel_VenDiarioRow objects with 47 columns of product, quantity, price, cost, tax, freight and
' total figures. Each column has a private field caching its DataColumn. InitVars fills those
' fields by looking the columns up by name, and the read-only accessors return the cached objects.
' Addrel_VenDiarioRow fills a fresh row by position and appends it. Clone copies the schema
' through the base class, which calls CreateInstance, and then calls InitVars again, so any code
' that replaces or copies columns must rebind the fields before the accessors are used.
Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenDiarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenDiarioRow)
        
        ''' <summary>
        ''' Each column field caches the DataColumn with the matching name, so typed code can reach
        ''' a column without a name lookup each time. All 47 fields are assigned only in InitVars
        ''' and stay Nothing until it runs on a table whose Columns already holds those names.
        ''' </summary>
        Private columnCFIPROITE As Global.System.Data.DataColumn
        
        Private columnCFIDESITE As Global.System.Data.DataColumn
        
        Private columnCFIEMBITE As Global.System.Data.DataColumn
        
        Private columnCFISTAPED As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LUCRATIVIDADE starts a run of numeric columns that Addrel_VenDiarioRow receives as
        ''' Decimal. How the value is finally stored still depends on the column's own DataType,
        ''' because ItemArray converts each value to that type.
        ''' </summary>
        Private columnLUCRATIVIDADE As Global.System.Data.DataColumn
        
        Private columnLUCRO As Global.System.Data.DataColumn
        
        Private columnACRESDESC As Global.System.Data.DataColumn
        
        Private columnCUSTOMEDIO As Global.System.Data.DataColumn
        
        Private columnPRECOMEDIO As Global.System.Data.DataColumn
        
        Private columnCFIQTDITE As Global.System.Data.DataColumn
        
        Private columnCFIPRCITE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Unlike the price values around it, CFIPRCITE_COMDESC is passed to Addrel_VenDiarioRow as
        ''' a String. A numeric column DataType would make ItemArray parse that text, and unparsable
        ''' text would throw before the row is added.
        ''' </summary>
        Private columnCFIPRCITE_COMDESC As Global.System.Data.DataColumn
        
        Private columnCFIPRCITE_FRETE As Global.System.Data.DataColumn
        
        Private columnFRETE As Global.System.Data.DataColumn
        
        Private columnIMPOSTO As Global.System.Data.DataColumn
        
        Private columnCFIPCUITE As Global.System.Data.DataColumn
        
        Private columnCFILVCCFG As Global.System.Data.DataColumn
        
        Private columnCFIDCPCFG As Global.System.Data.DataColumn
        
        Private columnCFIPRLITE As Global.System.Data.DataColumn
        
        Private columnTOTALITENS As Global.System.Data.DataColumn
        
        Private columnTOTALIMPOSTOS As Global.System.Data.DataColumn
        
        Private columnTOTALLUCRTVI As Global.System.Data.DataColumn
        
        Private columnTOTALLUCRO As Global.System.Data.DataColumn
        
        Private columnTOTACRESDESC As Global.System.Data.DataColumn
        
        Private columnTOTALQTDE As Global.System.Data.DataColumn
        
        Private columnTOTALCUSTO As Global.System.Data.DataColumn
        
        Private columnPRODLUCRATIVIDADE As Global.System.Data.DataColumn
        
        Private columnTOTALITENSDEV As Global.System.Data.DataColumn
        
        Private columnTOTALSEMLUCRTVI As Global.System.Data.DataColumn
        
        Private columnTOTALQTDEDEV As Global.System.Data.DataColumn
        
        Private columnTOTALLUCMED As Global.System.Data.DataColumn
        
        Private columnTOTALACRES As Global.System.Data.DataColumn
        
        Private columnTOTALDESCONTO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This name is mixed case, unlike most others. InitVars looks it up with exactly this
        ''' casing, so renaming the column means changing both places.
        ''' </summary>
        Private columnTotalPreco_Frete As Global.System.Data.DataColumn
        
        Private columnTotal_Frete As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CFIFABITE and the five fields after it, through CFITPVPED, are passed as String to
        ''' Addrel_VenDiarioRow, SEGURO, DESPESAS and both IMPOSTOS entries included.
        ''' </summary>
        Private columnCFIFABITE As Global.System.Data.DataColumn
        
        Private columnSEGURO As Global.System.Data.DataColumn
        
        Private columnDESPESAS As Global.System.Data.DataColumn
        
        Private columnIMPOSTOS_RES As Global.System.Data.DataColumn
        
        Private columnIMPOSTOS_VEN As Global.System.Data.DataColumn
        
        Private columnCFITPVPED As Global.System.Data.DataColumn
        
        Private columnCUSTOTOTAL As Global.System.Data.DataColumn
        
        Private columnACRITE As Global.System.Data.DataColumn
        
        Private columnDESCONTOS_GERAL As Global.System.Data.DataColumn
        
        Private columnCFIPEDITE As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CUSTO_ZERADO is the last column and the only one Addrel_VenDiarioRow takes as Integer.
        ''' Its value sits at index 46 of the positional array, matching column ordinal 46.
        ''' </summary>
        Private columnCUSTO_ZERADO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each accessor returns whatever InitVars last bound, with no lookup of its own. On a
        ''' clone it refers to the clone's column, because Clone re-runs InitVars, and not to the
        ''' source table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALLUCRTVIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALLUCRTVI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALLUCROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALLUCRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTACRESDESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTACRESDESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALQTDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALQTDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALCUSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALCUSTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRODLUCRATIVIDADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODLUCRATIVIDADE
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor here, this returns Nothing if the table lacked a column named
        ''' TOTALITENSDEV when InitVars ran. Callers that pass it to a row indexer would then fail
        ''' at that call, not here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALITENSDEVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALITENSDEV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALSEMLUCRTVIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALSEMLUCRTVI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALQTDEDEVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALQTDEDEV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALLUCMEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALLUCMED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALACRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALACRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALDESCONTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALDESCONTO
            End Get
        End Property
        
        ''' <summary>
        ''' The value is the field bound from the lookup of "TotalPreco_Frete", so it shares the
        ''' casing rule noted on the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalPreco_FreteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPreco_Frete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Total_FreteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Frete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFABITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFABITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEGUROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEGURO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESPESASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPESAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMPOSTOS_RESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPOSTOS_RES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMPOSTOS_VENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPOSTOS_VEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFITPVPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITPVPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CUSTOTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACRITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACRITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCONTOS_GERALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCONTOS_GERAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIPEDITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPEDITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFANLOJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANLOJ
            End Get
        End Property
        
        ''' <summary>
        ''' This is the last accessor and, like the others, performs no check. A Nothing result
        ''' means the column binding failed, not that the column is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CUSTO_ZERADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTO_ZERADO
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of design-time property lists. The value equals
        ''' Rows.Count, so it is 0 for an empty table. Rows marked Deleted but not yet accepted are
        ''' still in Rows and are still counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is a zero-based position in Rows, valid from 0 to Count - 1. An index outside
        ''' that range makes the row collection throw before the cast runs. The CType only narrows
        ''' the DataRow to the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenDiarioRow
            Get
                Return CType(Me.Rows(index),rel_VenDiarioRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenDiarioRowChanging As rel_VenDiarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenDiarioRowChanged As rel_VenDiarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenDiarioRowDeleting As rel_VenDiarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenDiarioRowDeleted As rel_VenDiarioRowChangeEventHandler
        
        ''' <summary>
        ''' This overload appends a row the caller already built, normally from this table's NewRow.
        ''' Rows.Add throws an ArgumentException if the row already belongs to this or another
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_VenDiarioRow(ByVal row As rel_VenDiarioRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are matched to columns purely by position, so the parameter order must equal the
        ''' column ordinal order. For example, CFIPROITE lands in ordinal 0, LUCRATIVIDADE in 4 and
        ''' CUSTO_ZERADO in 46. Reordering columns without reordering these parameters would
        ''' silently put values in the wrong columns or make the type conversion fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_VenDiarioRow(ByVal CFIPROITE As String, ByVal CFIDESITE As String, ByVal CFIEMBITE As String, ByVal CFISTAPED As String, ByVal LUCRATIVIDADE As Decimal, ByVal LUCRO As Decimal, ByVal ACRESDESC As Decimal, ByVal CUSTOMEDIO As Decimal, ByVal PRECOMEDIO As Decimal, ByVal CFIQTDITE As Decimal, ByVal CFIPRCITE As Decimal, ByVal CFIPRCITE_COMDESC As String, ByVal CFIPRCITE_FRETE As Decimal, ByVal FRETE As Decimal, ByVal IMPOSTO As Decimal, ByVal CFIPCUITE As Decimal, ByVal CFILVCCFG As String, ByVal CFIDCPCFG As String, ByVal CFIPRLITE As Decimal, ByVal TOTALITENS As Decimal, ByVal TOTALIMPOSTOS As Decimal, ByVal TOTALLUCRTVI As Decimal, ByVal TOTALLUCRO As Decimal, ByVal TOTACRESDESC As Decimal, ByVal TOTALQTDE As Decimal, ByVal TOTALCUSTO As Decimal, ByVal PRODLUCRATIVIDADE As Decimal, ByVal TOTALITENSDEV As Decimal, ByVal TOTALSEMLUCRTVI As Decimal, ByVal TOTALQTDEDEV As Decimal, ByVal TOTALLUCMED As Decimal, ByVal TOTALACRES As Decimal, ByVal TOTALDESCONTO As Decimal, ByVal TotalPreco_Frete As Decimal, ByVal Total_Frete As Decimal, ByVal CFIFABITE As String, ByVal SEGURO As String, ByVal DESPESAS As String, ByVal IMPOSTOS_RES As String, ByVal IMPOSTOS_VEN As String, ByVal CFITPVPED As String, ByVal CUSTOTOTAL As Decimal, ByVal ACRITE As Decimal, ByVal DESCONTOS_GERAL As Decimal, ByVal CFIPEDITE As String, ByVal CFIFANLOJ As String, ByVal CUSTO_ZERADO As Integer) As rel_VenDiarioRow
            ' NewRow returns a detached row that already has the table's schema and column
            ' defaults. It is not part of Rows until the Add below.
            Dim rel_VenDiarioRowrel_VenDiarioRow As rel_VenDiarioRow = CType(Me.NewRow,rel_VenDiarioRow)
            ' The array holds exactly 47 entries, one per column. The Decimal and Integer
            ' arguments are boxed into Object. A String argument passed as Nothing counts as no
            ' value supplied, so that column keeps its default.
            Dim columnValuesArray() As Object = New Object() {CFIPROITE, CFIDESITE, CFIEMBITE, CFISTAPED, LUCRATIVIDADE, LUCRO, ACRESDESC, CUSTOMEDIO, PRECOMEDIO, CFIQTDITE, CFIPRCITE, CFIPRCITE_COMDESC, CFIPRCITE_FRETE, FRETE, IMPOSTO, CFIPCUITE, CFILVCCFG, CFIDCPCFG, CFIPRLITE, TOTALITENS, TOTALIMPOSTOS, TOTALLUCRTVI, TOTALLUCRO, TOTACRESDESC, TOTALQTDE, TOTALCUSTO, PRODLUCRATIVIDADE, TOTALITENSDEV, TOTALSEMLUCRTVI, TOTALQTDEDEV, TOTALLUCMED, TOTALACRES, TOTALDESCONTO, TotalPreco_Frete, Total_Frete, CFIFABITE, SEGURO, DESPESAS, IMPOSTOS_RES, IMPOSTOS_VEN, CFITPVPED, CUSTOTOTAL, ACRITE, DESCONTOS_GERAL, CFIPEDITE, CFIFANLOJ, CUSTO_ZERADO}
            ' Assigning ItemArray converts each element to its column's DataType. If a conversion
            ' fails, or the array has more items than there are columns, it throws here. The row
            ' is then still detached, so the table is left unchanged.
            rel_VenDiarioRowrel_VenDiarioRow.ItemArray = columnValuesArray
            ' Adding attaches the row with RowState Added and enforces the table's constraints. A
            ' violation throws at this point, after the row has been filled, and leaves the row
            ' out of the table.
            Me.Rows.Add(rel_VenDiarioRowrel_VenDiarioRow)
            ' The same row instance that is now in Rows is returned, so later edits by the caller
            ' change the stored row directly.
            Return rel_VenDiarioRowrel_VenDiarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema and constraints but no rows. It gets its new
            ' instance from CreateInstance, which is why the CType to the typed table succeeds.
            Dim cln As rel_VenDiarioDataTable = CType(MyBase.Clone,rel_VenDiarioDataTable)
            ' The clone's cached column fields must be rebound to the clone's own Columns. Without
            ' this call its accessors would not point at the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class uses this to create the derived type when it clones or copies.
            ' Returning a plain DataTable instead would make the CType in Clone throw
            ' InvalidCastException.
            Return New rel_VenDiarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each assignment is an independent name lookup, so their order does not matter. The
            ' DataColumnCollection string indexer returns Nothing for a name it cannot find, so a
            ' missing column leaves its field Nothing instead of raising an error. This must run
            ' after the columns have been added to Columns.
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnLUCRATIVIDADE = MyBase.Columns("LUCRATIVIDADE")
            Me.columnLUCRO = MyBase.Columns("LUCRO")
            Me.columnACRESDESC = MyBase.Columns("ACRESDESC")
            Me.columnCUSTOMEDIO = MyBase.Columns("CUSTOMEDIO")
            Me.columnPRECOMEDIO = MyBase.Columns("PRECOMEDIO")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
            Me.columnCFIPRCITE = MyBase.Columns("CFIPRCITE")
            Me.columnCFIPRCITE_COMDESC = MyBase.Columns("CFIPRCITE_COMDESC")
            Me.columnCFIPRCITE_FRETE = MyBase.Columns("CFIPRCITE_FRETE")
            Me.columnFRETE = MyBase.Columns("FRETE")
            Me.columnIMPOSTO = MyBase.Columns("IMPOSTO")
            Me.columnCFIPCUITE = MyBase.Columns("CFIPCUITE")
            Me.columnCFILVCCFG = MyBase.Columns("CFILVCCFG")
            Me.columnCFIDCPCFG = MyBase.Columns("CFIDCPCFG")
            Me.columnCFIPRLITE = MyBase.Columns("CFIPRLITE")
            Me.columnTOTALITENS = MyBase.Columns("TOTALITENS")
            Me.columnTOTALIMPOSTOS = MyBase.Columns("TOTALIMPOSTOS")
            Me.columnTOTALLUCRTVI = MyBase.Columns("TOTALLUCRTVI")
            Me.columnTOTALLUCRO = MyBase.Columns("TOTALLUCRO")
            Me.columnTOTACRESDESC = MyBase.Columns("TOTACRESDESC")
            Me.columnTOTALQTDE = MyBase.Columns("TOTALQTDE")
            Me.columnTOTALCUSTO = MyBase.Columns("TOTALCUSTO")
            Me.columnPRODLUCRATIVIDADE = MyBase.Columns("PRODLUCRATIVIDADE")
            Me.columnTOTALITENSDEV = MyBase.Columns("TOTALITENSDEV")
            Me.columnTOTALSEMLUCRTVI = MyBase.Columns("TOTALSEMLUCRTVI")
            Me.columnTOTALQTDEDEV = MyBase.Columns("TOTALQTDEDEV")
            Me.columnTOTALLUCMED = MyBase.Columns("TOTALLUCMED")
            Me.columnTOTALACRES = MyBase.Columns("TOTALACRES")
            Me.columnTOTALDESCONTO = MyBase.Columns("TOTALDESCONTO")
            ' The collection's name lookup falls back to a case-insensitive match when no exact
            ' match exists, so a column named only in another casing would still bind here.
            Me.columnTotalPreco_Frete = MyBase.Columns("TotalPreco_Frete")
            Me.columnTotal_Frete = MyBase.Columns("Total_Frete")
            Me.columnCFIFABITE = MyBase.Columns("CFIFABITE")
            Me.columnSEGURO = MyBase.Columns("SEGURO")
            Me.columnDESPESAS = MyBase.Columns("DESPESAS")
            Me.columnIMPOSTOS_RES = MyBase.Columns("IMPOSTOS_RES")
            Me.columnIMPOSTOS_VEN = MyBase.Columns("IMPOSTOS_VEN")
            Me.columnCFITPVPED = MyBase.Columns("CFITPVPED")
            Me.columnCUSTOTOTAL = MyBase.Columns("CUSTOTOTAL")
            Me.columnACRITE = MyBase.Columns("ACRITE")
            Me.columnDESCONTOS_GERAL = MyBase.Columns("DESCONTOS_GERAL")
            Me.columnCFIPEDITE = MyBase.Columns("CFIPEDITE")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            ' This is the last binding. After this line all 47 fields reflect the table's current
            ' Columns, and running InitVars again, as Clone does, simply overwrites them.
            Me.columnCUSTO_ZERADO = MyBase.Columns("CUSTO_ZERADO")
        End Sub
        
    End Class
    
End Class
