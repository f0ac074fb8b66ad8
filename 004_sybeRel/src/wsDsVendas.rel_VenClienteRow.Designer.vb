Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenProdutosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOTPRECONull()
            Me(Me.tablerel_VenProdutos.TOTPRECOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOTACRESNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenProdutos.TOTACRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOTACRESNull()
            Me(Me.tablerel_VenProdutos.TOTACRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOTDESCNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenProdutos.TOTDESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOTDESCNull()
            Me(Me.tablerel_VenProdutos.TOTDESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDTEPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenProdutos.CFIDTEPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDTEPEDNull()
            Me(Me.tablerel_VenProdutos.CFIDTEPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRODUTONull() As Boolean
            Return Me.IsNull(Me.tablerel_VenProdutos.PRODUTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRODUTONull()
            Me(Me.tablerel_VenProdutos.PRODUTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFITOTITENull() As Boolean
            Return Me.IsNull(Me.tablerel_VenProdutos.CFITOTITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFITOTITENull()
            Me(Me.tablerel_VenProdutos.CFITOTITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINCMLISNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenProdutos.CFINCMLISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINCMLISNull()
            Me(Me.tablerel_VenProdutos.CFINCMLISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFABLISNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenProdutos.CFIFABLISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIFABLISNull()
            Me(Me.tablerel_VenProdutos.CFIFABLISColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_VenClienteRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_VenCliente As rel_VenClienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenCliente = CType(Me.Table,rel_VenClienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFIFANPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANPED' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFIFANPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDTEPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFIDTEPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEPED' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFIDTEPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFISTAPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFISTAPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTAPED' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFISTAPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDSCPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFIDSCPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCPED' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFIDSCPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICODPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFICODPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODPED' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFICODPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIVALPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFIVALPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALPED' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFIVALPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIIMPPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFIIMPPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIIMPPED' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFIIMPPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIVALPRO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFIVALPROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALPRO' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFIVALPROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIVICPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFIVICPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVICPED' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFIVICPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACRESCIMOS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.ACRESCIMOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACRESCIMOS' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.ACRESCIMOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LUCRO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.LUCROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LUCRO' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.LUCROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPCUITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFIPCUITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPCUITE' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFIPCUITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERALPROD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.GERALPRODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERALPROD' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.GERALPRODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERALDESC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.GERALDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERALDESC' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.GERALDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERALACRE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.GERALACREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERALACRE' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.GERALACREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERALICMS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.GERALICMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERALICMS' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.GERALICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERALIMPS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.GERALIMPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERALIMPS' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.GERALIMPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERALCUST() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.GERALCUSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERALCUST' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.GERALCUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERALVEND() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.GERALVENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERALVEND' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.GERALVENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERALLUCR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.GERALLUCRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERALLUCR' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.GERALLUCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CONTADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTADOR' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CONTADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PESSOA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.PESSOAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PESSOA' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.PESSOAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICLIPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFICLIPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICLIPED' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTICIPACAO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.PARTICIPACAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTICIPACAO' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.PARTICIPACAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIQTDITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.CFIQTDITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTDITE' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.CFIQTDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERALQTDE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.GERALQTDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERALQTDE' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.GERALQTDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LUCRATIVIDADE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.LUCRATIVIDADEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LUCRATIVIDADE' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.LUCRATIVIDADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUBTOTPROD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.SUBTOTPRODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTOTPROD' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.SUBTOTPRODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUBTOTDESC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.SUBTOTDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTOTDESC' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.SUBTOTDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUBTOTACRE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenCliente.SUBTOTACREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTOTACRE' in table 'rel_VenCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenCliente.SUBTOTACREColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
