Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinBoletoBancarioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.NumeroDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDocumento' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.NumeroDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EspecieDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.EspecieDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EspecieDocumento' in table 'rel_FinBoletoBancario' is DBNull" &
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.EspecieDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Aceite() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.AceiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aceite' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.AceiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataProcessamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.DataProcessamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataProcessamento' in table 'rel_FinBoletoBancario' is DBNu"&
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.DataProcessamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NossoNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.NossoNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NossoNumero' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.NossoNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsoBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.UsoBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsoBanco' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.UsoBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Carteira() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.CarteiraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carteira' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.CarteiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Especie() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.EspecieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Especie' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.EspecieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantidade() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.QuantidadeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantidade' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.QuantidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.ValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.ValorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorDocumento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.ValorDocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValorDocumento' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.ValorDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Desconto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.DescontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desconto' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.DescontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Abatimento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.AbatimentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abatimento' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.AbatimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JurosMulta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.JurosMultaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JurosMulta' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.JurosMultaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valorCobrado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.valorCobradoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorCobrado' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.valorCobradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pagador() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.pagadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pagador' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.pagadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sacadorAvalista() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.sacadorAvalistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sacadorAvalista' in table 'rel_FinBoletoBancario' is DBNull."&
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.sacadorAvalistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cpfCnpjPagador() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.cpfCnpjPagadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpfCnpjPagador' in table 'rel_FinBoletoBancario' is DBNull."&
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.cpfCnpjPagadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigoBaixa() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.codigoBaixaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoBaixa' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.codigoBaixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigoBarras() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.codigoBarrasColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoBarras' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.codigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property outrosAcrescimos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.outrosAcrescimosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outrosAcrescimos' in table 'rel_FinBoletoBancario' is DBNul"&
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.outrosAcrescimosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cpfCnpjBeneficiario() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.cpfCnpjBeneficiarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpfCnpjBeneficiario' in table 'rel_FinBoletoBancario' is DBN"&
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.cpfCnpjBeneficiarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property enderecoBenefAvalista() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.enderecoBenefAvalistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enderecoBenefAvalista' in table 'rel_FinBoletoBancario' is DB"&
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.enderecoBenefAvalistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property instrucao1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.instrucao1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'instrucao1' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.instrucao1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Instrucao2e3() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.Instrucao2e3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instrucao2e3' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.Instrucao2e3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Instrucao4e5() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.Instrucao4e5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instrucao4e5' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.Instrucao4e5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Instrucao6e7() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.Instrucao6e7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instrucao6e7' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.Instrucao6e7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Instrucao8e9() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.Instrucao8e9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instrucao8e9' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.Instrucao8e9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InfoBanco1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.InfoBanco1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InfoBanco1' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.InfoBanco1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QrCode() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinBoletoBancario.QrCodeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QrCode' in table 'rel_FinBoletoBancario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinBoletoBancario.QrCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IslogoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinBoletoBancario.logoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetlogoNull()
            Me(Me.tablerel_FinBoletoBancario.logoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCodigoBancoDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinBoletoBancario.CodigoBancoDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCodigoBancoDestinatarioNull()
            Me(Me.tablerel_FinBoletoBancario.CodigoBancoDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLinhaDigitavelNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinBoletoBancario.LinhaDigitavelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLinhaDigitavelNull()
            Me(Me.tablerel_FinBoletoBancario.LinhaDigitavelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsLocalPagamentoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinBoletoBancario.LocalPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetLocalPagamentoNull()
            Me(Me.tablerel_FinBoletoBancario.LocalPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsVencimentoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinBoletoBancario.VencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetVencimentoNull()
            Me(Me.tablerel_FinBoletoBancario.VencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCedenteNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinBoletoBancario.CedenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCedenteNull()
            Me(Me.tablerel_FinBoletoBancario.CedenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAgenciaCodigoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinBoletoBancario.AgenciaCodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAgenciaCodigoNull()
            Me(Me.tablerel_FinBoletoBancario.AgenciaCodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDataDocumentoNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinBoletoBancario.DataDocumentoColumn)
        End Function
        
    End Class
    
End Class
