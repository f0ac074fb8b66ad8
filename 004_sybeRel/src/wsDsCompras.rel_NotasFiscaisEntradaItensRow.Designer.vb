Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_NotasFiscaisEntradaPagtosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUMVALDNE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaPagtos.SUMVALDNEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMVALDNE' in table 'rel_NotasFiscaisEntradaPagtos' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaPagtos.SUMVALDNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFDOCDNE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaPagtos.DIFDOCDNEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFDOCDNE' in table 'rel_NotasFiscaisEntradaPagtos' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaPagtos.DIFDOCDNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDOCDNENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntradaPagtos.CFIDOCDNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDOCDNENull()
            Me(Me.tablerel_NotasFiscaisEntradaPagtos.CFIDOCDNEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTVDNENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntradaPagtos.CFIDTVDNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTVDNENull()
            Me(Me.tablerel_NotasFiscaisEntradaPagtos.CFIDTVDNEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVALDNENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntradaPagtos.CFIVALDNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVALDNENull()
            Me(Me.tablerel_NotasFiscaisEntradaPagtos.CFIVALDNEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINOEDNENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntradaPagtos.CFINOEDNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINOEDNENull()
            Me(Me.tablerel_NotasFiscaisEntradaPagtos.CFINOEDNEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINLJDNENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntradaPagtos.CFINLJDNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINLJDNENull()
            Me(Me.tablerel_NotasFiscaisEntradaPagtos.CFINLJDNEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUMVALDNENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntradaPagtos.SUMVALDNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUMVALDNENull()
            Me(Me.tablerel_NotasFiscaisEntradaPagtos.SUMVALDNEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDIFDOCDNENull() As Boolean
            Return Me.IsNull(Me.tablerel_NotasFiscaisEntradaPagtos.DIFDOCDNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDIFDOCDNENull()
            Me(Me.tablerel_NotasFiscaisEntradaPagtos.DIFDOCDNEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_NotasFiscaisEntradaItensRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_NotasFiscaisEntradaItens As rel_NotasFiscaisEntradaItensDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_NotasFiscaisEntradaItens = CType(Me.Table,rel_NotasFiscaisEntradaItensDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINOEITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFINOEITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOEITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFINOEITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIQTDITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIQTDITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTDITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIQTDITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPROITS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIPROITSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPROITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIPROITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDESITS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDESITSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDESITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIEMBITS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIEMBITSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEMBITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIEMBITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPRCITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIPRCITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIPRCITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINOPITS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFINOPITSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOPITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFINOPITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIIPIITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIIPIITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIIPIITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIIPIITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIICMITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIICMITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIICMITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIICMITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDSCITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDSCITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSCITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDSCITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDS1ITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDS1ITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDS1ITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDS1ITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDS2ITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDS2ITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDS2ITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDS2ITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVSCITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIVSCITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVSCITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIVSCITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVS1ITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIVS1ITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVS1ITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIVS1ITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVS2ITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIVS2ITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVS2ITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIVS2ITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUMPRCITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.SUMPRCITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMPRCITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.SUMPRCITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTPRCITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.TOTPRCITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTPRCITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.TOTPRCITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUMTOTPRCITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.SUMTOTPRCITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMTOTPRCITS' in table 'rel_NotasFiscaisEntradaItens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.SUMTOTPRCITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINLJITS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFINLJITSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJITS' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFINLJITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDATNOE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDATNOEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDATNOE' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDATNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTCNOE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDTCNOEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTCNOE' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIDTCNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tip_Dat() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.Tip_DatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tip_Dat' in table 'rel_NotasFiscaisEntradaItens' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.Tip_DatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINOTNOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.CFINOTNOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOTNOE' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.CFINOTNOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SR_RECNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_NotasFiscaisEntradaItens.SR_RECNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SR_RECNO' in table 'rel_NotasFiscaisEntradaItens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_NotasFiscaisEntradaItens.SR_RECNOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
