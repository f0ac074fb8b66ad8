Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinMovimentosTotaisRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOLETOS_PIXNull()
            Me(Me.tablerel_FinMovimentosTotais.BOLETOS_PIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCHEQUES_DEPOSITADOSNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.CHEQUES_DEPOSITADOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCHEQUES_DEPOSITADOSNull()
            Me(Me.tablerel_FinMovimentosTotais.CHEQUES_DEPOSITADOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARTOES_CREDITONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.CARTOES_CREDITOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARTOES_CREDITONull()
            Me(Me.tablerel_FinMovimentosTotais.CARTOES_CREDITOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARTOES_DEBITONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.CARTOES_DEBITOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARTOES_DEBITONull()
            Me(Me.tablerel_FinMovimentosTotais.CARTOES_DEBITOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVOUCHERNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.VOUCHERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVOUCHERNull()
            Me(Me.tablerel_FinMovimentosTotais.VOUCHERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVENDAS_DINHEIRONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.VENDAS_DINHEIROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVENDAS_DINHEIRONull()
            Me(Me.tablerel_FinMovimentosTotais.VENDAS_DINHEIROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVENDAS_PIXNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.VENDAS_PIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVENDAS_PIXNull()
            Me(Me.tablerel_FinMovimentosTotais.VENDAS_PIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVENDAS_DEPOSITONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.VENDAS_DEPOSITOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVENDAS_DEPOSITONull()
            Me(Me.tablerel_FinMovimentosTotais.VENDAS_DEPOSITOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCONTAS_PAGASNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.CONTAS_PAGASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCONTAS_PAGASNull()
            Me(Me.tablerel_FinMovimentosTotais.CONTAS_PAGASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRETIRADAS_CAIXANull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.RETIRADAS_CAIXAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRETIRADAS_CAIXANull()
            Me(Me.tablerel_FinMovimentosTotais.RETIRADAS_CAIXAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALDO_FINALNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.SALDO_FINALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALDO_FINALNull()
            Me(Me.tablerel_FinMovimentosTotais.SALDO_FINALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rel_MovimentosContasPagarRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_MovimentosContasPagar As rel_MovimentosContasPagarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_MovimentosContasPagar = CType(Me.Table,rel_MovimentosContasPagarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPAGMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFIPAGMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPAGMPG' in table 'rel_MovimentosContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFIPAGMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINLJMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFINLJMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFINLJMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIHISMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFIHISMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIHISMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFIHISMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVALMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFIVALMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFIVALMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDATMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFIDATMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDATMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFIDATMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICPLMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFICPLMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICPLMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFICPLMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFICODMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFICODMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICREMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFICREMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICREMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFICREMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFITIPMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFITIPMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITIPMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFITIPMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIAUXMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFIAUXMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIAUXMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFIAUXMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFISTAMPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_MovimentosContasPagar.CFISTAMPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTAMPG' in table 'rel_MovimentosContasPagar' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_MovimentosContasPagar.CFISTAMPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIPAGMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFIPAGMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIPAGMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFIPAGMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINLJMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFINLJMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINLJMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFINLJMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIHISMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFIHISMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIHISMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFIHISMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVALMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFIVALMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVALMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFIVALMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDATMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFIDATMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDATMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFIDATMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICPLMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFICPLMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICPLMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFICPLMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICODMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFICODMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICODMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFICODMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICREMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFICREMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICREMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFICREMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFITIPMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFITIPMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFITIPMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFITIPMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIAUXMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFIAUXMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIAUXMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFIAUXMPGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFISTAMPGNull() As Boolean
            Return Me.IsNull(Me.tablerel_MovimentosContasPagar.CFISTAMPGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFISTAMPGNull()
            Me(Me.tablerel_MovimentosContasPagar.CFISTAMPGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_DepositosBancariosRecebidosRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_DepositosBancariosRecebidos As rel_DepositosBancariosRecebidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_DepositosBancariosRecebidos = CType(Me.Table,rel_DepositosBancariosRecebidosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODPOR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_DepositosBancariosRecebidos.CFICODPORColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODPOR' in table 'rel_DepositosBancariosRecebidos' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DepositosBancariosRecebidos.CFICODPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICORPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_DepositosBancariosRecebidos.CFICORPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICORPOR' in table 'rel_DepositosBancariosRecebidos' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DepositosBancariosRecebidos.CFICORPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DATA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_DepositosBancariosRecebidos.DATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'rel_DepositosBancariosRecebidos' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DepositosBancariosRecebidos.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDATCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_DepositosBancariosRecebidos.CFIDATCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDATCCC' in table 'rel_DepositosBancariosRecebidos' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DepositosBancariosRecebidos.CFIDATCCCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
