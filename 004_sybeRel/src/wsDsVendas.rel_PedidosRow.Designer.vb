Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_PedidosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICODPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFICODPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFICODPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINLJPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFINLJPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFINLJPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDTEPED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIDTEPEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIDTEPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFISTAPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFISTAPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTAPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFISTAPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINCLPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFINCLPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINCLPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFINCLPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINOMREP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFINOMREPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOMREP' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFINOMREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESCPG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIDESCPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESCPG' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIDESCPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDIAPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIDIAPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDIAPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIDIAPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIQTDITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIQTDITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTDITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIQTDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRCITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIPRCITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIPRCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUMPRCITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.SUMPRCITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMPRCITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.SUMPRCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDSCITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIDSCITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIDSCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIVALPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIVALPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIVALPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDSCPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIDSCPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIDSCPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIQTDPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIQTDPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTDPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIQTDPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFREPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIFREPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFREPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIFREPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIOUTPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIOUTPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIOUTPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIOUTPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIVLOITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIVLOITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVLOITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIVLOITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIQTOITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIQTOITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTOITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIQTOITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRGDIARIO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PRGDIARIOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRGDIARIO' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PRGDIARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRGLOJA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PRGLOJAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRGLOJA' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PRGLOJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTVENPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.TOTVENPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVENPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.TOTVENPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTRESPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.TOTRESPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTRESPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.TOTRESPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTVALPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.TOTVALPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVALPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.TOTVALPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTORCPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.TOTORCPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTORCPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.TOTORCPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTOPEPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.TOTOPEPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTOPEPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.TOTOPEPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERORC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.GERORCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERORC' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.GERORCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.GERPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.GERPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERPRA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.GERPRAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERPRA' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.GERPRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERPRP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.GERPRPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERPRP' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.GERPRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERDEV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.GERDEVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERDEV' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.GERDEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERDVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.GERDVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERDVA' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.GERDVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GERDVP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.GERDVPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERDVP' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.GERDVPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FREORC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.FREORCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FREORC' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.FREORCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OUTORC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.OUTORCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OUTORC' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.OUTORCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FREPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.FREPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FREPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.FREPEDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
