Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenDiarioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_VenDiario As rel_VenDiarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRCITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFIPRCITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCITE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFIPRCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRCITE_COMDESC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFIPRCITE_COMDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCITE_COMDESC' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFIPRCITE_COMDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRCITE_FRETE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFIPRCITE_FRETEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCITE_FRETE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFIPRCITE_FRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRETE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.FRETEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRETE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.FRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPOSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.IMPOSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMPOSTO' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.IMPOSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPCUITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFIPCUITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPCUITE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFIPCUITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFILVCCFG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFILVCCFGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFILVCCFG' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFILVCCFGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDCPCFG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFIDCPCFGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDCPCFG' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFIDCPCFGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRLITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFIPRLITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRLITE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFIPRLITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALITENS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALITENSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALITENS' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALITENSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALIMPOSTOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALIMPOSTOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALIMPOSTOS' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALIMPOSTOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALLUCRTVI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALLUCRTVIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALLUCRTVI' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALLUCRTVIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALLUCRO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALLUCROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALLUCRO' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALLUCROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTACRESDESC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTACRESDESCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTACRESDESC' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTACRESDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALQTDE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALQTDEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALQTDE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALQTDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALCUSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALCUSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALCUSTO' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALCUSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRODLUCRATIVIDADE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.PRODLUCRATIVIDADEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRODLUCRATIVIDADE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.PRODLUCRATIVIDADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALITENSDEV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALITENSDEVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALITENSDEV' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALITENSDEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALSEMLUCRTVI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALSEMLUCRTVIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALSEMLUCRTVI' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALSEMLUCRTVIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALQTDEDEV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALQTDEDEVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALQTDEDEV' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALQTDEDEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALLUCMED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALLUCMEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALLUCMED' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALLUCMEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALACRES() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALACRESColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALACRES' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALACRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTALDESCONTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TOTALDESCONTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALDESCONTO' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TOTALDESCONTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalPreco_Frete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.TotalPreco_FreteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPreco_Frete' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.TotalPreco_FreteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total_Frete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.Total_FreteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Frete' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.Total_FreteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFABITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFIFABITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFABITE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFIFABITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEGURO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.SEGUROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEGURO' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.SEGUROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESPESAS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.DESPESASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESPESAS' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.DESPESASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPOSTOS_RES() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.IMPOSTOS_RESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMPOSTOS_RES' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.IMPOSTOS_RESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPOSTOS_VEN() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.IMPOSTOS_VENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMPOSTOS_VEN' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.IMPOSTOS_VENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFITPVPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFITPVPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITPVPED' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFITPVPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUSTOTOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CUSTOTOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOTOTAL' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CUSTOTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACRITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.ACRITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACRITE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.ACRITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCONTOS_GERAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.DESCONTOS_GERALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCONTOS_GERAL' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.DESCONTOS_GERALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPEDITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFIPEDITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPEDITE' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFIPEDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenDiario.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_VenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenDiario.CFIFANLOJColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
