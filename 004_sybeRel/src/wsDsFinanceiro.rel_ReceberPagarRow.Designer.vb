Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ReceberPagarRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DUP_ABERTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.DUP_ABERTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUP_ABERTO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.DUP_ABERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DUP_RECEBIDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.DUP_RECEBIDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUP_RECEBIDO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.DUP_RECEBIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAG_ABERTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.PAG_ABERTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAG_ABERTO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.PAG_ABERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAG_RECEBIDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.PAG_RECEBIDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAG_RECEBIDO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.PAG_RECEBIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CCD_ABERTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CCD_ABERTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCD_ABERTO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CCD_ABERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CCD_RECEBIDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CCD_RECEBIDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCD_RECEBIDO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CCD_RECEBIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CHQ_ABERTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CHQ_ABERTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHQ_ABERTO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CHQ_ABERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CHQ_RECEBIDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.CHQ_RECEBIDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHQ_RECEBIDO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.CHQ_RECEBIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROGRESSIVO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.PROGRESSIVOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROGRESSIVO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.PROGRESSIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SR_RECNO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.SR_RECNOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SR_RECNO' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.SR_RECNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ReceberPagar.TOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL' in table 'rel_ReceberPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ReceberPagar.TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINLJREVNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CFINLJREVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINLJREVNull()
            Me(Me.tablerel_ReceberPagar.CFINLJREVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICCLREVNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CFICCLREVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICCLREVNull()
            Me(Me.tablerel_ReceberPagar.CFICCLREVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINCLREVNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CFINCLREVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINCLREVNull()
            Me(Me.tablerel_ReceberPagar.CFINCLREVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDOCREVNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CFIDOCREVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDOCREVNull()
            Me(Me.tablerel_ReceberPagar.CFIDOCREVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDOCORIGEMNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.DOCORIGEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDOCORIGEMNull()
            Me(Me.tablerel_ReceberPagar.DOCORIGEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsORIGEMNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.ORIGEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetORIGEMNull()
            Me(Me.tablerel_ReceberPagar.ORIGEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDATREVNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CFIDATREVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDATREVNull()
            Me(Me.tablerel_ReceberPagar.CFIDATREVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTVREVNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CFIDTVREVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTVREVNull()
            Me(Me.tablerel_ReceberPagar.CFIDTVREVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTPREVNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CFIDTPREVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTPREVNull()
            Me(Me.tablerel_ReceberPagar.CFIDTPREVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDUP_ABERTONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.DUP_ABERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDUP_ABERTONull()
            Me(Me.tablerel_ReceberPagar.DUP_ABERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDUP_RECEBIDONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.DUP_RECEBIDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDUP_RECEBIDONull()
            Me(Me.tablerel_ReceberPagar.DUP_RECEBIDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAG_ABERTONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.PAG_ABERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAG_ABERTONull()
            Me(Me.tablerel_ReceberPagar.PAG_ABERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAG_RECEBIDONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.PAG_RECEBIDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAG_RECEBIDONull()
            Me(Me.tablerel_ReceberPagar.PAG_RECEBIDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCCD_ABERTONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CCD_ABERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCCD_ABERTONull()
            Me(Me.tablerel_ReceberPagar.CCD_ABERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCCD_RECEBIDONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CCD_RECEBIDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCCD_RECEBIDONull()
            Me(Me.tablerel_ReceberPagar.CCD_RECEBIDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCHQ_ABERTONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CHQ_ABERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCHQ_ABERTONull()
            Me(Me.tablerel_ReceberPagar.CHQ_ABERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCHQ_RECEBIDONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.CHQ_RECEBIDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCHQ_RECEBIDONull()
            Me(Me.tablerel_ReceberPagar.CHQ_RECEBIDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROGRESSIVONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.PROGRESSIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROGRESSIVONull()
            Me(Me.tablerel_ReceberPagar.PROGRESSIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSR_RECNONull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.SR_RECNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSR_RECNONull()
            Me(Me.tablerel_ReceberPagar.SR_RECNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTOTALNull() As Boolean
            Return Me.IsNull(Me.tablerel_ReceberPagar.TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTOTALNull()
            Me(Me.tablerel_ReceberPagar.TOTALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_FinImpressaoDuplicataRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinImpressaoDuplicata As rel_FinImpressaoDuplicataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinImpressaoDuplicata = CType(Me.Table,rel_FinImpressaoDuplicataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINRGCLF() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFINRGCLFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINRGCLF' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFINRGCLFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICPFCLF() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFICPFCLFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICPFCLF' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFICPFCLFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIINECLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIINECLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIINECLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIINECLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICGCCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFICGCCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICGCCLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFICGCCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPESCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIPESCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPESCLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIPESCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICE3CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFICE3CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICE3CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFICE3CLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIUF3CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIUF3CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIUF3CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIUF3CLIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
