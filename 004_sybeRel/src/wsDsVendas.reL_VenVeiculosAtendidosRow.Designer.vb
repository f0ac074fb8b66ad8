Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class reL_VenVeiculosAtendidosRow
        Inherits Global.System.Data.DataRow
        
        Private tablereL_VenVeiculosAtendidos As reL_VenVeiculosAtendidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIVALPED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_CFIVALPEDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIVALPED' in table 'rel_VenVeiculosAtendidos' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_CFIVALPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFICLIPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_CFICLIPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFICLIPED' in table 'rel_VenVeiculosAtendidos' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_CFICLIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIPLCPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_CFIPLCPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIPLCPED' in table 'rel_VenVeiculosAtendidos' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_CFIPLCPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_VEIPED() As String
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_VEIPEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_VEIPED' in table 'rel_VenVeiculosAtendidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_VEIPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIPROITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_CFIPROITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIPROITE' in table 'rel_VenVeiculosAtendidos' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_CFIPROITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIDESITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_CFIDESITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIDESITE' in table 'rel_VenVeiculosAtendidos' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_CFIDESITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIEMBITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_CFIEMBITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIEMBITE' in table 'rel_VenVeiculosAtendidos' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_CFIEMBITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIQTDITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_CFIQTDITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIQTDITE' in table 'rel_VenVeiculosAtendidos' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_CFIQTDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIPRCITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_CFIPRCITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIPRCITE' in table 'rel_VenVeiculosAtendidos' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_CFIPRCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_TOTITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_TOTITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_TOTITE' in table 'rel_VenVeiculosAtendidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_TOTITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_ACRITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_ACRITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_ACRITE' in table 'rel_VenVeiculosAtendidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_ACRITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_CFIRDSITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_CFIRDSITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_CFIRDSITE' in table 'rel_VenVeiculosAtendidos' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_CFIRDSITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property V_LIQITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereL_VenVeiculosAtendidos.V_LIQITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'V_LIQITE' in table 'rel_VenVeiculosAtendidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereL_VenVeiculosAtendidos.V_LIQITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFICODPEDNull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFICODPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFICODPEDNull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFICODPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIDTEPEDNull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIDTEPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIDTEPEDNull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIDTEPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIHORPEDNull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIHORPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIHORPEDNull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIHORPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIVALPEDNull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIVALPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIVALPEDNull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIVALPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFICLIPEDNull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFICLIPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFICLIPEDNull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFICLIPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIPLCPEDNull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIPLCPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIPLCPEDNull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIPLCPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_VEIPEDNull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_VEIPEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_VEIPEDNull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_VEIPEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIPROITENull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIPROITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIPROITENull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIPROITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIDESITENull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIDESITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIDESITENull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIDESITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIEMBITENull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIEMBITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIEMBITENull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIEMBITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIQTDITENull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIQTDITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIQTDITENull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIQTDITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIPRCITENull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIPRCITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIPRCITENull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIPRCITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_TOTITENull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_TOTITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_TOTITENull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_TOTITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_ACRITENull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_ACRITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_ACRITENull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_ACRITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_CFIRDSITENull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_CFIRDSITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_CFIRDSITENull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_CFIRDSITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsV_LIQITENull() As Boolean
            Return Me.IsNull(Me.tablereL_VenVeiculosAtendidos.V_LIQITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetV_LIQITENull()
            Me(Me.tablereL_VenVeiculosAtendidos.V_LIQITEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_ParceirosIndicantesRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_ParceirosIndicantes As rel_ParceirosIndicantesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_ParceirosIndicantes = CType(Me.Table,rel_ParceirosIndicantesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPROITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIPROITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPROITE' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIPROITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIDESITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESITE' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIDESITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIEMBITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIEMBITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIEMBITE' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIEMBITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIQTDITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIQTDITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQTDITE' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIQTDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPRCITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.CFIPRCITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRCITE' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.CFIPRCITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOTAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.TOTALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL' in table 'rel_ParceirosIndicantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALORCOMISSAO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_ParceirosIndicantes.VALORCOMISSAOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALORCOMISSAO' in table 'rel_ParceirosIndicantes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ParceirosIndicantes.VALORCOMISSAOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
