Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ImpressaoNegativoComprasRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_ImpressaoNegativoCompras As rel_ImpressaoNegativoComprasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_SEGURO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_SEGUROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_SEGURO' in table 'rel_ImpressaoNegativoCompras' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_SEGUROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_FRETE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_FRETEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_FRETE' in table 'rel_ImpressaoNegativoCompras' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_FRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIITPCTR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIITPCTRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIITPCTR' in table 'rel_ImpressaoNegativoCompras' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIITPCTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFITPFFCO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFITPFFCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFITPFFCO' in table 'rel_ImpressaoNegativoCompras' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFITPFFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFISTAIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFISTAIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFISTAIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFISTAIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_SALDO_NEGATIVO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_SALDO_NEGATIVOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_SALDO_NEGATIVO' in table 'rel_ImpressaoNegativoCompras"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_SALDO_NEGATIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_SALDO_POSITIVO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_SALDO_POSITIVOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_SALDO_POSITIVO' in table 'rel_ImpressaoNegativoCompras"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_SALDO_POSITIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIIPIIFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIIPIIFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIIPIIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIIPIIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_TOTIPI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_TOTIPIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_TOTIPI' in table 'rel_ImpressaoNegativoCompras' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_TOTIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIPRCIFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIPRCIFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIPRCIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIPRCIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIQTDIFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIQTDIFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIQTDIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIQTDIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFITRIIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFITRIIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFITRIIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFITRIIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIEMBIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIEMBIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIEMBIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIEMBIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIDESIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIDESIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIDESIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIDESIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIPROIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIPROIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIPROIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIPROIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIDATIFC() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIDATIFCColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIDATIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIDATIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIPEDIFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIPEDIFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIPEDIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIPEDIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIDATFCO() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIDATFCOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIDATFCO' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIDATFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFINCLFCO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFINCLFCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFINCLFCO' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFINCLFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFICLIFCO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFICLIFCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFICLIFCO' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFICLIFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFICODFCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFICODFCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFICODFCO' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFICODFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_TOTITEM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_TOTITEMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_TOTITEM' in table 'rel_ImpressaoNegativoCompras' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_TOTITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_SUBTOTITEM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_SUBTOTITEMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_SUBTOTITEM' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_SUBTOTITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_TOTALGERAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_TOTALGERALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_TOTALGERAL' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_TOTALGERALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFINLJFCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFINLJFCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFINLJFCO' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFINLJFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_ORIGEM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_ORIGEMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_ORIGEM' in table 'rel_ImpressaoNegativoCompras' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_ORIGEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIHORFCO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIHORFCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIHORFCO' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIHORFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFICODREP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFICODREPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFICODREP' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFICODREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFINOMREP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFINOMREPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFINOMREP' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFINOMREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIHORIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIHORIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIHORIFC' in table 'rel_ImpressaoNegativoCompras' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ImpressaoNegativoCompras.V_CFIHORIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_EMISSAONull() As Boolean
            Return Me.IsNull(Me.tablerel_ImpressaoNegativoCompras.V_EMISSAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_EMISSAONull()
            Me(Me.tablerel_ImpressaoNegativoCompras.V_EMISSAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_DESCONTOSNull() As Boolean
            Return Me.IsNull(Me.tablerel_ImpressaoNegativoCompras.V_DESCONTOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_DESCONTOSNull()
            Me(Me.tablerel_ImpressaoNegativoCompras.V_DESCONTOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_ICMS_SUBSNull() As Boolean
            Return Me.IsNull(Me.tablerel_ImpressaoNegativoCompras.V_ICMS_SUBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_ICMS_SUBSNull()
            Me(Me.tablerel_ImpressaoNegativoCompras.V_ICMS_SUBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_IPINull() As Boolean
            Return Me.IsNull(Me.tablerel_ImpressaoNegativoCompras.V_IPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_IPINull()
            Me(Me.tablerel_ImpressaoNegativoCompras.V_IPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_DESPESASNull() As Boolean
            Return Me.IsNull(Me.tablerel_ImpressaoNegativoCompras.V_DESPESASColumn)
        End Function
        
    End Class
    
End Class
