Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_NotasFiscaisEntradaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUMVALNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.SUMVALNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMVALNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.SUMVALNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUMVICNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.SUMVICNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMVICNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.SUMVICNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTVICNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.TOTVICNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVICNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.TOTVICNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUMVISNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.SUMVISNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMVISNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.SUMVISNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTVISNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.TOTVISNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVISNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.TOTVISNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUMVIPNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.SUMVIPNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMVIPNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.SUMVIPNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTVIPNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.TOTVIPNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVIPNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.TOTVIPNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUMVFSNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.SUMVFSNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMVFSNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.SUMVFSNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTVFSNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.TOTVFSNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVFSNOE' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.TOTVFSNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUMDSCNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.SUMDSCNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMDSCNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.SUMDSCNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTDSCNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.TOTDSCNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTDSCNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.TOTDSCNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTVALNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.TOTVALNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVALNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.TOTVALNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITSTOTNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.ITSTOTNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITSTOTNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.ITSTOTNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITSDSCNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.ITSDSCNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITSDSCNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.ITSDSCNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tip_Dat() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.Tip_DatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tip_Dat' in table 'rel_NotasFiscaisEntrada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.Tip_DatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANFOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIFANFORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANFOR' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIFANFORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVFSNOE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIVFSNOEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVFSNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIVFSNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFPCNOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIFPCNOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFPCNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIFPCNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIOUTNOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIOUTNOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIOUTNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIOUTNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVSFNOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntrada.CFIVSFNOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVSFNOE' in table 'rel_NotasFiscaisEntrada' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntrada.CFIVSFNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICODNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFICODNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICODNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFICODNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDATNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIDATNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDATNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIDATNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIPEDNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIPEDNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIPEDNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIPEDNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTCNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIDTCNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTCNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIDTCNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICFONOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFICFONOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICFONOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFICFONOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINOTNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFINOTNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINOTNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFINOTNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINLJNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFINLJNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINLJNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFINLJNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICPVNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFICPVNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICPVNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFICPVNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIBICNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIBICNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIBICNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIBICNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVICNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIVICNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVICNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIVICNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIBISNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIBISNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIBISNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIBISNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVISNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIVISNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVISNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIVISNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVIPNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIVIPNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVIPNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIVIPNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIFRENOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIFRENOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIFRENOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIFRENOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFISEGNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFISEGNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFISEGNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFISEGNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVALNOENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntrada.CFIVALNOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVALNOENull()
            Me(Me.tablerel_NotasFiscaisEntrada.CFIVALNOEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
