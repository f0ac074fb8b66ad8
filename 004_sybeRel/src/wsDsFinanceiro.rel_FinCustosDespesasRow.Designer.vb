Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinImpressaoLoteCartoesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICODBLCNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFICODBLCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINLJBLCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFINLJBLCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINLJBLCNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFINLJBLCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDATBLCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFIDATBLCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDATBLCNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDATBLCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIOCACCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFIOCACCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIOCACCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFIOCACCDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rel_FinCustosDespesasRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinCustosDespesas As rel_FinCustosDespesasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinCustosDespesas = CType(Me.Table,rel_FinCustosDespesasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_1 As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_1' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_2 As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_2' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_3 As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_3' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_4 As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_4' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_5 As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_5' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_6 As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_6' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_7 As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_7' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_9 As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_9' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_10 As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_10' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_8 As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_8' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Column_11 As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.Column_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column_11' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.Column_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prog As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.progColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prog' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.progColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLASSIFICACAO As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCustosDespesas.CLASSIFICACAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLASSIFICACAO' in table 'rel_FinCustosDespesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCustosDespesas.CLASSIFICACAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_1Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_1Null()
            Me(Me.tablerel_FinCustosDespesas.Column_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_2Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_2Null()
            Me(Me.tablerel_FinCustosDespesas.Column_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_3Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_3Null()
            Me(Me.tablerel_FinCustosDespesas.Column_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_4Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_4Null()
            Me(Me.tablerel_FinCustosDespesas.Column_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_5Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_5Null()
            Me(Me.tablerel_FinCustosDespesas.Column_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_6Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_6Null()
            Me(Me.tablerel_FinCustosDespesas.Column_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_7Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_7Null()
            Me(Me.tablerel_FinCustosDespesas.Column_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_9Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_9Null()
            Me(Me.tablerel_FinCustosDespesas.Column_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_10Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_10Null()
            Me(Me.tablerel_FinCustosDespesas.Column_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_8Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_8Null()
            Me(Me.tablerel_FinCustosDespesas.Column_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColumn_11Null() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.Column_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColumn_11Null()
            Me(Me.tablerel_FinCustosDespesas.Column_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsprogNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.progColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetprogNull()
            Me(Me.tablerel_FinCustosDespesas.progColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCLASSIFICACAONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCustosDespesas.CLASSIFICACAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCLASSIFICACAONull()
            Me(Me.tablerel_FinCustosDespesas.CLASSIFICACAOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_FinImpBaixaLotePagBPGRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinImpBaixaLotePagBPG As rel_FinImpBaixaLotePagBPGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinImpBaixaLotePagBPG = CType(Me.Table,rel_FinImpBaixaLotePagBPGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lCondPagto As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagBPG.lCondPagtoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCondPagto' in table 'rel_FinImpBaixaLotePagBPG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagBPG.lCondPagtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lEmissaoPagto As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagBPG.lEmissaoPagtoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lEmissaoPagto' in table 'rel_FinImpBaixaLotePagBPG' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagBPG.lEmissaoPagtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lBanco As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagBPG.lBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lBanco' in table 'rel_FinImpBaixaLotePagBPG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagBPG.lBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lCodigoLote As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagBPG.lCodigoLoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCodigoLote' in table 'rel_FinImpBaixaLotePagBPG' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagBPG.lCodigoLoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lCondPagtoDes As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagBPG.lCondPagtoDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCondPagtoDes' in table 'rel_FinImpBaixaLotePagBPG' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagBPG.lCondPagtoDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lStatusBPG As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagBPG.lStatusBPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lStatusBPG' in table 'rel_FinImpBaixaLotePagBPG' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagBPG.lStatusBPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lNumeroCheque As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpBaixaLotePagBPG.lNumeroChequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lNumeroCheque' in table 'rel_FinImpBaixaLotePagBPG' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpBaixaLotePagBPG.lNumeroChequeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
