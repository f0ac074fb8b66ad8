Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinContaCorrenteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEBVALNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.DEBVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEBVALNull()
            Me(Me.tablerel_FinContaCorrente.DEBVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsprogNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.progColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetprogNull()
            Me(Me.tablerel_FinContaCorrente.progColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsprogGerNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.progGerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetprogGerNull()
            Me(Me.tablerel_FinContaCorrente.progGerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRGTOTNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.PRGTOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRGTOTNull()
            Me(Me.tablerel_FinContaCorrente.PRGTOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVALANTNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.VALANTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVALANTNull()
            Me(Me.tablerel_FinContaCorrente.VALANTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICTRCCCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFICTRCCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICTRCCCNull()
            Me(Me.tablerel_FinContaCorrente.CFICTRCCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVALORNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.VALORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVALORNull()
            Me(Me.tablerel_FinContaCorrente.VALORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_FinImpressaoLoteCartoesRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinImpressaoLoteCartoes As rel_FinImpressaoLoteCartoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinImpressaoLoteCartoes = CType(Me.Table,rel_FinImpressaoLoteCartoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTPCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDTPCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTPCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDTPCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFICODCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFICODCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICACCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFICACCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICACCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFICACCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINUMCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFINUMCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINUMCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFINUMCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTCCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDTCCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTCCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDTCCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVLPCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFIVLPCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVLPCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFIVLPCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFITXCCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFITXCCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITXCCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFITXCCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVLCCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFIVLCCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVLCCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFIVLCCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTECCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDTECCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTECCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDTECCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICACIBC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFICACIBCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICACIBC' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFICACIBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFITOTBLC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFITOTBLCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITOTBLC' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFITOTBLCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINLJCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFINLJCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFINLJCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPORCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFIPORCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPORCCD' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFIPORCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODBLC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFICODBLCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODBLC' in table 'rel_FinImpressaoLoteCartoes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFICODBLCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINLJBLC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFINLJBLCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJBLC' in table 'rel_FinImpressaoLoteCartoes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFINLJBLCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDATBLC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDATBLCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDATBLC' in table 'rel_FinImpressaoLoteCartoes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDATBLCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIOCACCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoLoteCartoes.CFIOCACCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIOCACCD' in table 'rel_FinImpressaoLoteCartoes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoLoteCartoes.CFIOCACCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTPCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFIDTPCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTPCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDTPCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICODCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFICODCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICODCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFICODCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICACCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFICACCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICACCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFICACCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINUMCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFINUMCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINUMCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFINUMCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTCCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFIDTCCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTCCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDTCCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVLPCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFIVLPCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVLPCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFIVLPCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFITXCCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFITXCCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFITXCCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFITXCCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVLCCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFIVLCCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVLCCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFIVLCCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTECCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFIDTECCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTECCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFIDTECCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICACIBCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFICACIBCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICACIBCNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFICACIBCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFITOTBLCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFITOTBLCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFITOTBLCNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFITOTBLCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINLJCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFINLJCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINLJCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFINLJCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIPORCCDNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFIPORCCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIPORCCDNull()
            Me(Me.tablerel_FinImpressaoLoteCartoes.CFIPORCCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICODBLCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoLoteCartoes.CFICODBLCColumn)
        End Function
        
    End Class
    
End Class
