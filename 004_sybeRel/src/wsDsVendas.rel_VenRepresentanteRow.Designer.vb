Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenRepresentanteRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_VenRepresentante As rel_VenRepresentanteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCOMLUC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.PROCOMLUCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCOMLUC' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.PROCOMLUCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFILISPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFILISPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFILISPED' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFILISPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICODCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFICODCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODCLI' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFICODCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFIFANCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANCLI' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFIFANCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOTA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.NOTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTA' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.NOTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUPOM() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CUPOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUPOM' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CUPOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFISTAPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFISTAPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTAPED' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFISTAPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMPOSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.IMPOSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMPOSTO' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.IMPOSTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALOR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.VALORColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALOR' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.VALORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACRESCIMO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.ACRESCIMOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACRESCIMO' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.ACRESCIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALOR_DESC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.VALOR_DESCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALOR_DESC' in table 'rel_VenRepresentante' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.VALOR_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCONTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.DESCONTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCONTO' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.DESCONTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LUCROMED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.LUCROMEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LUCROMED' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.LUCROMEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTIMPREP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTIMPREPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTIMPREP' in table 'rel_VenRepresentante' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTIMPREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTIMPGER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTIMPGERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTIMPGER' in table 'rel_VenRepresentante' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTIMPGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTVDSREP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTVDSREPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVDSREP' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTVDSREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTACRREP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTACRREPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTACRREP' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTACRREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTDSCREP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTDSCREPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTDSCREP' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTDSCREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTVDSGER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTVDSGERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVDSGER' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTVDSGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTACRGER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTACRGERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTACRGER' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTACRGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTDSCGER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTDSCGERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTDSCGER' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTDSCGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTVLRREP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTVLRREPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVLRREP' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTVLRREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTVLRGER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.TOTVLRGERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTVLRGER' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.TOTVLRGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROGDIARIO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.PROGDIARIOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROGDIARIO' in table 'rel_VenRepresentante' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.PROGDIARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICPGPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFICPGPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICPGPED' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFICPGPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFIDESPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESPED' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFIDESPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIREGCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFIREGCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIREGCLI' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFIREGCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESREG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFIDESREGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESREG' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFIDESREGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESTPR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFIDESTPRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESTPR' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFIDESTPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LUCROMEDIA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.LUCROMEDIAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LUCROMEDIA' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.LUCROMEDIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFIFANPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANPED' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFIFANPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICLIPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFICLIPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICLIPED' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANPIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenRepresentante.CFIFANPINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANPIN' in table 'rel_VenRepresentante' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenRepresentante.CFIFANPINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIREPPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenRepresentante.CFIREPPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIREPPEDNull()
            Me(Me.tablerel_VenRepresentante.CFIREPPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINOMREPNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenRepresentante.CFINOMREPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINOMREPNull()
            Me(Me.tablerel_VenRepresentante.CFINOMREPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPROITENull() As Boolean
            Return Me.IsNull(Me.tablerel_VenRepresentante.CFIPROITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPROITENull()
            Me(Me.tablerel_VenRepresentante.CFIPROITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDESITENull() As Boolean
            Return Me.IsNull(Me.tablerel_VenRepresentante.CFIDESITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDESITENull()
            Me(Me.tablerel_VenRepresentante.CFIDESITEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
