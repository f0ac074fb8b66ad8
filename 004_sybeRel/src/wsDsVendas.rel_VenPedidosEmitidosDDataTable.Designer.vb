Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenPedidosEmitidosDDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenPedidosEmitidosDRow)
        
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
        Public ReadOnly Property CFICODPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODPED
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
        Public ReadOnly Property CFISTAPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISTAPED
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
        Public ReadOnly Property CFICLIPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICLIPED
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
        Public ReadOnly Property CFIREPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIREPPED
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
        Public ReadOnly Property CFINOMREPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOMREP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFREPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFREPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIOUTPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIOUTPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIVALPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVALPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTORCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTORC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTPRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTPRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTPRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTPRP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTDEVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTDEV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTDVPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTDVP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTDVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTDVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OUTORCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUTORC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OUTPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUTPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FREPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFREPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FREORCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFREORC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property progDiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogDia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property progLojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogLoj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDVENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDVEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDORCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDORC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFINOMCLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOMCLI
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenPedidosEmitidosDRow
            Get
                Return CType(Me.Rows(index),rel_VenPedidosEmitidosDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenPedidosEmitidosDRowChanging As rel_VenPedidosEmitidosDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenPedidosEmitidosDRowChanged As rel_VenPedidosEmitidosDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenPedidosEmitidosDRowDeleting As rel_VenPedidosEmitidosDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenPedidosEmitidosDRowDeleted As rel_VenPedidosEmitidosDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_VenPedidosEmitidosDRow(ByVal row As rel_VenPedidosEmitidosDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_VenPedidosEmitidosDRow(ByVal CFICODPED As String, ByVal CFIDTEPED As String, ByVal CFISTAPED As String, ByVal CFINLJPED As String, ByVal CFICLIPED As String, ByVal CFINCLPED As String, ByVal CFIREPPED As String, ByVal CFIFANLOJ As String, ByVal CFINOMREP As String, ByVal CFIFREPED As String, ByVal CFIOUTPED As String, ByVal CFIVALPED As String, ByVal TOTORC As String, ByVal TOTPED As String, ByVal TOTPRA As String, ByVal TOTPRP As String, ByVal TOTDEV As String, ByVal TOTDVP As String, ByVal TOTDVA As String, ByVal OUTORC As String, ByVal OUTPED As String, ByVal FREPED As String, ByVal FREORC As String, ByVal progDia As String, ByVal progLoj As String, ByVal QTDVEN As String, ByVal QTDRES As String, ByVal QTDVAL As String, ByVal QTDORC As String, ByVal CFINOMCLI As String) As rel_VenPedidosEmitidosDRow
            Dim rel_VenPedidosEmitidosDRowField As rel_VenPedidosEmitidosDRow = CType(Me.NewRow,rel_VenPedidosEmitidosDRow)
            Dim columnValuesArray() As Object = New Object() {CFICODPED, CFIDTEPED, CFISTAPED, CFINLJPED, CFICLIPED, CFINCLPED, CFIREPPED, CFIFANLOJ, CFINOMREP, CFIFREPED, CFIOUTPED, CFIVALPED, TOTORC, TOTPED, TOTPRA, TOTPRP, TOTDEV, TOTDVP, TOTDVA, OUTORC, OUTPED, FREPED, FREORC, progDia, progLoj, QTDVEN, QTDRES, QTDVAL, QTDORC, CFINOMCLI}
            rel_VenPedidosEmitidosDRowField.ItemArray = columnValuesArray
            Me.Rows.Add(rel_VenPedidosEmitidosDRowField)
            Return rel_VenPedidosEmitidosDRowField
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_VenPedidosEmitidosDDataTable = CType(MyBase.Clone,rel_VenPedidosEmitidosDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_VenPedidosEmitidosDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnCFINLJPED = MyBase.Columns("CFINLJPED")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnCFINCLPED = MyBase.Columns("CFINCLPED")
            Me.columnCFIREPPED = MyBase.Columns("CFIREPPED")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFINOMREP = MyBase.Columns("CFINOMREP")
            Me.columnCFIFREPED = MyBase.Columns("CFIFREPED")
            Me.columnCFIOUTPED = MyBase.Columns("CFIOUTPED")
            Me.columnCFIVALPED = MyBase.Columns("CFIVALPED")
            Me.columnTOTORC = MyBase.Columns("TOTORC")
            Me.columnTOTPED = MyBase.Columns("TOTPED")
            Me.columnTOTPRA = MyBase.Columns("TOTPRA")
            Me.columnTOTPRP = MyBase.Columns("TOTPRP")
            Me.columnTOTDEV = MyBase.Columns("TOTDEV")
            Me.columnTOTDVP = MyBase.Columns("TOTDVP")
            Me.columnTOTDVA = MyBase.Columns("TOTDVA")
            Me.columnOUTORC = MyBase.Columns("OUTORC")
            Me.columnOUTPED = MyBase.Columns("OUTPED")
            Me.columnFREPED = MyBase.Columns("FREPED")
            Me.columnFREORC = MyBase.Columns("FREORC")
            Me.columnprogDia = MyBase.Columns("progDia")
            Me.columnprogLoj = MyBase.Columns("progLoj")
            Me.columnQTDVEN = MyBase.Columns("QTDVEN")
            Me.columnQTDRES = MyBase.Columns("QTDRES")
            Me.columnQTDVAL = MyBase.Columns("QTDVAL")
            Me.columnQTDORC = MyBase.Columns("QTDORC")
            Me.columnCFINOMCLI = MyBase.Columns("CFINOMCLI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODPED = New Global.System.Data.DataColumn("CFICODPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFIDTEPED = New Global.System.Data.DataColumn("CFIDTEPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEPED)
            Me.columnCFISTAPED = New Global.System.Data.DataColumn("CFISTAPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAPED)
            Me.columnCFINLJPED = New Global.System.Data.DataColumn("CFINLJPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJPED)
            Me.columnCFICLIPED = New Global.System.Data.DataColumn("CFICLIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIPED)
            Me.columnCFINCLPED = New Global.System.Data.DataColumn("CFINCLPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCLPED)
            Me.columnCFIREPPED = New Global.System.Data.DataColumn("CFIREPPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREPPED)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFINOMREP = New Global.System.Data.DataColumn("CFINOMREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMREP)
            Me.columnCFIFREPED = New Global.System.Data.DataColumn("CFIFREPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFREPED)
            Me.columnCFIOUTPED = New Global.System.Data.DataColumn("CFIOUTPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIOUTPED)
            Me.columnCFIVALPED = New Global.System.Data.DataColumn("CFIVALPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALPED)
            Me.columnTOTORC = New Global.System.Data.DataColumn("TOTORC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTORC)
            Me.columnTOTPED = New Global.System.Data.DataColumn("TOTPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPED)
            Me.columnTOTPRA = New Global.System.Data.DataColumn("TOTPRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPRA)
            Me.columnTOTPRP = New Global.System.Data.DataColumn("TOTPRP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPRP)
            Me.columnTOTDEV = New Global.System.Data.DataColumn("TOTDEV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTDEV)
            Me.columnTOTDVP = New Global.System.Data.DataColumn("TOTDVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTDVP)
            Me.columnTOTDVA = New Global.System.Data.DataColumn("TOTDVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTDVA)
            Me.columnOUTORC = New Global.System.Data.DataColumn("OUTORC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUTORC)
            Me.columnOUTPED = New Global.System.Data.DataColumn("OUTPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUTPED)
            Me.columnFREPED = New Global.System.Data.DataColumn("FREPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFREPED)
            Me.columnFREORC = New Global.System.Data.DataColumn("FREORC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFREORC)
            Me.columnprogDia = New Global.System.Data.DataColumn("progDia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogDia)
            Me.columnprogLoj = New Global.System.Data.DataColumn("progLoj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogLoj)
            Me.columnQTDVEN = New Global.System.Data.DataColumn("QTDVEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDVEN)
            Me.columnQTDRES = New Global.System.Data.DataColumn("QTDRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDRES)
            Me.columnQTDVAL = New Global.System.Data.DataColumn("QTDVAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDVAL)
            Me.columnQTDORC = New Global.System.Data.DataColumn("QTDORC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDORC)
            Me.columnCFINOMCLI = New Global.System.Data.DataColumn("CFINOMCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMCLI)
            Me.columnCFICODPED.Caption = "CFIPROITE"
            Me.columnCFIDTEPED.Caption = "CFIDESITE"
            Me.columnCFISTAPED.Caption = "CFIEMBITE"
            Me.columnCFINLJPED.Caption = "CFIVALPED"
            Me.columnCFICLIPED.Caption = "CFISTAPED"
            Me.columnCFINCLPED.Caption = "CFIQTDORC"
            Me.columnCFIREPPED.Caption = "CFIQTDITE"
            Me.columnCFIFANLOJ.Caption = "CFIPRCITE"
            Me.columnCFIOUTPED.Caption = "CFIPRCORC"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_VenPedidosEmitidosDRow() As rel_VenPedidosEmitidosDRow
            Return CType(Me.NewRow,rel_VenPedidosEmitidosDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenPedidosEmitidosDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenPedidosEmitidosDRow)
        End Function
        
    End Class
    
End Class
