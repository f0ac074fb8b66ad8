Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinContaCorrenteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPORCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIPORCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPORCCC' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIPORCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIBANPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIBANPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIBANPOR' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIBANPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICORPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFICORPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICORPOR' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFICORPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDATCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIDATCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDATCCC' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIDATCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFICODCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODCCC' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFICODCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDOCCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIDOCCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDOCCCC' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIDOCCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIOPECCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIOPECCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIOPECCC' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIOPECCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVALCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIVALCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALCCC' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIVALCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIHISCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIHISCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIHISCCC' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIHISCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFONPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIFONPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFONPOR' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIFONPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICONPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFICONPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICONPOR' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFICONPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIAGEPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFIAGEPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIAGEPOR' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFIAGEPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICTAPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFICTAPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICTAPOR' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFICTAPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.SALVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALVAL' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.SALVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CREVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CREVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREVAL' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CREVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEBVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.DEBVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBVAL' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.DEBVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prog() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.progColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prog' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.progColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property progGer() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.progGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'progGer' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.progGerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRGTOT() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.PRGTOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRGTOT' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.PRGTOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VALANT() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.VALANTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALANT' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.VALANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICTRCCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.CFICTRCCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICTRCCC' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.CFICTRCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VALOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinContaCorrente.VALORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALOR' in table 'rel_FinContaCorrente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinContaCorrente.VALORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIPORCCCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIPORCCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIPORCCCNull()
            Me(Me.tablerel_FinContaCorrente.CFIPORCCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIBANPORNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIBANPORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIBANPORNull()
            Me(Me.tablerel_FinContaCorrente.CFIBANPORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICORPORNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFICORPORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICORPORNull()
            Me(Me.tablerel_FinContaCorrente.CFICORPORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDATCCCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIDATCCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDATCCCNull()
            Me(Me.tablerel_FinContaCorrente.CFIDATCCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICODCCCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFICODCCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICODCCCNull()
            Me(Me.tablerel_FinContaCorrente.CFICODCCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDOCCCCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIDOCCCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDOCCCCNull()
            Me(Me.tablerel_FinContaCorrente.CFIDOCCCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIOPECCCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIOPECCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIOPECCCNull()
            Me(Me.tablerel_FinContaCorrente.CFIOPECCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVALCCCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIVALCCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVALCCCNull()
            Me(Me.tablerel_FinContaCorrente.CFIVALCCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIHISCCCNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIHISCCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIHISCCCNull()
            Me(Me.tablerel_FinContaCorrente.CFIHISCCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIFANLOJNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIFANLOJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIFANLOJNull()
            Me(Me.tablerel_FinContaCorrente.CFIFANLOJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIFONPORNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIFONPORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIFONPORNull()
            Me(Me.tablerel_FinContaCorrente.CFIFONPORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICONPORNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFICONPORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICONPORNull()
            Me(Me.tablerel_FinContaCorrente.CFICONPORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIAGEPORNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFIAGEPORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIAGEPORNull()
            Me(Me.tablerel_FinContaCorrente.CFIAGEPORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICTAPORNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CFICTAPORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICTAPORNull()
            Me(Me.tablerel_FinContaCorrente.CFICTAPORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALVALNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.SALVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALVALNull()
            Me(Me.tablerel_FinContaCorrente.SALVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCREVALNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinContaCorrente.CREVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCREVALNull()
            Me(Me.tablerel_FinContaCorrente.CREVALColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
