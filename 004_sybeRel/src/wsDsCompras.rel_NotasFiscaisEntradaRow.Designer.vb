Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ComEspelhoPedidoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOJ_ENDERECO2Null()
            Me(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOJ_FONENull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.LOJ_FONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOJ_FONENull()
            Me(Me.tablerel_ComEspelhoPedido.LOJ_FONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOJ_HOMEPAGENull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.LOJ_HOMEPAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOJ_HOMEPAGENull()
            Me(Me.tablerel_ComEspelhoPedido.LOJ_HOMEPAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOR_BAIRRONull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.FOR_BAIRROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOR_BAIRRONull()
            Me(Me.tablerel_ComEspelhoPedido.FOR_BAIRROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOR_UFNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.FOR_UFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOR_UFNull()
            Me(Me.tablerel_ComEspelhoPedido.FOR_UFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOR_CEPNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.FOR_CEPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOR_CEPNull()
            Me(Me.tablerel_ComEspelhoPedido.FOR_CEPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOR_FONE2Null() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.FOR_FONE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOR_FONE2Null()
            Me(Me.tablerel_ComEspelhoPedido.FOR_FONE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOR_FAXNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.FOR_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOR_FAXNull()
            Me(Me.tablerel_ComEspelhoPedido.FOR_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOR_EMAILNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.FOR_EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOR_EMAILNull()
            Me(Me.tablerel_ComEspelhoPedido.FOR_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOR_IENull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.FOR_IEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOR_IENull()
            Me(Me.tablerel_ComEspelhoPedido.FOR_IEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOR_FORMAT_CONTATONull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.FOR_FORMAT_CONTATOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOR_FORMAT_CONTATONull()
            Me(Me.tablerel_ComEspelhoPedido.FOR_FORMAT_CONTATOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOR_FORMAT_CNPJIENull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.FOR_FORMAT_CNPJIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOR_FORMAT_CNPJIENull()
            Me(Me.tablerel_ComEspelhoPedido.FOR_FORMAT_CNPJIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOM_FRETENull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.COM_FRETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOM_FRETENull()
            Me(Me.tablerel_ComEspelhoPedido.COM_FRETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOM_SEGURONull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.COM_SEGUROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOM_SEGURONull()
            Me(Me.tablerel_ComEspelhoPedido.COM_SEGUROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOM_OUTROSNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.COM_OUTROSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOM_OUTROSNull()
            Me(Me.tablerel_ComEspelhoPedido.COM_OUTROSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_NotasFiscaisEntradaRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_NotasFiscaisEntrada As rel_NotasFiscaisEntradaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_NotasFiscaisEntrada = CType(Me.Table,rel_NotasFiscaisEntradaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFICODNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFICODNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDATNOE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIDATNOEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDATNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIDATNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPEDNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIPEDNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPEDNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIPEDNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTCNOE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIDTCNOEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTCNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIDTCNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICFONOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFICFONOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICFONOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFICFONOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINOTNOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFINOTNOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOTNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFINOTNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINLJNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFINLJNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJNOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFINLJNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICPVNOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFICPVNOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICPVNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFICPVNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIBICNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIBICNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIBICNOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIBICNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVICNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIVICNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVICNOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIVICNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIBISNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIBISNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIBISNOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIBISNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVISNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIVISNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVISNOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIVISNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVIPNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIVIPNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVIPNOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIVIPNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFRENOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIFRENOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFRENOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIFRENOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFISEGNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFISEGNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISEGNOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFISEGNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVALNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIVALNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALNOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIVALNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFRTNOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIFRTNOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFRTNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIFRTNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINOPNOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFINOPNOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOPNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFINOPNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINO2NOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFINO2NOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINO2NOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFINO2NOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDSCNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIDSCNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCNOE' in table 'rel_NotasFiscaisEntrada' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIDSCNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONNOENOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CONNOENOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONNOENOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CONNOENOEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
