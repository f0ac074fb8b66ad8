Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ContasPagarDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ContasPagarRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTLIQPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLIQPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTVLRPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTVLRPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTDSCPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTDSCPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTACRPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTACRPAG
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
        Public ReadOnly Property CFIDOCPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDOCPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTLIQD05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLIQD05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTLIQD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLIQD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTLIQD15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLIQD15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTLIQD20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLIQD20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTLIQD25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLIQD25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTLIQD30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLIQD30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTLIQD60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLIQD60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTLIQD90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLIQD90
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
        Public ReadOnly Property TARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIFA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DESPESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESPESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTTARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTTARIFA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTDESPESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTDESPESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GERTARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGERTARIFA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GERDESPESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGERDESPESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTEPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTEPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_FAN_FORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_FAN_FOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACR_DSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACR_DSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICDEPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICDEPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDESDESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESDES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COD_DES_DESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_DES_DES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFANFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANFOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICCTFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICCTFOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLASSIFICACAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASSIFICACAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ORDER_DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDER_DATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTRECPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTRECPAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICPLPAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICPLPAG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ContasPagarRow
            Get
                Return CType(Me.Rows(index),rel_ContasPagarRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_ContasPagarRow(ByVal row As rel_ContasPagarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_ContasPagarRow( _
                    ByVal CFICODPAG As String,  _
                    ByVal CFINLJPAG As Decimal,  _
                    ByVal CFIVLRPAG As Decimal,  _
                    ByVal CFIVLPPAG As Decimal,  _
                    ByVal CFIDTPPAG As Date,  _
                    ByVal CFIDTVPAG As Date,  _
                    ByVal CFINCHPAG As String,  _
                    ByVal CFIBANPAG As String,  _
                    ByVal NUMATR As Integer,  _
                    ByVal VLRACR As Decimal,  _
                    ByVal VLRDSC As Decimal,  _
                    ByVal VLRLIQ As Decimal,  _
                    ByVal VMAPAG As Decimal,  _
                    ByVal JMOPAG As Decimal,  _
                    ByVal DESFPGPAG As String,  _
                    ByVal CFIFANLOJ As String,  _
                    ByVal CFIFFOPAG As String,  _
                    ByVal TOTLIQPAG As Decimal,  _
                    ByVal TOTVLRPAG As Decimal,  _
                    ByVal TOTDSCPAG As Decimal,  _
                    ByVal TOTACRPAG As Decimal,  _
                    ByVal prog As Decimal,  _
                    ByVal progGer As Decimal,  _
                    ByVal CFIDOCPAG As String,  _
                    ByVal TOTLIQD05 As Decimal,  _
                    ByVal TOTLIQD10 As Decimal,  _
                    ByVal TOTLIQD15 As Decimal,  _
                    ByVal TOTLIQD20 As Decimal,  _
                    ByVal TOTLIQD25 As Decimal,  _
                    ByVal TOTLIQD30 As Decimal,  _
                    ByVal TOTLIQD60 As Decimal,  _
                    ByVal TOTLIQD90 As Decimal,  _
                    ByVal CFIBANPOR As String,  _
                    ByVal TARIFA As Decimal,  _
                    ByVal DESPESA As Decimal,  _
                    ByVal TOTTARIFA As Decimal,  _
                    ByVal TOTDESPESA As Decimal,  _
                    ByVal GERTARIFA As Decimal,  _
                    ByVal GERDESPESA As Decimal,  _
                    ByVal CFIDTEPAG As Date,  _
                    ByVal COD_FAN_FOR As String,  _
                    ByVal ACR_DSC As Decimal,  _
                    ByVal CFICDEPAG As Decimal,  _
                    ByVal CFIDESDES As String,  _
                    ByVal COD_DES_DES As String,  _
                    ByVal CFIFANFOR As String,  _
                    ByVal CFICCTFOR As String,  _
                    ByVal CLASSIFICACAO As String,  _
                    ByVal ORDER_DATA As Date,  _
                    ByVal RECPAG As Decimal,  _
                    ByVal TOTRECPAG As Decimal,  _
                    ByVal CFICPLPAG As String) As rel_ContasPagarRow
            Dim rowrel_ContasPagarRow As rel_ContasPagarRow = CType(Me.NewRow,rel_ContasPagarRow)
            Dim columnValuesArray() As Object = New Object() {CFICODPAG, CFINLJPAG, CFIVLRPAG, CFIVLPPAG, CFIDTPPAG, CFIDTVPAG, CFINCHPAG, CFIBANPAG, NUMATR, VLRACR, VLRDSC, VLRLIQ, VMAPAG, JMOPAG, DESFPGPAG, CFIFANLOJ, CFIFFOPAG, TOTLIQPAG, TOTVLRPAG, TOTDSCPAG, TOTACRPAG, prog, progGer, CFIDOCPAG, TOTLIQD05, TOTLIQD10, TOTLIQD15, TOTLIQD20, TOTLIQD25, TOTLIQD30, TOTLIQD60, TOTLIQD90, CFIBANPOR, TARIFA, DESPESA, TOTTARIFA, TOTDESPESA, GERTARIFA, GERDESPESA, CFIDTEPAG, COD_FAN_FOR, ACR_DSC, CFICDEPAG, CFIDESDES, COD_DES_DES, CFIFANFOR, CFICCTFOR, CLASSIFICACAO, ORDER_DATA, RECPAG, TOTRECPAG, CFICPLPAG}
            rowrel_ContasPagarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ContasPagarRow)
            Return rowrel_ContasPagarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ContasPagarDataTable = CType(MyBase.Clone,rel_ContasPagarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ContasPagarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODPAG = MyBase.Columns("CFICODPAG")
            Me.columnCFINLJPAG = MyBase.Columns("CFINLJPAG")
            Me.columnCFIVLRPAG = MyBase.Columns("CFIVLRPAG")
            Me.columnCFIVLPPAG = MyBase.Columns("CFIVLPPAG")
            Me.columnCFIDTPPAG = MyBase.Columns("CFIDTPPAG")
            Me.columnCFIDTVPAG = MyBase.Columns("CFIDTVPAG")
            Me.columnCFINCHPAG = MyBase.Columns("CFINCHPAG")
            Me.columnCFIBANPAG = MyBase.Columns("CFIBANPAG")
            Me.columnNUMATR = MyBase.Columns("NUMATR")
            Me.columnVLRACR = MyBase.Columns("VLRACR")
            Me.columnVLRDSC = MyBase.Columns("VLRDSC")
            Me.columnVLRLIQ = MyBase.Columns("VLRLIQ")
            Me.columnVMAPAG = MyBase.Columns("VMAPAG")
            Me.columnJMOPAG = MyBase.Columns("JMOPAG")
            Me.columnDESFPGPAG = MyBase.Columns("DESFPGPAG")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFIFFOPAG = MyBase.Columns("CFIFFOPAG")
            Me.columnTOTLIQPAG = MyBase.Columns("TOTLIQPAG")
            Me.columnTOTVLRPAG = MyBase.Columns("TOTVLRPAG")
            Me.columnTOTDSCPAG = MyBase.Columns("TOTDSCPAG")
            Me.columnTOTACRPAG = MyBase.Columns("TOTACRPAG")
            Me.columnprog = MyBase.Columns("prog")
            Me.columnprogGer = MyBase.Columns("progGer")
            Me.columnCFIDOCPAG = MyBase.Columns("CFIDOCPAG")
            Me.columnTOTLIQD05 = MyBase.Columns("TOTLIQD05")
            Me.columnTOTLIQD10 = MyBase.Columns("TOTLIQD10")
            Me.columnTOTLIQD15 = MyBase.Columns("TOTLIQD15")
            Me.columnTOTLIQD20 = MyBase.Columns("TOTLIQD20")
            Me.columnTOTLIQD25 = MyBase.Columns("TOTLIQD25")
            Me.columnTOTLIQD30 = MyBase.Columns("TOTLIQD30")
            Me.columnTOTLIQD60 = MyBase.Columns("TOTLIQD60")
            Me.columnTOTLIQD90 = MyBase.Columns("TOTLIQD90")
            Me.columnCFIBANPOR = MyBase.Columns("CFIBANPOR")
            Me.columnTARIFA = MyBase.Columns("TARIFA")
            Me.columnDESPESA = MyBase.Columns("DESPESA")
            Me.columnTOTTARIFA = MyBase.Columns("TOTTARIFA")
            Me.columnTOTDESPESA = MyBase.Columns("TOTDESPESA")
            Me.columnGERTARIFA = MyBase.Columns("GERTARIFA")
            Me.columnGERDESPESA = MyBase.Columns("GERDESPESA")
            Me.columnCFIDTEPAG = MyBase.Columns("CFIDTEPAG")
            Me.columnCOD_FAN_FOR = MyBase.Columns("COD_FAN_FOR")
            Me.columnACR_DSC = MyBase.Columns("ACR_DSC")
            Me.columnCFICDEPAG = MyBase.Columns("CFICDEPAG")
            Me.columnCFIDESDES = MyBase.Columns("CFIDESDES")
            Me.columnCOD_DES_DES = MyBase.Columns("COD_DES_DES")
            Me.columnCFIFANFOR = MyBase.Columns("CFIFANFOR")
            Me.columnCFICCTFOR = MyBase.Columns("CFICCTFOR")
            Me.columnCLASSIFICACAO = MyBase.Columns("CLASSIFICACAO")
            Me.columnORDER_DATA = MyBase.Columns("ORDER_DATA")
            Me.columnRECPAG = MyBase.Columns("RECPAG")
            Me.columnTOTRECPAG = MyBase.Columns("TOTRECPAG")
            Me.columnCFICPLPAG = MyBase.Columns("CFICPLPAG")
        End Sub
        
    End Class
    
End Class
