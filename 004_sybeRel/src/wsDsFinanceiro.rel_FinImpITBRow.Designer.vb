Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinImpBORRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgenciaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBOR.AgenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgenciaNull()
            Me(Me.tablerel_FinImpBOR.AgenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBOR.ContaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContaNull()
            Me(Me.tablerel_FinImpBOR.ContaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICODBORNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBOR.CFICODBORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICODBORNull()
            Me(Me.tablerel_FinImpBOR.CFICODBORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPortadorNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBOR.PortadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPortadorNull()
            Me(Me.tablerel_FinImpBOR.PortadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpBOR.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tablerel_FinImpBOR.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rel_FinImpITBRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinImpITB As rel_FinImpITBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinImpITB = CType(Me.Table,rel_FinImpITBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDUPITB() As Long
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpITB.CFIDUPITBColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDUPITB' in table 'rel_FinImpITB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpITB.CFIDUPITBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINOMITB() As String
            Get
                If Me.IsCFINOMITBNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablerel_FinImpITB.CFINOMITBColumn),String)
                End If
            End Get
            Set
                Me(Me.tablerel_FinImpITB.CFINOMITBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Agencia() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpITB.AgenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agencia' in table 'rel_FinImpITB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpITB.AgenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Conta() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpITB.ContaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conta' in table 'rel_FinImpITB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpITB.ContaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTVITB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpITB.CFIDTVITBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTVITB' in table 'rel_FinImpITB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpITB.CFIDTVITBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVALITB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpITB.CFIVALITBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVALITB' in table 'rel_FinImpITB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpITB.CFIVALITBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICPFCHQ() As String
            Get
                If Me.IsCFICPFCHQNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablerel_FinImpITB.CFICPFCHQColumn),String)
                End If
            End Get
            Set
                Me(Me.tablerel_FinImpITB.CFICPFCHQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIBANCHQ() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpITB.CFIBANCHQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIBANCHQ' in table 'rel_FinImpITB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpITB.CFIBANCHQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDUPITBNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpITB.CFIDUPITBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDUPITBNull()
            Me(Me.tablerel_FinImpITB.CFIDUPITBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINOMITBNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpITB.CFINOMITBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINOMITBNull()
            Me(Me.tablerel_FinImpITB.CFINOMITBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgenciaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpITB.AgenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgenciaNull()
            Me(Me.tablerel_FinImpITB.AgenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpITB.ContaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContaNull()
            Me(Me.tablerel_FinImpITB.ContaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDTVITBNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpITB.CFIDTVITBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDTVITBNull()
            Me(Me.tablerel_FinImpITB.CFIDTVITBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIVALITBNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpITB.CFIVALITBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIVALITBNull()
            Me(Me.tablerel_FinImpITB.CFIVALITBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICPFCHQNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpITB.CFICPFCHQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICPFCHQNull()
            Me(Me.tablerel_FinImpITB.CFICPFCHQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIBANCHQNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpITB.CFIBANCHQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIBANCHQNull()
            Me(Me.tablerel_FinImpITB.CFIBANCHQColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rel_FinImpressaoDuplicataParametersRow
        Inherits Global.System.Data.DataRow

        Private tablerel_FinImpressaoDuplicataParameters As rel_FinImpressaoDuplicataParametersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinImpressaoDuplicataParameters = CType(Me.Table,rel_FinImpressaoDuplicataParametersDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cValor_porExtenso() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinImpressaoDuplicataParameters.cValor_porExtensoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cValor_porExtenso' in table 'rel_FinImpressaoDuplicataPara"& _ 
                            "meters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinImpressaoDuplicataParameters.cValor_porExtensoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscValor_porExtensoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinImpressaoDuplicataParameters.cValor_porExtensoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcValor_porExtensoNull()
            Me(Me.tablerel_FinImpressaoDuplicataParameters.cValor_porExtensoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rel_FinReciboParametersRow
        Inherits Global.System.Data.DataRow

        Private tablerel_FinReciboParameters As rel_FinReciboParametersDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinReciboParameters = CType(Me.Table,rel_FinReciboParametersDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Titulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinReciboParameters.TituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titulo' in table 'rel_FinReciboParameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinReciboParameters.TituloColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTituloNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinReciboParameters.TituloColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTituloNull()
            Me(Me.tablerel_FinReciboParameters.TituloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class rel_FinMovimentosRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinMovimentos As rel_FinMovimentosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinMovimentos = CType(Me.Table,rel_FinMovimentosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOLETOS_BANCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.BOLETOS_BANCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLETOS_BANCO' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.BOLETOS_BANCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOLETOS_DEPOSITO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.BOLETOS_DEPOSITOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLETOS_DEPOSITO' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.BOLETOS_DEPOSITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOLETOS_DINHEIRO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.BOLETOS_DINHEIROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLETOS_DINHEIRO' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.BOLETOS_DINHEIROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOLETOS_PIX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.BOLETOS_PIXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLETOS_PIX' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.BOLETOS_PIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CHEQUES_DEPOSITADOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.CHEQUES_DEPOSITADOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHEQUES_DEPOSITADOS' in table 'rel_FinMovimentos' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.CHEQUES_DEPOSITADOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARTOES_CREDITO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.CARTOES_CREDITOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARTOES_CREDITO' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.CARTOES_CREDITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARTOES_DEBITO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.CARTOES_DEBITOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARTOES_DEBITO' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.CARTOES_DEBITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VOUCHER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.VOUCHERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOUCHER' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.VOUCHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VENDAS_DINHEIRO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.VENDAS_DINHEIROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDAS_DINHEIRO' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.VENDAS_DINHEIROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VENDAS_PIX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.VENDAS_PIXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDAS_PIX' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.VENDAS_PIXColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
