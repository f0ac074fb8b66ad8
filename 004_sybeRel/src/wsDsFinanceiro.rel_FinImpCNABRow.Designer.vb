Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinImpCNABRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinImpCNAB = CType(Me.Table,rel_FinImpCNABDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODDUP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFICODDUPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODDUP' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFICODDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICPLDUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFICPLDUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICPLDUP' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFICPLDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINOMCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFINOMCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOMCLI' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFINOMCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTEDUP() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFIDTEDUPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEDUP' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFIDTEDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTVDUP() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFIDTVDUPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTVDUP' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFIDTVDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVALDUP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFIVALDUPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALDUP' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFIVALDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTPDUP() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFIDTPDUPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTPDUP' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFIDTPDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVPGDUP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFIVPGDUPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVPGDUP' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFIVPGDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROGDIARIO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.PROGDIARIOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROGDIARIO' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.PROGDIARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROGTOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.PROGTOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROGTOTAL' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.PROGTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLIENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CLIENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENTE' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CLIENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DUPLICATA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.DUPLICATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUPLICATA' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.DUPLICATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OCORRENCIA() As String
            Get
                If Me.IsOCORRENCIANull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablerel_FinImpCNAB.OCORRENCIAColumn),String)
                End If
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.OCORRENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFILDPITB() As Short
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFILDPITBColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFILDPITB' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFILDPITBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINCHITB() As String
            Get
                If Me.IsCFINCHITBNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFINCHITBColumn),String)
                End If
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFINCHITBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINOMITB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFINOMITBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOMITB' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFINOMITBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINOTDUP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpCNAB.CFINOTDUPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOTDUP' in table 'rel_FinImpCNAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpCNAB.CFINOTDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICODDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFICODDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICODDUPNull()
            Me(Me.tablerel_FinImpCNAB.CFICODDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICPLDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFICPLDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICPLDUPNull()
            Me(Me.tablerel_FinImpCNAB.CFICPLDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINOMCLINull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFINOMCLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINOMCLINull()
            Me(Me.tablerel_FinImpCNAB.CFINOMCLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTEDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFIDTEDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTEDUPNull()
            Me(Me.tablerel_FinImpCNAB.CFIDTEDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTVDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFIDTVDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTVDUPNull()
            Me(Me.tablerel_FinImpCNAB.CFIDTVDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVALDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFIVALDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVALDUPNull()
            Me(Me.tablerel_FinImpCNAB.CFIVALDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTPDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFIDTPDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTPDUPNull()
            Me(Me.tablerel_FinImpCNAB.CFIDTPDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVPGDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFIVPGDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVPGDUPNull()
            Me(Me.tablerel_FinImpCNAB.CFIVPGDUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROGDIARIONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.PROGDIARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROGDIARIONull()
            Me(Me.tablerel_FinImpCNAB.PROGDIARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROGTOTALNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.PROGTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROGTOTALNull()
            Me(Me.tablerel_FinImpCNAB.PROGTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCLIENTENull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CLIENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCLIENTENull()
            Me(Me.tablerel_FinImpCNAB.CLIENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDUPLICATANull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.DUPLICATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDUPLICATANull()
            Me(Me.tablerel_FinImpCNAB.DUPLICATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOCORRENCIANull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.OCORRENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOCORRENCIANull()
            Me(Me.tablerel_FinImpCNAB.OCORRENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFILDPITBNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFILDPITBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFILDPITBNull()
            Me(Me.tablerel_FinImpCNAB.CFILDPITBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINCHITBNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFINCHITBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINCHITBNull()
            Me(Me.tablerel_FinImpCNAB.CFINCHITBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINOMITBNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFINOMITBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINOMITBNull()
            Me(Me.tablerel_FinImpCNAB.CFINOMITBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINOTDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpCNAB.CFINOTDUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINOTDUPNull()
            Me(Me.tablerel_FinImpCNAB.CFINOTDUPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_FinCNABretornoInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinCNABretornoInfo As rel_FinCNABretornoInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinCNABretornoInfo = CType(Me.Table,rel_FinCNABretornoInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Titulo() As String
            Get
                If Me.IsTituloNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.TituloColumn),String)
                End If
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.TituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecebidoProcessado() As String
            Get
                If Me.IsRecebidoProcessadoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.RecebidoProcessadoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.RecebidoProcessadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdRejeitada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.QtdRejeitadaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtdRejeitada' in table 'rel_FinCNABretornoInfo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.QtdRejeitadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdSemCad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.QtdSemCadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtdSemCad' in table 'rel_FinCNABretornoInfo' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.QtdSemCadColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
