Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ImpressaoCarneFinanciamentoRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_ImpressaoCarneFinanciamento As rel_ImpressaoCarneFinanciamentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDTVDUPNull()
            Me(Me.tablerel_ImpressaoCarneFinanciamento.CFIDTVDUPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_VenLitragemPorRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_VenLitragemPor As rel_VenLitragemPorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenLitragemPor = CType(Me.Table,rel_VenLitragemPorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFICLIPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFICLIPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFICLIPED' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIFANCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIFANCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIFANCLI' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIFANCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIESTCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIESTCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIESTCLI' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIESTCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFICIDCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFICIDCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFICIDCLI' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFICIDCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIPROITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIPROITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIPROITE' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIPROITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIDESLIS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIDESLISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIDESLIS' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIDESLISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIEMBLIS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIEMBLISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIEMBLIS' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIEMBLISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIGRPLIS() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIGRPLISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIGRPLIS' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIGRPLISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIDESGRP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIDESGRPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIDESGRP' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIDESGRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFICODMAQ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFICODMAQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFICODMAQ' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFICODMAQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFISOFMAQ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFISOFMAQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFISOFMAQ' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFISOFMAQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIREGCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIREGCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIREGCLI' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIREGCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIDESREG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIDESREGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIDESREG' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIDESREGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFIREPPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFIREPPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFIREPPED' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFIREPPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFINOMREP() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFINOMREPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFINOMREP' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFINOMREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R_CFILITCOV() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.R_CFILITCOVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_CFILITCOV' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.R_CFILITCOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTDCLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.QTDCLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTDCLI' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.QTDCLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTDVEN() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.QTDVENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTDVEN' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.QTDVENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LTRUNI() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.LTRUNIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LTRUNI' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.LTRUNIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLitragemPor.VALORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALOR' in table 'rel_VenLitragemPor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLitragemPor.VALORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFICLIPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFICLIPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFICLIPEDNull()
            Me(Me.tablerel_VenLitragemPor.R_CFICLIPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIFANCLINull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIFANCLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIFANCLINull()
            Me(Me.tablerel_VenLitragemPor.R_CFIFANCLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIESTCLINull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIESTCLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIESTCLINull()
            Me(Me.tablerel_VenLitragemPor.R_CFIESTCLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFICIDCLINull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFICIDCLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFICIDCLINull()
            Me(Me.tablerel_VenLitragemPor.R_CFICIDCLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIPROITENull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIPROITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIPROITENull()
            Me(Me.tablerel_VenLitragemPor.R_CFIPROITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIDESLISNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIDESLISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIDESLISNull()
            Me(Me.tablerel_VenLitragemPor.R_CFIDESLISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIEMBLISNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIEMBLISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIEMBLISNull()
            Me(Me.tablerel_VenLitragemPor.R_CFIEMBLISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIGRPLISNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIGRPLISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIGRPLISNull()
            Me(Me.tablerel_VenLitragemPor.R_CFIGRPLISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIDESGRPNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIDESGRPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIDESGRPNull()
            Me(Me.tablerel_VenLitragemPor.R_CFIDESGRPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFICODMAQNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFICODMAQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFICODMAQNull()
            Me(Me.tablerel_VenLitragemPor.R_CFICODMAQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFISOFMAQNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFISOFMAQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFISOFMAQNull()
            Me(Me.tablerel_VenLitragemPor.R_CFISOFMAQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIREGCLINull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIREGCLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIREGCLINull()
            Me(Me.tablerel_VenLitragemPor.R_CFIREGCLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIDESREGNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIDESREGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIDESREGNull()
            Me(Me.tablerel_VenLitragemPor.R_CFIDESREGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFIREPPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFIREPPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFIREPPEDNull()
            Me(Me.tablerel_VenLitragemPor.R_CFIREPPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFINOMREPNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFINOMREPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFINOMREPNull()
            Me(Me.tablerel_VenLitragemPor.R_CFINOMREPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR_CFILITCOVNull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.R_CFILITCOVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR_CFILITCOVNull()
            Me(Me.tablerel_VenLitragemPor.R_CFILITCOVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQTDCLINull() As Boolean
            Return Me.IsNull(Me.tablerel_VenLitragemPor.QTDCLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQTDCLINull()
            Me(Me.tablerel_VenLitragemPor.QTDCLIColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
