Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenPedidosEmitidosDRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_VenPedidosEmitidosD As rel_VenPedidosEmitidosDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDTEPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFIDTEPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFIDTEPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFISTAPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFISTAPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTAPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFISTAPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINLJPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFINLJPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFINLJPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICLIPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFICLIPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICLIPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINCLPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFINCLPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINCLPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFINCLPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIREPPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFIREPPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIREPPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFIREPPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINOMREP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFINOMREPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOMREP' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFINOMREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFREPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFIFREPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFREPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFIFREPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIOUTPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFIOUTPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIOUTPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFIOUTPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIVALPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFIVALPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFIVALPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTORC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.TOTORCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTORC' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.TOTORCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.TOTPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.TOTPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTPRA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.TOTPRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTPRA' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.TOTPRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTPRP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.TOTPRPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTPRP' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.TOTPRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTDEV() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.TOTDEVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTDEV' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.TOTDEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTDVP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.TOTDVPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTDVP' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.TOTDVPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTDVA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.TOTDVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTDVA' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.TOTDVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OUTORC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.OUTORCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OUTORC' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.OUTORCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OUTPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.OUTPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OUTPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.OUTPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FREPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.FREPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FREPED' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.FREPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FREORC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.FREORCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FREORC' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.FREORCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property progDia() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.progDiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'progDia' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.progDiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property progLoj() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.progLojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'progLoj' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.progLojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTDVEN() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.QTDVENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTDVEN' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.QTDVENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTDRES() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.QTDRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTDRES' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.QTDRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTDVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.QTDVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTDVAL' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.QTDVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTDORC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.QTDORCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTDORC' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.QTDORCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINOMCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenPedidosEmitidosD.CFINOMCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOMCLI' in table 'rel_VenPedidosEmitidosD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenPedidosEmitidosD.CFINOMCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICODPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenPedidosEmitidosD.CFICODPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICODPEDNull()
            Me(Me.tablerel_VenPedidosEmitidosD.CFICODPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDTEPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenPedidosEmitidosD.CFIDTEPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDTEPEDNull()
            Me(Me.tablerel_VenPedidosEmitidosD.CFIDTEPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFISTAPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenPedidosEmitidosD.CFISTAPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFISTAPEDNull()
            Me(Me.tablerel_VenPedidosEmitidosD.CFISTAPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINLJPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenPedidosEmitidosD.CFINLJPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINLJPEDNull()
            Me(Me.tablerel_VenPedidosEmitidosD.CFINLJPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICLIPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenPedidosEmitidosD.CFICLIPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICLIPEDNull()
            Me(Me.tablerel_VenPedidosEmitidosD.CFICLIPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINCLPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenPedidosEmitidosD.CFINCLPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINCLPEDNull()
            Me(Me.tablerel_VenPedidosEmitidosD.CFINCLPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIREPPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenPedidosEmitidosD.CFIREPPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIREPPEDNull()
            Me(Me.tablerel_VenPedidosEmitidosD.CFIREPPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFANLOJNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenPedidosEmitidosD.CFIFANLOJColumn)
        End Function
        
    End Class
    
End Class
