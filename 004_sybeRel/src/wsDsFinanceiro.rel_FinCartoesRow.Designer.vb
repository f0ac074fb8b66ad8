Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ContasPagarRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGERTARIFANull()
            Me(Me.tablerel_ContasPagar.GERTARIFAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGERDESPESANull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.GERDESPESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGERDESPESANull()
            Me(Me.tablerel_ContasPagar.GERDESPESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTEPAGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.CFIDTEPAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTEPAGNull()
            Me(Me.tablerel_ContasPagar.CFIDTEPAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOD_FAN_FORNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.COD_FAN_FORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOD_FAN_FORNull()
            Me(Me.tablerel_ContasPagar.COD_FAN_FORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACR_DSCNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.ACR_DSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACR_DSCNull()
            Me(Me.tablerel_ContasPagar.ACR_DSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICDEPAGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.CFICDEPAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICDEPAGNull()
            Me(Me.tablerel_ContasPagar.CFICDEPAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDESDESNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.CFIDESDESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDESDESNull()
            Me(Me.tablerel_ContasPagar.CFIDESDESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOD_DES_DESNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.COD_DES_DESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOD_DES_DESNull()
            Me(Me.tablerel_ContasPagar.COD_DES_DESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIFANFORNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.CFIFANFORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIFANFORNull()
            Me(Me.tablerel_ContasPagar.CFIFANFORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICCTFORNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.CFICCTFORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICCTFORNull()
            Me(Me.tablerel_ContasPagar.CFICCTFORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCLASSIFICACAONull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.CLASSIFICACAOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCLASSIFICACAONull()
            Me(Me.tablerel_ContasPagar.CLASSIFICACAOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsORDER_DATANull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.ORDER_DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetORDER_DATANull()
            Me(Me.tablerel_ContasPagar.ORDER_DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECPAGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.RECPAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECPAGNull()
            Me(Me.tablerel_ContasPagar.RECPAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTOTRECPAGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.TOTRECPAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTOTRECPAGNull()
            Me(Me.tablerel_ContasPagar.TOTRECPAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICPLPAGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ContasPagar.CFICPLPAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICPLPAGNull()
            Me(Me.tablerel_ContasPagar.CFICPLPAGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_FinCartoesRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinCartoes As rel_FinCartoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinCartoes = CType(Me.Table,rel_FinCartoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODCCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFICODCCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFICODCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINUMCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFINUMCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINUMCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFINUMCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTECCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFIDTECCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTECCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFIDTECCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTPCCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFIDTPCCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTPCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFIDTPCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVLPCCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFIVLPCCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVLPCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFIVLPCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFITXPCCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFITXPCCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITXPCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFITXPCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTCCCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFIDTCCCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTCCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFIDTCCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFITXCCCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFITXCCCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITXCCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFITXCCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVLCCCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFIVLCCCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVLCCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFIVLCCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICACCCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFICACCCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICACCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFICACCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINACCCD() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFINACCCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINACCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFINACCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIFANLOJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFIFANLOJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFIFANLOJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFITIPCAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFITIPCARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITIPCAR' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFITIPCARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Compensar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CompensarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compensar' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CompensarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prog() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.progColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prog' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.progColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TXC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.TXCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXC' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.TXCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VLP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.VLPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLP' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.VLPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VLC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.VLCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLC' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.VLCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GERTARIFA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.GERTARIFAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERTARIFA' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.GERTARIFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GERVLCCCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.GERVLCCCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GERVLCCCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.GERVLCCCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TARIFA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.TARIFAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIFA' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.TARIFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIOCACCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFIOCACCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIOCACCD' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFIOCACCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDESOCA() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCartoes.CFIDESOCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESOCA' in table 'rel_FinCartoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCartoes.CFIDESOCAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
