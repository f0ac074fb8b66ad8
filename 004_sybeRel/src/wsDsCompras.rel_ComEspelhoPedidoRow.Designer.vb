Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ComPedidosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINCOCOMNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComPedidos.CFINCOCOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINCOCOMNull()
            Me(Me.tablerel_ComPedidos.CFINCOCOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVLTCOMNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComPedidos.CFIVLTCOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVLTCOMNull()
            Me(Me.tablerel_ComPedidos.CFIVLTCOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTECOMNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComPedidos.CFIDTECOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTECOMNull()
            Me(Me.tablerel_ComPedidos.CFIDTECOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIFONFORNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComPedidos.CFIFONFORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIFONFORNull()
            Me(Me.tablerel_ComPedidos.CFIFONFORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICE1FORNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComPedidos.CFICE1FORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICE1FORNull()
            Me(Me.tablerel_ComPedidos.CFICE1FORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICONFORNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComPedidos.CFICONFORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICONFORNull()
            Me(Me.tablerel_ComPedidos.CFICONFORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_ComEspelhoPedidoRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_ComEspelhoPedido As rel_ComEspelhoPedidoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_ComEspelhoPedido = CType(Me.Table,rel_ComEspelhoPedidoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_RAZAO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_RAZAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_RAZAO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_RAZAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_EMISSAO() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_EMISSAOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_EMISSAO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_EMISSAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_ENDERECO_COMPLETO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECO_COMPLETOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_ENDERECO_COMPLETO' in table 'rel_ComEspelhoPedido' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECO_COMPLETOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_ENDERECO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_ENDERECO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_CNPJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_CNPJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_CNPJ' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_CNPJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_PEDIDO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_PEDIDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_PEDIDO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_PEDIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_LOJA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_LOJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_LOJA' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_LOJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_IE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_IEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_IE' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_IEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_DADOS_COMPLETO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_DADOS_COMPLETOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_DADOS_COMPLETO' in table 'rel_ComEspelhoPedido' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_DADOS_COMPLETOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_NOME() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_NOMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_NOME' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_NOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_CNPJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_CNPJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_CNPJ' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_CNPJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_ENDERECO_COMPLETO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_ENDERECO_COMPLETOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_ENDERECO_COMPLETO' in table 'rel_ComEspelhoPedido' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_ENDERECO_COMPLETOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_ENDERECO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_ENDERECOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_ENDERECO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_ENDERECOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_CIDADE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_CIDADEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_CIDADE' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_CIDADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_FONE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_FONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_FONE' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_FONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_VENDEDOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_VENDEDORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_VENDEDOR' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_VENDEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_DISCRIMINACAO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_DISCRIMINACAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_DISCRIMINACAO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_DISCRIMINACAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_EMBALAGEM() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_EMBALAGEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_EMBALAGEM' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_EMBALAGEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_QUANTIDADE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_QUANTIDADEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_QUANTIDADE' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_QUANTIDADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_PRECOUNITARIO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_PRECOUNITARIOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_PRECOUNITARIO' in table 'rel_ComEspelhoPedido' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_PRECOUNITARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_PRECOCUSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_PRECOCUSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_PRECOCUSTO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_PRECOCUSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_DESCONTO1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_DESCONTO1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_DESCONTO1' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_DESCONTO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_DESCONTO2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_DESCONTO2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_DESCONTO2' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_DESCONTO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_DESCONTO3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_DESCONTO3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_DESCONTO3' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_DESCONTO3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_VALORTOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_VALORTOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_VALORTOTAL' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_VALORTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_ICMS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_ICMSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_ICMS' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_ICMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_IPI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_IPIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_IPI' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_IPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_CODIGO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_CODIGOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
