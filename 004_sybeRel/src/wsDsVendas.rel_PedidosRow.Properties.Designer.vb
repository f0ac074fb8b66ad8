Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_PedidosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OUTPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.OUTPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OUTPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.OUTPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTPRCITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.TOTPRCITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTPRCITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.TOTPRCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTVLOITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.TOTVLOITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVLOITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.TOTVLOITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTQTDITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.TOTQTDITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTQTDITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.TOTQTDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTQTOITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.TOTQTOITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTQTOITE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.TOTQTOITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALDIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALDINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALDIN' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALDINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALCHQ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALCHQColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALCHQ' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALCHQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALCAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALCARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALCAR' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALCARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALDUP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALDUPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALDUP' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALDUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALOUT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALOUTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALOUT' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIFANPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIFANPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIGRJPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIGRJPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIGRJPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIGRJPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALDEP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALDEPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALDEP' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALDEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALVOU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALVOUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALVOU' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALVOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALVAE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALVAEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALVAE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALVAEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALCRE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALCREColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALCRE' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALCREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIREPPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFIREPPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIREPPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFIREPPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALREC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALRECColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALREC' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALRECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALCDS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALCDSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALCDS' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALCDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLCODLOT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLCODLOTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLCODLOT' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLCODLOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLFCXCCC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLFCXCCCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLFCXCCC' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLFCXCCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PEDCOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PEDCOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEDCOUNT' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PEDCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VLRBRUPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.VLRBRUPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLRBRUPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.VLRBRUPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VLRACRPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.VLRACRPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLRACRPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.VLRACRPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICLIPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.CFICLIPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICLIPED' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALPIX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALPIXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALPIX' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALPIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALIFO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALIFOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALIFO' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALIFOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCLVALLKP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_Pedidos.PCLVALLKPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCLVALLKP' in table 'rel_Pedidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_Pedidos.PCLVALLKPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPROITENull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFIPROITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPROITENull()
            Me(Me.tablerel_Pedidos.CFIPROITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDESITENull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFIDESITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDESITENull()
            Me(Me.tablerel_Pedidos.CFIDESITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIEMBITENull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFIEMBITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIEMBITENull()
            Me(Me.tablerel_Pedidos.CFIEMBITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICODPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFICODPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICODPEDNull()
            Me(Me.tablerel_Pedidos.CFICODPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINLJPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFINLJPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINLJPEDNull()
            Me(Me.tablerel_Pedidos.CFINLJPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDTEPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFIDTEPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDTEPEDNull()
            Me(Me.tablerel_Pedidos.CFIDTEPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFISTAPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFISTAPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFISTAPEDNull()
            Me(Me.tablerel_Pedidos.CFISTAPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFANLOJNull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFIFANLOJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIFANLOJNull()
            Me(Me.tablerel_Pedidos.CFIFANLOJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINCLPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFINCLPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINCLPEDNull()
            Me(Me.tablerel_Pedidos.CFINCLPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINOMREPNull() As Boolean
            Return Me.IsNull(Me.tablerel_Pedidos.CFINOMREPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINOMREPNull()
            Me(Me.tablerel_Pedidos.CFINOMREPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
