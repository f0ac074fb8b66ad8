Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinMovimentosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VENDAS_DEPOSITO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.VENDAS_DEPOSITOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDAS_DEPOSITO' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.VENDAS_DEPOSITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTAS_PAGAS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.CONTAS_PAGASColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTAS_PAGAS' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.CONTAS_PAGASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RETIRADAS_CAIXA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.RETIRADAS_CAIXAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RETIRADAS_CAIXA' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.RETIRADAS_CAIXAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALDO_FINAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentos.SALDO_FINALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALDO_FINAL' in table 'rel_FinMovimentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentos.SALDO_FINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDATANull()
            Me(Me.tablerel_FinMovimentos.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOLETOS_BANCONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.BOLETOS_BANCOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOLETOS_BANCONull()
            Me(Me.tablerel_FinMovimentos.BOLETOS_BANCOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOLETOS_DEPOSITONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.BOLETOS_DEPOSITOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOLETOS_DEPOSITONull()
            Me(Me.tablerel_FinMovimentos.BOLETOS_DEPOSITOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOLETOS_DINHEIRONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.BOLETOS_DINHEIROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOLETOS_DINHEIRONull()
            Me(Me.tablerel_FinMovimentos.BOLETOS_DINHEIROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOLETOS_PIXNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.BOLETOS_PIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOLETOS_PIXNull()
            Me(Me.tablerel_FinMovimentos.BOLETOS_PIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCHEQUES_DEPOSITADOSNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.CHEQUES_DEPOSITADOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCHEQUES_DEPOSITADOSNull()
            Me(Me.tablerel_FinMovimentos.CHEQUES_DEPOSITADOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARTOES_CREDITONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.CARTOES_CREDITOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARTOES_CREDITONull()
            Me(Me.tablerel_FinMovimentos.CARTOES_CREDITOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARTOES_DEBITONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.CARTOES_DEBITOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARTOES_DEBITONull()
            Me(Me.tablerel_FinMovimentos.CARTOES_DEBITOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVOUCHERNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.VOUCHERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVOUCHERNull()
            Me(Me.tablerel_FinMovimentos.VOUCHERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVENDAS_DINHEIRONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.VENDAS_DINHEIROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVENDAS_DINHEIRONull()
            Me(Me.tablerel_FinMovimentos.VENDAS_DINHEIROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVENDAS_PIXNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.VENDAS_PIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVENDAS_PIXNull()
            Me(Me.tablerel_FinMovimentos.VENDAS_PIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVENDAS_DEPOSITONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.VENDAS_DEPOSITOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVENDAS_DEPOSITONull()
            Me(Me.tablerel_FinMovimentos.VENDAS_DEPOSITOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCONTAS_PAGASNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.CONTAS_PAGASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCONTAS_PAGASNull()
            Me(Me.tablerel_FinMovimentos.CONTAS_PAGASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRETIRADAS_CAIXANull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.RETIRADAS_CAIXAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRETIRADAS_CAIXANull()
            Me(Me.tablerel_FinMovimentos.RETIRADAS_CAIXAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALDO_FINALNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentos.SALDO_FINALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALDO_FINALNull()
            Me(Me.tablerel_FinMovimentos.SALDO_FINALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_FinMovimentosTotaisRow
        Inherits Global.System.Data.DataRow
        
        Private tablerel_FinMovimentosTotais As rel_FinMovimentosTotaisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_FinMovimentosTotais = CType(Me.Table,rel_FinMovimentosTotaisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOLETOS_BANCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.BOLETOS_BANCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLETOS_BANCO' in table 'rel_FinMovimentosTotais' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.BOLETOS_BANCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOLETOS_DEPOSITO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.BOLETOS_DEPOSITOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLETOS_DEPOSITO' in table 'rel_FinMovimentosTotais' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.BOLETOS_DEPOSITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOLETOS_DINHEIRO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.BOLETOS_DINHEIROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLETOS_DINHEIRO' in table 'rel_FinMovimentosTotais' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.BOLETOS_DINHEIROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOLETOS_PIX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.BOLETOS_PIXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLETOS_PIX' in table 'rel_FinMovimentosTotais' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.BOLETOS_PIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CHEQUES_DEPOSITADOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.CHEQUES_DEPOSITADOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHEQUES_DEPOSITADOS' in table 'rel_FinMovimentosTotais' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.CHEQUES_DEPOSITADOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARTOES_CREDITO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.CARTOES_CREDITOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARTOES_CREDITO' in table 'rel_FinMovimentosTotais' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.CARTOES_CREDITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARTOES_DEBITO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.CARTOES_DEBITOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARTOES_DEBITO' in table 'rel_FinMovimentosTotais' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.CARTOES_DEBITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VOUCHER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.VOUCHERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOUCHER' in table 'rel_FinMovimentosTotais' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.VOUCHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VENDAS_DINHEIRO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.VENDAS_DINHEIROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDAS_DINHEIRO' in table 'rel_FinMovimentosTotais' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.VENDAS_DINHEIROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VENDAS_PIX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.VENDAS_PIXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDAS_PIX' in table 'rel_FinMovimentosTotais' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.VENDAS_PIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VENDAS_DEPOSITO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.VENDAS_DEPOSITOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDAS_DEPOSITO' in table 'rel_FinMovimentosTotais' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.VENDAS_DEPOSITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTAS_PAGAS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.CONTAS_PAGASColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTAS_PAGAS' in table 'rel_FinMovimentosTotais' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.CONTAS_PAGASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RETIRADAS_CAIXA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.RETIRADAS_CAIXAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RETIRADAS_CAIXA' in table 'rel_FinMovimentosTotais' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.RETIRADAS_CAIXAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALDO_FINAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerel_FinMovimentosTotais.SALDO_FINALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALDO_FINAL' in table 'rel_FinMovimentosTotais' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_FinMovimentosTotais.SALDO_FINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOLETOS_BANCONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.BOLETOS_BANCOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOLETOS_BANCONull()
            Me(Me.tablerel_FinMovimentosTotais.BOLETOS_BANCOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOLETOS_DEPOSITONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.BOLETOS_DEPOSITOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOLETOS_DEPOSITONull()
            Me(Me.tablerel_FinMovimentosTotais.BOLETOS_DEPOSITOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOLETOS_DINHEIRONull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.BOLETOS_DINHEIROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOLETOS_DINHEIRONull()
            Me(Me.tablerel_FinMovimentosTotais.BOLETOS_DINHEIROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOLETOS_PIXNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinMovimentosTotais.BOLETOS_PIXColumn)
        End Function
        
    End Class
    
End Class
