Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinCNABretornoInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdRecebida() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.QtdRecebidaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtdRecebida' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.QtdRecebidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValRejeitada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.ValRejeitadaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValRejeitada' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.ValRejeitadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValSemCad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.ValSemCadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValSemCad' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.ValSemCadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValRecebida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.ValRecebidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValRecebida' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.ValRecebidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Portador() As String
            Get
                If Me.IsPortadorNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.PortadorColumn),String)
                End If
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.PortadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdConfirmada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.QtdConfirmadaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtdConfirmada' in table 'rel_FinCNABretornoInfo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.QtdConfirmadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValConfirmada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.ValConfirmadaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValConfirmada' in table 'rel_FinCNABretornoInfo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.ValConfirmadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdBaixada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.QtdBaixadaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtdBaixada' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.QtdBaixadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdDesconto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.QtdDescontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtdDesconto' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.QtdDescontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdOutras() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.QtdOutrasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtdOutras' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.QtdOutrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValBaixada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.ValBaixadaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValBaixada' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.ValBaixadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValDesconto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.ValDescontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValDesconto' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.ValDescontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValOutras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinCNABretornoInfo.ValOutrasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValOutras' in table 'rel_FinCNABretornoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinCNABretornoInfo.ValOutrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTituloNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.TituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTituloNull()
            Me(Me.tablerel_FinCNABretornoInfo.TituloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRecebidoProcessadoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.RecebidoProcessadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRecebidoProcessadoNull()
            Me(Me.tablerel_FinCNABretornoInfo.RecebidoProcessadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQtdRejeitadaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.QtdRejeitadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQtdRejeitadaNull()
            Me(Me.tablerel_FinCNABretornoInfo.QtdRejeitadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQtdSemCadNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.QtdSemCadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQtdSemCadNull()
            Me(Me.tablerel_FinCNABretornoInfo.QtdSemCadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQtdRecebidaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.QtdRecebidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQtdRecebidaNull()
            Me(Me.tablerel_FinCNABretornoInfo.QtdRecebidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValRejeitadaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.ValRejeitadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValRejeitadaNull()
            Me(Me.tablerel_FinCNABretornoInfo.ValRejeitadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValSemCadNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.ValSemCadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValSemCadNull()
            Me(Me.tablerel_FinCNABretornoInfo.ValSemCadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValRecebidaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.ValRecebidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValRecebidaNull()
            Me(Me.tablerel_FinCNABretornoInfo.ValRecebidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPortadorNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.PortadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPortadorNull()
            Me(Me.tablerel_FinCNABretornoInfo.PortadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQtdConfirmadaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.QtdConfirmadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQtdConfirmadaNull()
            Me(Me.tablerel_FinCNABretornoInfo.QtdConfirmadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValConfirmadaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.ValConfirmadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValConfirmadaNull()
            Me(Me.tablerel_FinCNABretornoInfo.ValConfirmadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQtdBaixadaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.QtdBaixadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQtdBaixadaNull()
            Me(Me.tablerel_FinCNABretornoInfo.QtdBaixadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQtdDescontoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.QtdDescontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQtdDescontoNull()
            Me(Me.tablerel_FinCNABretornoInfo.QtdDescontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQtdOutrasNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.QtdOutrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQtdOutrasNull()
            Me(Me.tablerel_FinCNABretornoInfo.QtdOutrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValBaixadaNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.ValBaixadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValBaixadaNull()
            Me(Me.tablerel_FinCNABretornoInfo.ValBaixadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValDescontoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.ValDescontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValDescontoNull()
            Me(Me.tablerel_FinCNABretornoInfo.ValDescontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValOutrasNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinCNABretornoInfo.ValOutrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValOutrasNull()
            Me(Me.tablerel_FinCNABretornoInfo.ValOutrasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_FinBoletoBancarioRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinBoletoBancario As rel_FinBoletoBancarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinBoletoBancario = CType(Me.Table,rel_FinBoletoBancarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.logoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logo' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodigoBancoDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.CodigoBancoDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoBancoDestinatario' in table 'rel_FinBoletoBancario'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.CodigoBancoDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LinhaDigitavel() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.LinhaDigitavelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinhaDigitavel' in table 'rel_FinBoletoBancario' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.LinhaDigitavelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalPagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.LocalPagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalPagamento' in table 'rel_FinBoletoBancario' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.LocalPagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Vencimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.VencimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vencimento' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.VencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cedente() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.CedenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cedente' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.CedenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgenciaCodigo() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.AgenciaCodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgenciaCodigo' in table 'rel_FinBoletoBancario' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.AgenciaCodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataDocumento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.DataDocumentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataDocumento' in table 'rel_FinBoletoBancario' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.DataDocumentoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
