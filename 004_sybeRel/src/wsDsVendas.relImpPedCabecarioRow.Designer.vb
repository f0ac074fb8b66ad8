Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class relImpPedCabecarioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerelImpPedCabecario As relImpPedCabecarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lValidade() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCabecario.lValidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lValidade' in table 'relImpPedCabecario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCabecario.lValidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lObs1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCabecario.lObs1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lObs1' in table 'relImpPedCabecario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCabecario.lObs1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodigoBarrasPedido() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCabecario.CodigoBarrasPedidoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoBarrasPedido' in table 'relImpPedCabecario' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCabecario.CodigoBarrasPedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cTituloRelacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCabecario.cTituloRelacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cTituloRelacao' in table 'relImpPedCabecario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCabecario.cTituloRelacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cLinkPagueMax() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCabecario.cLinkPagueMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cLinkPagueMax' in table 'relImpPedCabecario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCabecario.cLinkPagueMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lObs2() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCabecario.lObs2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lObs2' in table 'relImpPedCabecario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCabecario.lObs2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cNomeRetira() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCabecario.cNomeRetiraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cNomeRetira' in table 'relImpPedCabecario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCabecario.cNomeRetiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslTituloNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lTituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlTituloNull()
            Me(Me.tablerelImpPedCabecario.lTituloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslStatusNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlStatusNull()
            Me(Me.tablerelImpPedCabecario.lStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslReservaNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lReservaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlReservaNull()
            Me(Me.tablerelImpPedCabecario.lReservaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslDataNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlDataNull()
            Me(Me.tablerelImpPedCabecario.lDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslHoraNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lHoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlHoraNull()
            Me(Me.tablerelImpPedCabecario.lHoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslContatoNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lContatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlContatoNull()
            Me(Me.tablerelImpPedCabecario.lContatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslEmailNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlEmailNull()
            Me(Me.tablerelImpPedCabecario.lEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslEntregaNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lEntregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlEntregaNull()
            Me(Me.tablerelImpPedCabecario.lEntregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslValidadeNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lValidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlValidadeNull()
            Me(Me.tablerelImpPedCabecario.lValidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslObs1Null() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lObs1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlObs1Null()
            Me(Me.tablerelImpPedCabecario.lObs1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodigoBarrasPedidoNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.CodigoBarrasPedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodigoBarrasPedidoNull()
            Me(Me.tablerelImpPedCabecario.CodigoBarrasPedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscTituloRelacaoNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.cTituloRelacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcTituloRelacaoNull()
            Me(Me.tablerelImpPedCabecario.cTituloRelacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscLinkPagueMaxNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.cLinkPagueMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcLinkPagueMaxNull()
            Me(Me.tablerelImpPedCabecario.cLinkPagueMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslObs2Null() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.lObs2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlObs2Null()
            Me(Me.tablerelImpPedCabecario.lObs2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscNomeRetiraNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPedCabecario.cNomeRetiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcNomeRetiraNull()
            Me(Me.tablerelImpPedCabecario.cNomeRetiraColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class relImpPedClienteRow
        Inherits Global.System.Data.DataRow
        
        Private tablerelImpPedCliente As relImpPedClienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerelImpPedCliente = CType(Me.Table,relImpPedClienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliente' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliNome() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliNome' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliEndereco() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliEnderecoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliEndereco' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliEnderecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliBairro() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliBairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliBairro' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliBairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliCidade() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliCidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliCidade' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliCidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliEstado() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliEstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliEstado' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliEstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliCep() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliCepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliCep' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliCepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliFone() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliFoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliFone' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliFoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliFax() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliFax' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliCgc() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliCgcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliCgc' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliCgcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliIne() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliIneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliIne' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliIneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliPessoa() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliPessoaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliPessoa' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliPessoaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliNomeEndereco() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliNomeEnderecoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliNomeEndereco' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliNomeEnderecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliPlaca() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliPlacaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliPlaca' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliPlacaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lCliVeiculo() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.lCliVeiculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lCliVeiculo' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.lCliVeiculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rg() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.RgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rg' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.RgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cCliDadosCompletos() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPedCliente.cCliDadosCompletosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cCliDadosCompletos' in table 'relImpPedCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPedCliente.cCliDadosCompletosColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
