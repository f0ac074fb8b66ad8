Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ContasPagarRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VLRLIQ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.VLRLIQColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLRLIQ' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.VLRLIQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VMAPAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.VMAPAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VMAPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.VMAPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JMOPAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.JMOPAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JMOPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.JMOPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESFPGPAG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.DESFPGPAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESFPGPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.DESFPGPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFFOPAG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.CFIFFOPAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFFOPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.CFIFFOPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTLIQPAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTLIQPAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTLIQPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTLIQPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTVLRPAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTVLRPAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVLRPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTVLRPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTDSCPAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTDSCPAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTDSCPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTDSCPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTACRPAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTACRPAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTACRPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTACRPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prog() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.progColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prog' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.progColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property progGer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.progGerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'progGer' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.progGerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDOCPAG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.CFIDOCPAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDOCPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.CFIDOCPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTLIQD05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTLIQD05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTLIQD05' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTLIQD05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTLIQD10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTLIQD10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTLIQD10' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTLIQD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTLIQD15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTLIQD15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTLIQD15' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTLIQD15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTLIQD20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTLIQD20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTLIQD20' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTLIQD20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTLIQD25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTLIQD25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTLIQD25' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTLIQD25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTLIQD30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTLIQD30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTLIQD30' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTLIQD30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTLIQD60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTLIQD60Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTLIQD60' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTLIQD60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTLIQD90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTLIQD90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTLIQD90' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTLIQD90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIBANPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.CFIBANPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIBANPOR' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.CFIBANPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TARIFA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TARIFAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIFA' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TARIFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DESPESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.DESPESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESPESA' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.DESPESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTTARIFA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTTARIFAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTTARIFA' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTTARIFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTDESPESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.TOTDESPESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTDESPESA' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.TOTDESPESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GERTARIFA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.GERTARIFAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERTARIFA' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.GERTARIFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GERDESPESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.GERDESPESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERDESPESA' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.GERDESPESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTEPAG() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.CFIDTEPAGColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.CFIDTEPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_FAN_FOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.COD_FAN_FORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_FAN_FOR' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.COD_FAN_FORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACR_DSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.ACR_DSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACR_DSC' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.ACR_DSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICDEPAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.CFICDEPAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICDEPAG' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.CFICDEPAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDESDES() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.CFIDESDESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESDES' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.CFIDESDESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COD_DES_DES() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.COD_DES_DESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_DES_DES' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.COD_DES_DESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANFOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.CFIFANFORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANFOR' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.CFIFANFORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICCTFOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ContasPagar.CFICCTFORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICCTFOR' in table 'rel_ContasPagar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ContasPagar.CFICCTFORColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
