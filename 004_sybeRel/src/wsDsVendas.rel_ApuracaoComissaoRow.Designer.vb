Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ApuracaoComissaoRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_ApuracaoComissao As rel_ApuracaoComissaoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICUDPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFICUDPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICUDPED' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFICUDPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOME_CUD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.NOME_CUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOME_CUD' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.NOME_CUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMISSAO_CUD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.COMISSAO_CUDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMISSAO_CUD' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.COMISSAO_CUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPEDITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFIPEDITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPEDITE' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFIPEDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINLJITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFINLJITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJITE' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFINLJITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDTEPED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFIDTEPEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEPED' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFIDTEPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICLIPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFICLIPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICLIPED' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFIFANPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANPED' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFIFANPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPROITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFIPROITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPROITE' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFIPROITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFIDESITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESITE' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFIDESITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIEMBITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFIEMBITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEMBITE' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFIEMBITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIQTDITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFIQTDITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTDITE' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFIQTDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRCITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFIPRCITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCITE' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFIPRCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTVALITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.TOTVALITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVALITE' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.TOTVALITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMISSAO_VALOR_REP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.COMISSAO_VALOR_REPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMISSAO_VALOR_REP' in table 'rel_ApuracaoComissao' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.COMISSAO_VALOR_REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMISSAO_VALOR_CUD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.COMISSAO_VALOR_CUDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMISSAO_VALOR_CUD' in table 'rel_ApuracaoComissao' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.COMISSAO_VALOR_CUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFISTAPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFISTAPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTAPED' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFISTAPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINCFPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFINCFPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINCFPED' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFINCFPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIECFPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFIECFPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIECFPED' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFIECFPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINNFPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.CFINNFPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINNFPED' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.CFINNFPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_COMISSAO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ApuracaoComissao.TIPO_COMISSAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPO_COMISSAO' in table 'rel_ApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ApuracaoComissao.TIPO_COMISSAOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICODREPNull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFICODREPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICODREPNull()
            Me(Me.tablerel_ApuracaoComissao.CFICODREPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINOMREPNull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFINOMREPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINOMREPNull()
            Me(Me.tablerel_ApuracaoComissao.CFINOMREPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOMISSAO_REPNull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.COMISSAO_REPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOMISSAO_REPNull()
            Me(Me.tablerel_ApuracaoComissao.COMISSAO_REPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICUDPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFICUDPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICUDPEDNull()
            Me(Me.tablerel_ApuracaoComissao.CFICUDPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOME_CUDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.NOME_CUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOME_CUDNull()
            Me(Me.tablerel_ApuracaoComissao.NOME_CUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOMISSAO_CUDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.COMISSAO_CUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOMISSAO_CUDNull()
            Me(Me.tablerel_ApuracaoComissao.COMISSAO_CUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPEDITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFIPEDITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPEDITENull()
            Me(Me.tablerel_ApuracaoComissao.CFIPEDITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINLJITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFINLJITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINLJITENull()
            Me(Me.tablerel_ApuracaoComissao.CFINLJITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDTEPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFIDTEPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDTEPEDNull()
            Me(Me.tablerel_ApuracaoComissao.CFIDTEPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICLIPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFICLIPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICLIPEDNull()
            Me(Me.tablerel_ApuracaoComissao.CFICLIPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFANPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFIFANPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIFANPEDNull()
            Me(Me.tablerel_ApuracaoComissao.CFIFANPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPROITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFIPROITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPROITENull()
            Me(Me.tablerel_ApuracaoComissao.CFIPROITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDESITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFIDESITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDESITENull()
            Me(Me.tablerel_ApuracaoComissao.CFIDESITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIEMBITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFIEMBITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIEMBITENull()
            Me(Me.tablerel_ApuracaoComissao.CFIEMBITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIQTDITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFIQTDITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIQTDITENull()
            Me(Me.tablerel_ApuracaoComissao.CFIQTDITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPRCITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.CFIPRCITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPRCITENull()
            Me(Me.tablerel_ApuracaoComissao.CFIPRCITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOTVALITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ApuracaoComissao.TOTVALITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOTVALITENull()
            Me(Me.tablerel_ApuracaoComissao.TOTVALITEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
