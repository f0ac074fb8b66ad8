Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ComEspelhoPedidoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ITC_VALORIPI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.ITC_VALORIPIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITC_VALORIPI' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.ITC_VALORIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_VALORPRODUTOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_VALORPRODUTOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_VALORPRODUTOS' in table 'rel_ComEspelhoPedido' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_VALORPRODUTOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_VALORIPI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_VALORIPIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_VALORIPI' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_VALORIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_VALORSUBST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_VALORSUBSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_VALORSUBST' in table 'rel_ComEspelhoPedido' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_VALORSUBSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_VALORDESCONTOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_VALORDESCONTOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_VALORDESCONTOS' in table 'rel_ComEspelhoPedido' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_VALORDESCONTOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_TOTALPEDIDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_TOTALPEDIDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_TOTALPEDIDO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_TOTALPEDIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_TOTALPESO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_TOTALPESOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_TOTALPESO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_TOTALPESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_TOTALLITROS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_TOTALLITROSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_TOTALLITROS' in table 'rel_ComEspelhoPedido' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_TOTALLITROSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_PAGAMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_PAGAMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_PAGAMENTO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_PAGAMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_PAGAMENTOOBS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_PAGAMENTOOBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_PAGAMENTOOBS' in table 'rel_ComEspelhoPedido' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_PAGAMENTOOBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_IMPRESSAOPADRAO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_IMPRESSAOPADRAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_IMPRESSAOPADRAO' in table 'rel_ComEspelhoPedido' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_IMPRESSAOPADRAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_ENTREGA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_ENTREGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_ENTREGA' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_ENTREGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_ENTREGALOCAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_ENTREGALOCALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_ENTREGALOCAL' in table 'rel_ComEspelhoPedido' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_ENTREGALOCALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_OBSPEDIDO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_OBSPEDIDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_OBSPEDIDO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_OBSPEDIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_CORDIALMENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_CORDIALMENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_CORDIALMENTE' in table 'rel_ComEspelhoPedido' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_CORDIALMENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_COMPRADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_COMPRADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_COMPRADOR' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_COMPRADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_ENDERECO2() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_ENDERECO2' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_FONE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_FONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_FONE' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_FONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOJ_HOMEPAGE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.LOJ_HOMEPAGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOJ_HOMEPAGE' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.LOJ_HOMEPAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_BAIRRO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_BAIRROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_BAIRRO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_BAIRROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_UF() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_UFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_UF' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_UFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_CEP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_CEPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_CEP' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_CEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_FONE2() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_FONE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_FONE2' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_FONE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_FAX' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_EMAIL' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_IE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_IEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_IE' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_IEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_FORMAT_CONTATO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_FORMAT_CONTATOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_FORMAT_CONTATO' in table 'rel_ComEspelhoPedido' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_FORMAT_CONTATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOR_FORMAT_CNPJIE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.FOR_FORMAT_CNPJIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOR_FORMAT_CNPJIE' in table 'rel_ComEspelhoPedido' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.FOR_FORMAT_CNPJIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_FRETE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_FRETEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_FRETE' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_FRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_SEGURO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_SEGUROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_SEGURO' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_SEGUROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COM_OUTROS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComEspelhoPedido.COM_OUTROSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COM_OUTROS' in table 'rel_ComEspelhoPedido' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComEspelhoPedido.COM_OUTROSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOJ_RAZAONull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.LOJ_RAZAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOJ_RAZAONull()
            Me(Me.tablerel_ComEspelhoPedido.LOJ_RAZAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOJ_EMISSAONull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.LOJ_EMISSAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOJ_EMISSAONull()
            Me(Me.tablerel_ComEspelhoPedido.LOJ_EMISSAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOJ_ENDERECO_COMPLETONull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECO_COMPLETOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOJ_ENDERECO_COMPLETONull()
            Me(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECO_COMPLETOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOJ_ENDERECONull() As Boolean
            Return Me.IsNull(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOJ_ENDERECONull()
            Me(Me.tablerel_ComEspelhoPedido.LOJ_ENDERECOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
