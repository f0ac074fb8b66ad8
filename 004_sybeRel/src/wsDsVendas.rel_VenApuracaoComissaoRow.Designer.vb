Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenApuracaoComissaoRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_VenApuracaoComissao As rel_VenApuracaoComissaoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOTA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.NOTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTA' in table 'rel_VenApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.NOTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUPOM() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CUPOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUPOM' in table 'rel_VenApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CUPOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDTEPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIDTEPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEPED' in table 'rel_VenApuracaoComissao' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIDTEPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIVNFPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIVNFPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVNFPED' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIVNFPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIQTDITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIQTDITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTDITE' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIQTDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRLITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIPRLITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRLITE' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIPRLITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFITPNPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFITPNPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITPNPED' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFITPNPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDSCITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIDSCITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCITE' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIDSCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDSCPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIDSCPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCPED' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIDSCPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFREPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIFREPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFREPED' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIFREPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIOUTPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIOUTPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIOUTPED' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIOUTPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIINDPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIINDPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIINDPED' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIINDPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDSCREP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIDSCREPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCREP' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIDSCREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICOMREP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFICOMREPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICOMREP' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFICOMREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIC20REP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIC20REPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIC20REP' in table 'rel_VenApuracaoComissao' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIC20REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDS1REP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIDS1REPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDS1REP' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIDS1REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIC21REP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIC21REPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIC21REP' in table 'rel_VenApuracaoComissao' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIC21REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDS2REP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIDS2REPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDS2REP' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIDS2REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIC22REP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIC22REPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIC22REP' in table 'rel_VenApuracaoComissao' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIC22REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDS3REP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIDS3REPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDS3REP' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIDS3REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICO3REP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFICO3REPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICO3REP' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFICO3REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIC23REP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIC23REPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIC23REP' in table 'rel_VenApuracaoComissao' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIC23REPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRCITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIPRCITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCITE' in table 'rel_VenApuracaoComissao' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIPRCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DSCITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.DSCITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSCITE' in table 'rel_VenApuracaoComissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.DSCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICODIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFICODIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODIFC' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFICODIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPROIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIPROIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPROIFC' in table 'rel_VenApuracaoComissao' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIPROIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIDESIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESIFC' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIDESIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIEMBIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIEMBIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEMBIFC' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIEMBIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFISTAIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFISTAIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTAIFC' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFISTAIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINLJIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFINLJIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJIFC' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFINLJIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRCIFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIPRCIFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCIFC' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIPRCIFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICODFCO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFICODFCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODFCO' in table 'rel_VenApuracaoComissao' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFICODFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINLJFCO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFINLJFCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJFCO' in table 'rel_VenApuracaoComissao' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFINLJFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDSCFCO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIDSCFCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCFCO' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIDSCFCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIVALFCO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenApuracaoComissao.CFIVALFCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALFCO' in table 'rel_VenApuracaoComissao' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenApuracaoComissao.CFIVALFCOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
