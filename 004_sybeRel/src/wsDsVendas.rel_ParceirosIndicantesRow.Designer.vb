Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ParceirosIndicantesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDTEPED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIDTEPEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEPED' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIDTEPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICODPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFICODPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODPED' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFICODPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINLJPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFINLJPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJPED' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFINLJPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFISTAPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFISTAPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTAPED' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFISTAPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICLIPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFICLIPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICLIPED' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIFANPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANPED' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIFANPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICOMPIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFICOMPINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICOMPIN' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFICOMPINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICPFPIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFICPFPINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICPFPIN' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFICPFPINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIFANPIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIFANPINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANPIN' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIFANPINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIREPPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIREPPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIREPPED' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIREPPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPROITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIPROITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPROITENull()
            Me(Me.tablerel_ParceirosIndicantes.CFIPROITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDESITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIDESITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDESITENull()
            Me(Me.tablerel_ParceirosIndicantes.CFIDESITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIEMBITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIEMBITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIEMBITENull()
            Me(Me.tablerel_ParceirosIndicantes.CFIEMBITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIQTDITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIQTDITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIQTDITENull()
            Me(Me.tablerel_ParceirosIndicantes.CFIQTDITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPRCITENull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIPRCITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPRCITENull()
            Me(Me.tablerel_ParceirosIndicantes.CFIPRCITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOTALNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOTALNull()
            Me(Me.tablerel_ParceirosIndicantes.TOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVALORCOMISSAONull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.VALORCOMISSAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVALORCOMISSAONull()
            Me(Me.tablerel_ParceirosIndicantes.VALORCOMISSAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDTEPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIDTEPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDTEPEDNull()
            Me(Me.tablerel_ParceirosIndicantes.CFIDTEPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICODPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFICODPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICODPEDNull()
            Me(Me.tablerel_ParceirosIndicantes.CFICODPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFINLJPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFINLJPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFINLJPEDNull()
            Me(Me.tablerel_ParceirosIndicantes.CFINLJPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFANLOJNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIFANLOJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIFANLOJNull()
            Me(Me.tablerel_ParceirosIndicantes.CFIFANLOJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFISTAPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFISTAPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFISTAPEDNull()
            Me(Me.tablerel_ParceirosIndicantes.CFISTAPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICLIPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFICLIPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICLIPEDNull()
            Me(Me.tablerel_ParceirosIndicantes.CFICLIPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFANPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIFANPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIFANPEDNull()
            Me(Me.tablerel_ParceirosIndicantes.CFIFANPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICOMPINNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFICOMPINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICOMPINNull()
            Me(Me.tablerel_ParceirosIndicantes.CFICOMPINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFICPFPINNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFICPFPINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFICPFPINNull()
            Me(Me.tablerel_ParceirosIndicantes.CFICPFPINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFANPINNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIFANPINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIFANPINNull()
            Me(Me.tablerel_ParceirosIndicantes.CFIFANPINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIREPPEDNull() As Boolean
            Return Me.IsNull(Me.tablerel_ParceirosIndicantes.CFIREPPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIREPPEDNull()
            Me(Me.tablerel_ParceirosIndicantes.CFIREPPEDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_VenLotesVencimentosRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_VenLotesVencimentos As rel_VenLotesVencimentosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenLotesVencimentos = CType(Me.Table,rel_VenLotesVencimentosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDTEPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLotesVencimentos.CFIDTEPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTEPED' in table 'rel_VenLotesVencimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLotesVencimentos.CFIDTEPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICODPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLotesVencimentos.CFICODPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODPED' in table 'rel_VenLotesVencimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLotesVencimentos.CFICODPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINLJPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLotesVencimentos.CFINLJPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJPED' in table 'rel_VenLotesVencimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLotesVencimentos.CFINLJPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICLIPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLotesVencimentos.CFICLIPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICLIPED' in table 'rel_VenLotesVencimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLotesVencimentos.CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINCLPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLotesVencimentos.CFINCLPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINCLPED' in table 'rel_VenLotesVencimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLotesVencimentos.CFINCLPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPROITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLotesVencimentos.CFIPROITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPROITE' in table 'rel_VenLotesVencimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLotesVencimentos.CFIPROITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLotesVencimentos.CFIDESITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESITE' in table 'rel_VenLotesVencimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLotesVencimentos.CFIDESITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIEMBITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_VenLotesVencimentos.CFIEMBITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEMBITE' in table 'rel_VenLotesVencimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_VenLotesVencimentos.CFIEMBITEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
