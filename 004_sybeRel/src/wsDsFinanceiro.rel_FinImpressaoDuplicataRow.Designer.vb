Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinImpressaoDuplicataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICI3CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFICI3CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICI3CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFICI3CLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIBA3CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIBA3CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIBA3CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIBA3CLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIEN3CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIEN3CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEN3CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIEN3CLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICE1CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFICE1CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICE1CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFICE1CLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIUF1CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIUF1CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIUF1CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIUF1CLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICI1CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFICI1CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICI1CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFICI1CLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIBA1CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIBA1CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIBA1CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIBA1CLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIEN1CLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIEN1CLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEN1CLI' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIEN1CLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVALDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIVALDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALDUP' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIVALDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTVDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIDTVDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTVDUP' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIDTVDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTEDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIDTEDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEDUP' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIDTEDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFIFANDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANDUP' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFIFANDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICPLDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFICPLDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICPLDUP' in table 'rel_FinImpressaoDuplicata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFICPLDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicata.CFICODDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODDUP' in table 'rel_FinImpressaoDuplicata' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicata.CFICODDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINRGCLFNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFINRGCLFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINRGCLFNull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFINRGCLFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICPFCLFNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFICPFCLFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICPFCLFNull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFICPFCLFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIINECLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIINECLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIINECLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIINECLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICGCCLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFICGCCLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICGCCLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFICGCCLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIPESCLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIPESCLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIPESCLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIPESCLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICE3CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFICE3CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICE3CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFICE3CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIUF3CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIUF3CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIUF3CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIUF3CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICI3CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFICI3CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICI3CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFICI3CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIBA3CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIBA3CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIBA3CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIBA3CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIEN3CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIEN3CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIEN3CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIEN3CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICE1CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFICE1CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICE1CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFICE1CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIUF1CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIUF1CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIUF1CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIUF1CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICI1CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFICI1CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICI1CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFICI1CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIBA1CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIBA1CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIBA1CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIBA1CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIEN1CLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIEN1CLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIEN1CLINull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIEN1CLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVALDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIVALDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVALDUPNull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIVALDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTVDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIDTVDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTVDUPNull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIDTVDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTEDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIDTEDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTEDUPNull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIDTEDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIFANDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFIFANDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIFANDUPNull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFIFANDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICPLDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFICPLDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICPLDUPNull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFICPLDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICODDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicata.CFICODDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICODDUPNull()
            Me(Me.tablerel_FinImpressaoDuplicata.CFICODDUPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_FinResumoRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinResumo As rel_FinResumoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinResumo = CType(Me.Table,rel_FinResumoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TABELA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinResumo.TABELAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TABELA' in table 'rel_FinResumo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinResumo.TABELAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinResumo.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODIGO' in table 'rel_FinResumo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinResumo.CODIGOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
