Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinImpBaixaLotePagBPGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lDataCheque() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagBPG.lDataChequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lDataCheque' in table 'rel_FinImpBaixaLotePagBPG' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagBPG.lDataChequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lLojaLote() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagBPG.lLojaLoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lLojaLote' in table 'rel_FinImpBaixaLotePagBPG' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagBPG.lLojaLoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslCondPagtoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagBPG.lCondPagtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlCondPagtoNull()
            Me(Me.tablerel_FinImpBaixaLotePagBPG.lCondPagtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslEmissaoPagtoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagBPG.lEmissaoPagtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlEmissaoPagtoNull()
            Me(Me.tablerel_FinImpBaixaLotePagBPG.lEmissaoPagtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslBancoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagBPG.lBancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlBancoNull()
            Me(Me.tablerel_FinImpBaixaLotePagBPG.lBancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslCodigoLoteNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagBPG.lCodigoLoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlCodigoLoteNull()
            Me(Me.tablerel_FinImpBaixaLotePagBPG.lCodigoLoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslCondPagtoDesNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagBPG.lCondPagtoDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlCondPagtoDesNull()
            Me(Me.tablerel_FinImpBaixaLotePagBPG.lCondPagtoDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslStatusBPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagBPG.lStatusBPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlStatusBPGNull()
            Me(Me.tablerel_FinImpBaixaLotePagBPG.lStatusBPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslNumeroChequeNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagBPG.lNumeroChequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlNumeroChequeNull()
            Me(Me.tablerel_FinImpBaixaLotePagBPG.lNumeroChequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslDataChequeNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagBPG.lDataChequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlDataChequeNull()
            Me(Me.tablerel_FinImpBaixaLotePagBPG.lDataChequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslLojaLoteNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagBPG.lLojaLoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlLojaLoteNull()
            Me(Me.tablerel_FinImpBaixaLotePagBPG.lLojaLoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rel_FinImpBaixaLotePagIBPRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinImpBaixaLotePagIBP As rel_FinImpBaixaLotePagIBPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinImpBaixaLotePagIBP = CType(Me.Table,rel_FinImpBaixaLotePagIBPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTVIBP() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIDTVIBPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTVIBP' in table 'rel_FinImpBaixaLotePagIBP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIDTVIBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPAGIBP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIPAGIBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPAGIBP' in table 'rel_FinImpBaixaLotePagIBP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIPAGIBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFFOIBP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIFFOIBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFFOIBP' in table 'rel_FinImpBaixaLotePagIBP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIFFOIBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDOCIBP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIDOCIBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDOCIBP' in table 'rel_FinImpBaixaLotePagIBP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIDOCIBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVALIBP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIVALIBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALIBP' in table 'rel_FinImpBaixaLotePagIBP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIVALIBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVLPIBP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIVLPIBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVLPIBP' in table 'rel_FinImpBaixaLotePagIBP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIVLPIBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTEIBP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIDTEIBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEIBP' in table 'rel_FinImpBaixaLotePagIBP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIDTEIBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lBancoIBP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagIBP.lBancoIBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lBancoIBP' in table 'rel_FinImpBaixaLotePagIBP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagIBP.lBancoIBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTVIBPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagIBP.CFIDTVIBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTVIBPNull()
            Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIDTVIBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIPAGIBPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagIBP.CFIPAGIBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIPAGIBPNull()
            Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIPAGIBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIFFOIBPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagIBP.CFIFFOIBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIFFOIBPNull()
            Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIFFOIBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDOCIBPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagIBP.CFIDOCIBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDOCIBPNull()
            Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIDOCIBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVALIBPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagIBP.CFIVALIBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVALIBPNull()
            Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIVALIBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVLPIBPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagIBP.CFIVLPIBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVLPIBPNull()
            Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIVLPIBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTEIBPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagIBP.CFIDTEIBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTEIBPNull()
            Me(Me.tablerel_FinImpBaixaLotePagIBP.CFIDTEIBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslBancoIBPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBaixaLotePagIBP.lBancoIBPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlBancoIBPNull()
            Me(Me.tablerel_FinImpBaixaLotePagIBP.lBancoIBPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_ReceberPagarRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_ReceberPagar As rel_ReceberPagarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_ReceberPagar = CType(Me.Table,rel_ReceberPagarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINLJREV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CFINLJREVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJREV' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CFINLJREVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICCLREV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CFICCLREVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICCLREV' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CFICCLREVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINCLREV() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CFINCLREVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINCLREV' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CFINCLREVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDOCREV() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CFIDOCREVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDOCREV' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CFIDOCREVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DOCORIGEM() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.DOCORIGEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCORIGEM' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.DOCORIGEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ORIGEM() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.ORIGEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORIGEM' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.ORIGEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDATREV() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CFIDATREVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDATREV' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CFIDATREVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTVREV() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CFIDTVREVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTVREV' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CFIDTVREVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTPREV() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CFIDTPREVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTPREV' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CFIDTPREVColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
