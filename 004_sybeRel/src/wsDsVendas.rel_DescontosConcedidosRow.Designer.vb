Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenPremiacaoIndicanteRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_VenPremiacaoIndicante As rel_VenPremiacaoIndicanteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICOMRELNull()
            Me(Me.tablerel_VenPremiacaoIndicante.CFICOMRELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIREPPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenPremiacaoIndicante.CFIREPPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIREPPEDNull()
            Me(Me.tablerel_VenPremiacaoIndicante.CFIREPPEDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rel_DescontosConcedidosRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_DescontosConcedidos As rel_DescontosConcedidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_DescontosConcedidos = CType(Me.Table,rel_DescontosConcedidosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICODPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFICODPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFICODPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINLJPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFINLJPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFINLJPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_DescontosConcedidos' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFISTAPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFISTAPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTAPED' in table 'rel_DescontosConcedidos' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFISTAPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDTEPED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFIDTEPEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFIDTEPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFIFANPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFIFANPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINOMREP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFINOMREPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOMREP' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFINOMREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VLRBRUPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.VLRBRUPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLRBRUPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.VLRBRUPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDSIPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFIDSIPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSIPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFIDSIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDSCPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFIDSCPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFIDSCPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDCXPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFIDCXPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDCXPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFIDCXPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTDSCPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.TOTDSCPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTDSCPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.TOTDSCPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERDSCPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.PERDSCPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERDSCPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.PERDSCPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIVALPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFIVALPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFIVALPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDCPPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFIDCPPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDCPPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFIDCPPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICLIPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_DescontosConcedidos.CFICLIPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICLIPED' in table 'rel_DescontosConcedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_DescontosConcedidos.CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICODPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFICODPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICODPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFICODPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINLJPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFINLJPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINLJPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFINLJPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFANLOJNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFIFANLOJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIFANLOJNull()
            Me(Me.tablerel_DescontosConcedidos.CFIFANLOJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFISTAPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFISTAPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFISTAPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFISTAPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDTEPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFIDTEPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDTEPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFIDTEPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFANPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFIFANPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIFANPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFIFANPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINOMREPNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFINOMREPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINOMREPNull()
            Me(Me.tablerel_DescontosConcedidos.CFINOMREPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVLRBRUPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.VLRBRUPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVLRBRUPEDNull()
            Me(Me.tablerel_DescontosConcedidos.VLRBRUPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDSIPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFIDSIPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDSIPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFIDSIPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDSCPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFIDSCPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDSCPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFIDSCPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDCXPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFIDCXPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDCXPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFIDCXPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOTDSCPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.TOTDSCPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOTDSCPEDNull()
            Me(Me.tablerel_DescontosConcedidos.TOTDSCPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPERDSCPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.PERDSCPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPERDSCPEDNull()
            Me(Me.tablerel_DescontosConcedidos.PERDSCPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIVALPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFIVALPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIVALPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFIVALPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDCPPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFIDCPPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDCPPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFIDCPPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICLIPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_DescontosConcedidos.CFICLIPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICLIPEDNull()
            Me(Me.tablerel_DescontosConcedidos.CFICLIPEDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_VenPedidosEmitidosPRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_VenPedidosEmitidosP As rel_VenPedidosEmitidosPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenPedidosEmitidosP = CType(Me.Table,rel_VenPedidosEmitidosPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPROITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosP.CFIPROITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPROITE' in table 'rel_VenPedidosEmitidosP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosP.CFIPROITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosP.CFIDESITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESITE' in table 'rel_VenPedidosEmitidosP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosP.CFIDESITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIEMBITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosP.CFIEMBITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEMBITE' in table 'rel_VenPedidosEmitidosP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosP.CFIEMBITEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
