Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_NotasFiscaisEntradaDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_NotasFiscaisEntradaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFRTNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFRTNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINOPNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINOPNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINO2NOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINO2NOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDSCNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDSCNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CONNOENOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONNOENOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMVALNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMVALNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMVICNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMVICNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTVICNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTVICNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMVISNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMVISNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTVISNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTVISNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMVIPNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMVIPNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTVIPNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTVIPNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMVFSNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMVFSNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTVFSNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTVFSNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUMDSCNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMDSCNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTDSCNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTDSCNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTVALNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTVALNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITSTOTNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITSTOTNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITSDSCNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITSDSCNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Tip_DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTip_Dat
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
        Public ReadOnly Property CFIFANFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANFOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVFSNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVFSNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIFPCNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFPCNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIOUTNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIOUTNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVSFNOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVSFNOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_NotasFiscaisEntradaRow
            Get
                Return CType(Me.Rows(index),rel_NotasFiscaisEntradaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_NotasFiscaisEntradaRow(ByVal row As rel_NotasFiscaisEntradaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_NotasFiscaisEntradaRow( _
                    ByVal CFICODNOE As Decimal,  _
                    ByVal CFIDATNOE As Date,  _
                    ByVal CFIPEDNOE As Decimal,  _
                    ByVal CFIDTCNOE As Date,  _
                    ByVal CFICFONOE As Decimal,  _
                    ByVal CFINOTNOE As String,  _
                    ByVal CFINLJNOE As Decimal,  _
                    ByVal CFICPVNOE As String,  _
                    ByVal CFIBICNOE As Decimal,  _
                    ByVal CFIVICNOE As Decimal,  _
                    ByVal CFIBISNOE As Decimal,  _
                    ByVal CFIVISNOE As Decimal,  _
                    ByVal CFIVIPNOE As Decimal,  _
                    ByVal CFIFRENOE As Decimal,  _
                    ByVal CFISEGNOE As Decimal,  _
                    ByVal CFIVALNOE As Decimal,  _
                    ByVal CFIFRTNOE As String,  _
                    ByVal CFINOPNOE As String,  _
                    ByVal CFINO2NOE As String,  _
                    ByVal CFIDSCNOE As Decimal,  _
                    ByVal CONNOENOE As Decimal,  _
                    ByVal SUMVALNOE As Decimal,  _
                    ByVal SUMVICNOE As Decimal,  _
                    ByVal TOTVICNOE As Decimal,  _
                    ByVal SUMVISNOE As Decimal,  _
                    ByVal TOTVISNOE As Decimal,  _
                    ByVal SUMVIPNOE As Decimal,  _
                    ByVal TOTVIPNOE As Decimal,  _
                    ByVal SUMVFSNOE As Decimal,  _
                    ByVal TOTVFSNOE As Decimal,  _
                    ByVal SUMDSCNOE As Decimal,  _
                    ByVal TOTDSCNOE As Decimal,  _
                    ByVal TOTVALNOE As Decimal,  _
                    ByVal ITSTOTNOE As Decimal,  _
                    ByVal ITSDSCNOE As Decimal,  _
                    ByVal Tip_Dat As String,  _
                    ByVal CFIFANLOJ As String,  _
                    ByVal CFIFANFOR As String,  _
                    ByVal CFIVFSNOE As Decimal,  _
                    ByVal CFIFPCNOE As String,  _
                    ByVal CFIOUTNOE As String,  _
                    ByVal CFIVSFNOE As String) As rel_NotasFiscaisEntradaRow
            Dim rel_NotasFiscaisEntradaRowInstance As rel_NotasFiscaisEntradaRow = CType(Me.NewRow,rel_NotasFiscaisEntradaRow)
            Dim columnValuesArray() As Object = New Object() {CFICODNOE, CFIDATNOE, CFIPEDNOE, CFIDTCNOE, CFICFONOE, CFINOTNOE, CFINLJNOE, CFICPVNOE, CFIBICNOE, CFIVICNOE, CFIBISNOE, CFIVISNOE, CFIVIPNOE, CFIFRENOE, CFISEGNOE, CFIVALNOE, CFIFRTNOE, CFINOPNOE, CFINO2NOE, CFIDSCNOE, CONNOENOE, SUMVALNOE, SUMVICNOE, TOTVICNOE, SUMVISNOE, TOTVISNOE, SUMVIPNOE, TOTVIPNOE, SUMVFSNOE, TOTVFSNOE, SUMDSCNOE, TOTDSCNOE, TOTVALNOE, ITSTOTNOE, ITSDSCNOE, Tip_Dat, CFIFANLOJ, CFIFANFOR, CFIVFSNOE, CFIFPCNOE, CFIOUTNOE, CFIVSFNOE}
            rel_NotasFiscaisEntradaRowInstance.ItemArray = columnValuesArray
            Me.Rows.Add(rel_NotasFiscaisEntradaRowInstance)
            Return rel_NotasFiscaisEntradaRowInstance
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_NotasFiscaisEntradaDataTable = CType(MyBase.Clone,rel_NotasFiscaisEntradaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_NotasFiscaisEntradaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODNOE = MyBase.Columns("CFICODNOE")
            Me.columnCFIDATNOE = MyBase.Columns("CFIDATNOE")
            Me.columnCFIPEDNOE = MyBase.Columns("CFIPEDNOE")
            Me.columnCFIDTCNOE = MyBase.Columns("CFIDTCNOE")
            Me.columnCFICFONOE = MyBase.Columns("CFICFONOE")
            Me.columnCFINOTNOE = MyBase.Columns("CFINOTNOE")
            Me.columnCFINLJNOE = MyBase.Columns("CFINLJNOE")
            Me.columnCFICPVNOE = MyBase.Columns("CFICPVNOE")
            Me.columnCFIBICNOE = MyBase.Columns("CFIBICNOE")
            Me.columnCFIVICNOE = MyBase.Columns("CFIVICNOE")
            Me.columnCFIBISNOE = MyBase.Columns("CFIBISNOE")
            Me.columnCFIVISNOE = MyBase.Columns("CFIVISNOE")
            Me.columnCFIVIPNOE = MyBase.Columns("CFIVIPNOE")
            Me.columnCFIFRENOE = MyBase.Columns("CFIFRENOE")
            Me.columnCFISEGNOE = MyBase.Columns("CFISEGNOE")
            Me.columnCFIVALNOE = MyBase.Columns("CFIVALNOE")
            Me.columnCFIFRTNOE = MyBase.Columns("CFIFRTNOE")
            Me.columnCFINOPNOE = MyBase.Columns("CFINOPNOE")
            Me.columnCFINO2NOE = MyBase.Columns("CFINO2NOE")
            Me.columnCFIDSCNOE = MyBase.Columns("CFIDSCNOE")
            Me.columnCONNOENOE = MyBase.Columns("CONNOENOE")
            Me.columnSUMVALNOE = MyBase.Columns("SUMVALNOE")
            Me.columnSUMVICNOE = MyBase.Columns("SUMVICNOE")
            Me.columnTOTVICNOE = MyBase.Columns("TOTVICNOE")
            Me.columnSUMVISNOE = MyBase.Columns("SUMVISNOE")
            Me.columnTOTVISNOE = MyBase.Columns("TOTVISNOE")
            Me.columnSUMVIPNOE = MyBase.Columns("SUMVIPNOE")
            Me.columnTOTVIPNOE = MyBase.Columns("TOTVIPNOE")
            Me.columnSUMVFSNOE = MyBase.Columns("SUMVFSNOE")
            Me.columnTOTVFSNOE = MyBase.Columns("TOTVFSNOE")
            Me.columnSUMDSCNOE = MyBase.Columns("SUMDSCNOE")
            Me.columnTOTDSCNOE = MyBase.Columns("TOTDSCNOE")
            Me.columnTOTVALNOE = MyBase.Columns("TOTVALNOE")
            Me.columnITSTOTNOE = MyBase.Columns("ITSTOTNOE")
            Me.columnITSDSCNOE = MyBase.Columns("ITSDSCNOE")
            Me.columnTip_Dat = MyBase.Columns("Tip_Dat")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFIFANFOR = MyBase.Columns("CFIFANFOR")
            Me.columnCFIVFSNOE = MyBase.Columns("CFIVFSNOE")
            Me.columnCFIFPCNOE = MyBase.Columns("CFIFPCNOE")
            Me.columnCFIOUTNOE = MyBase.Columns("CFIOUTNOE")
            Me.columnCFIVSFNOE = MyBase.Columns("CFIVSFNOE")
        End Sub
        
    End Class
    
End Class
