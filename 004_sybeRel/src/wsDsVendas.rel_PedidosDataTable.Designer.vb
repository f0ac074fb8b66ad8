Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_PedidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_PedidosRow)
        
        Private columnCFIPROITE As Global.System.Data.DataColumn
        
        Private columnCFIDESITE As Global.System.Data.DataColumn
        
        Private columnCFIEMBITE As Global.System.Data.DataColumn
        
        Private columnCFICODPED As Global.System.Data.DataColumn
        
        Private columnCFINLJPED As Global.System.Data.DataColumn
        
        Private columnCFIDTEPED As Global.System.Data.DataColumn
        
        Private columnCFISTAPED As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFINCLPED As Global.System.Data.DataColumn
        
        Private columnCFINOMREP As Global.System.Data.DataColumn
        
        Private columnCFIDESCPG As Global.System.Data.DataColumn
        
        Private columnCFIDIAPED As Global.System.Data.DataColumn
        
        Private columnCFIQTDITE As Global.System.Data.DataColumn
        
        Private columnCFIPRCITE As Global.System.Data.DataColumn
        
        Private columnSUMPRCITE As Global.System.Data.DataColumn
        
        Private columnCFIDSCITE As Global.System.Data.DataColumn
        
        Private columnCFIVALPED As Global.System.Data.DataColumn
        
        Private columnCFIDSCPED As Global.System.Data.DataColumn
        
        Private columnCFIQTDPED As Global.System.Data.DataColumn
        
        Private columnCFIFREPED As Global.System.Data.DataColumn
        
        Private columnCFIOUTPED As Global.System.Data.DataColumn
        
        Private columnCFIVLOITE As Global.System.Data.DataColumn
        
        Private columnCFIQTOITE As Global.System.Data.DataColumn
        
        Private columnPRGDIARIO As Global.System.Data.DataColumn
        
        Private columnPRGLOJA As Global.System.Data.DataColumn
        
        Private columnTOTVENPED As Global.System.Data.DataColumn
        
        Private columnTOTRESPED As Global.System.Data.DataColumn
        
        Private columnTOTVALPED As Global.System.Data.DataColumn
        
        Private columnTOTORCPED As Global.System.Data.DataColumn
        
        Private columnTOTOPEPED As Global.System.Data.DataColumn
        
        Private columnGERORC As Global.System.Data.DataColumn
        
        Private columnGERPED As Global.System.Data.DataColumn
        
        Private columnGERPRA As Global.System.Data.DataColumn
        
        Private columnGERPRP As Global.System.Data.DataColumn
        
        Private columnGERDEV As Global.System.Data.DataColumn
        
        Private columnGERDVA As Global.System.Data.DataColumn
        
        Private columnGERDVP As Global.System.Data.DataColumn
        
        Private columnFREORC As Global.System.Data.DataColumn
        
        Private columnOUTORC As Global.System.Data.DataColumn
        
        Private columnFREPED As Global.System.Data.DataColumn
        
        Private columnOUTPED As Global.System.Data.DataColumn
        
        Private columnTOTPRCITE As Global.System.Data.DataColumn
        
        Private columnTOTVLOITE As Global.System.Data.DataColumn
        
        Private columnTOTQTDITE As Global.System.Data.DataColumn
        
        Private columnTOTQTOITE As Global.System.Data.DataColumn
        
        Private columnPCLVALDIN As Global.System.Data.DataColumn
        
        Private columnPCLVALCHQ As Global.System.Data.DataColumn
        
        Private columnPCLVALCAR As Global.System.Data.DataColumn
        
        Private columnPCLVALDUP As Global.System.Data.DataColumn
        
        Private columnPCLVALOUT As Global.System.Data.DataColumn
        
        Private columnCFIFANPED As Global.System.Data.DataColumn
        
        Private columnCFIGRJPED As Global.System.Data.DataColumn
        
        Private columnPCLVALDEP As Global.System.Data.DataColumn
        
        Private columnPCLVALVOU As Global.System.Data.DataColumn
        
        Private columnPCLVALVAE As Global.System.Data.DataColumn
        
        Private columnPCLVALCRE As Global.System.Data.DataColumn
        
        Private columnCFIREPPED As Global.System.Data.DataColumn
        
        Private columnPCLVALREC As Global.System.Data.DataColumn
        
        Private columnPCLVALCDS As Global.System.Data.DataColumn
        
        Private columnPCLCODLOT As Global.System.Data.DataColumn
        
        Private columnPCLFCXCCC As Global.System.Data.DataColumn
        
        Private columnPEDCOUNT As Global.System.Data.DataColumn
        
        Private columnVLRBRUPED As Global.System.Data.DataColumn
        
        Private columnVLRACRPED As Global.System.Data.DataColumn
        
        Private columnCFICLIPED As Global.System.Data.DataColumn
        
        Private columnPCLVALPIX As Global.System.Data.DataColumn
        
        Private columnPCLVALIFO As Global.System.Data.DataColumn
        
        Private columnPCLVALLKP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VLRBRUPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVLRBRUPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VLRACRPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVLRACRPED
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
        Public ReadOnly Property PCLVALPIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCLVALPIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCLVALIFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCLVALIFO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCLVALLKPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCLVALLKP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_PedidosRow
            Get
                Return CType(Me.Rows(index),rel_PedidosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_PedidosRowChanging As rel_PedidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_PedidosRowChanged As rel_PedidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_PedidosRowDeleting As rel_PedidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_PedidosRowDeleted As rel_PedidosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_PedidosRow(ByVal row As rel_PedidosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_PedidosRow(ByVal CFIPROITE As String, ByVal CFIDESITE As String, ByVal CFIEMBITE As String, ByVal CFICODPED As Decimal, ByVal CFINLJPED As Decimal, ByVal CFIDTEPED As Date, ByVal CFISTAPED As String, ByVal CFIFANLOJ As String, ByVal CFINCLPED As String, ByVal CFINOMREP As String, ByVal CFIDESCPG As String, ByVal CFIDIAPED As String, ByVal CFIQTDITE As Decimal, ByVal CFIPRCITE As Decimal, ByVal SUMPRCITE As Decimal, ByVal CFIDSCITE As Decimal, ByVal CFIVALPED As Decimal, ByVal CFIDSCPED As Decimal, ByVal CFIQTDPED As Decimal, ByVal CFIFREPED As Decimal, ByVal CFIOUTPED As Decimal, ByVal CFIVLOITE As Decimal, ByVal CFIQTOITE As Decimal, ByVal PRGDIARIO As Decimal, ByVal PRGLOJA As Decimal, ByVal TOTVENPED As Decimal, ByVal TOTRESPED As Decimal, ByVal TOTVALPED As Decimal, ByVal TOTORCPED As Decimal, ByVal TOTOPEPED As Decimal, ByVal GERORC As Decimal, ByVal GERPED As Decimal, ByVal GERPRA As Decimal, ByVal GERPRP As Decimal, ByVal GERDEV As Decimal, ByVal GERDVA As Decimal, ByVal GERDVP As Decimal, ByVal FREORC As Decimal, ByVal OUTORC As Decimal, ByVal FREPED As Decimal, ByVal OUTPED As Decimal, ByVal TOTPRCITE As Decimal, ByVal TOTVLOITE As Decimal, ByVal TOTQTDITE As Decimal, ByVal TOTQTOITE As Decimal, ByVal PCLVALDIN As Decimal, ByVal PCLVALCHQ As Decimal, ByVal PCLVALCAR As Decimal, ByVal PCLVALDUP As Decimal, ByVal PCLVALOUT As Decimal, ByVal CFIFANPED As String, ByVal CFIGRJPED As Decimal, ByVal PCLVALDEP As Decimal, ByVal PCLVALVOU As Decimal, ByVal PCLVALVAE As Decimal, ByVal PCLVALCRE As Decimal, ByVal CFIREPPED As Decimal, ByVal PCLVALREC As Decimal, ByVal PCLVALCDS As Decimal, ByVal PCLCODLOT As Decimal, ByVal PCLFCXCCC As Decimal, ByVal PEDCOUNT As Decimal, ByVal VLRBRUPED As Decimal, ByVal VLRACRPED As Decimal, ByVal CFICLIPED As String, ByVal PCLVALPIX As Decimal, ByVal PCLVALIFO As Decimal, ByVal PCLVALLKP As Decimal) As rel_PedidosRow
            Dim rel_PedidosRowLocal As rel_PedidosRow = CType(Me.NewRow,rel_PedidosRow)
            Dim columnValuesArray() As Object = New Object() {CFIPROITE, CFIDESITE, CFIEMBITE, CFICODPED, CFINLJPED, CFIDTEPED, CFISTAPED, CFIFANLOJ, CFINCLPED, CFINOMREP, CFIDESCPG, CFIDIAPED, CFIQTDITE, CFIPRCITE, SUMPRCITE, CFIDSCITE, CFIVALPED, CFIDSCPED, CFIQTDPED, CFIFREPED, CFIOUTPED, CFIVLOITE, CFIQTOITE, PRGDIARIO, PRGLOJA, TOTVENPED, TOTRESPED, TOTVALPED, TOTORCPED, TOTOPEPED, GERORC, GERPED, GERPRA, GERPRP, GERDEV, GERDVA, GERDVP, FREORC, OUTORC, FREPED, OUTPED, TOTPRCITE, TOTVLOITE, TOTQTDITE, TOTQTOITE, PCLVALDIN, PCLVALCHQ, PCLVALCAR, PCLVALDUP, PCLVALOUT, CFIFANPED, CFIGRJPED, PCLVALDEP, PCLVALVOU, PCLVALVAE, PCLVALCRE, CFIREPPED, PCLVALREC, PCLVALCDS, PCLCODLOT, PCLFCXCCC, PEDCOUNT, VLRBRUPED, VLRACRPED, CFICLIPED, PCLVALPIX, PCLVALIFO, PCLVALLKP}
            rel_PedidosRowLocal.ItemArray = columnValuesArray
            Me.Rows.Add(rel_PedidosRowLocal)
            Return rel_PedidosRowLocal
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_PedidosDataTable = CType(MyBase.Clone,rel_PedidosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_PedidosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFINLJPED = MyBase.Columns("CFINLJPED")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFINCLPED = MyBase.Columns("CFINCLPED")
            Me.columnCFINOMREP = MyBase.Columns("CFINOMREP")
            Me.columnCFIDESCPG = MyBase.Columns("CFIDESCPG")
            Me.columnCFIDIAPED = MyBase.Columns("CFIDIAPED")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
            Me.columnCFIPRCITE = MyBase.Columns("CFIPRCITE")
            Me.columnSUMPRCITE = MyBase.Columns("SUMPRCITE")
            Me.columnCFIDSCITE = MyBase.Columns("CFIDSCITE")
            Me.columnCFIVALPED = MyBase.Columns("CFIVALPED")
            Me.columnCFIDSCPED = MyBase.Columns("CFIDSCPED")
            Me.columnCFIQTDPED = MyBase.Columns("CFIQTDPED")
            Me.columnCFIFREPED = MyBase.Columns("CFIFREPED")
            Me.columnCFIOUTPED = MyBase.Columns("CFIOUTPED")
            Me.columnCFIVLOITE = MyBase.Columns("CFIVLOITE")
            Me.columnCFIQTOITE = MyBase.Columns("CFIQTOITE")
            Me.columnPRGDIARIO = MyBase.Columns("PRGDIARIO")
            Me.columnPRGLOJA = MyBase.Columns("PRGLOJA")
            Me.columnTOTVENPED = MyBase.Columns("TOTVENPED")
            Me.columnTOTRESPED = MyBase.Columns("TOTRESPED")
            Me.columnTOTVALPED = MyBase.Columns("TOTVALPED")
            Me.columnTOTORCPED = MyBase.Columns("TOTORCPED")
            Me.columnTOTOPEPED = MyBase.Columns("TOTOPEPED")
            Me.columnGERORC = MyBase.Columns("GERORC")
            Me.columnGERPED = MyBase.Columns("GERPED")
            Me.columnGERPRA = MyBase.Columns("GERPRA")
            Me.columnGERPRP = MyBase.Columns("GERPRP")
            Me.columnGERDEV = MyBase.Columns("GERDEV")
            Me.columnGERDVA = MyBase.Columns("GERDVA")
            Me.columnGERDVP = MyBase.Columns("GERDVP")
            Me.columnFREORC = MyBase.Columns("FREORC")
            Me.columnOUTORC = MyBase.Columns("OUTORC")
            Me.columnFREPED = MyBase.Columns("FREPED")
            Me.columnOUTPED = MyBase.Columns("OUTPED")
            Me.columnTOTPRCITE = MyBase.Columns("TOTPRCITE")
            Me.columnTOTVLOITE = MyBase.Columns("TOTVLOITE")
            Me.columnTOTQTDITE = MyBase.Columns("TOTQTDITE")
            Me.columnTOTQTOITE = MyBase.Columns("TOTQTOITE")
            Me.columnPCLVALDIN = MyBase.Columns("PCLVALDIN")
            Me.columnPCLVALCHQ = MyBase.Columns("PCLVALCHQ")
            Me.columnPCLVALCAR = MyBase.Columns("PCLVALCAR")
            Me.columnPCLVALDUP = MyBase.Columns("PCLVALDUP")
            Me.columnPCLVALOUT = MyBase.Columns("PCLVALOUT")
            Me.columnCFIFANPED = MyBase.Columns("CFIFANPED")
            Me.columnCFIGRJPED = MyBase.Columns("CFIGRJPED")
            Me.columnPCLVALDEP = MyBase.Columns("PCLVALDEP")
            Me.columnPCLVALVOU = MyBase.Columns("PCLVALVOU")
            Me.columnPCLVALVAE = MyBase.Columns("PCLVALVAE")
            Me.columnPCLVALCRE = MyBase.Columns("PCLVALCRE")
            Me.columnCFIREPPED = MyBase.Columns("CFIREPPED")
            Me.columnPCLVALREC = MyBase.Columns("PCLVALREC")
            Me.columnPCLVALCDS = MyBase.Columns("PCLVALCDS")
            Me.columnPCLCODLOT = MyBase.Columns("PCLCODLOT")
            Me.columnPCLFCXCCC = MyBase.Columns("PCLFCXCCC")
            Me.columnPEDCOUNT = MyBase.Columns("PEDCOUNT")
            Me.columnVLRBRUPED = MyBase.Columns("VLRBRUPED")
            Me.columnVLRACRPED = MyBase.Columns("VLRACRPED")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnPCLVALPIX = MyBase.Columns("PCLVALPIX")
            Me.columnPCLVALIFO = MyBase.Columns("PCLVALIFO")
            Me.columnPCLVALLKP = MyBase.Columns("PCLVALLKP")
        End Sub
        
    End Class
    
End Class
