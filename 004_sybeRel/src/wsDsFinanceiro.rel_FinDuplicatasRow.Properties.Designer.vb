Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet

    Partial Public Class rel_FinDuplicatasRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFIACRDUP() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIACRDUPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIACRDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.CFIACRDUPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFIMATDUP() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIMATDUPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIMATDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.CFIMATDUPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFIJMCDUP() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIJMCDUPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIJMCDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.CFIJMCDUPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFIPORDUP() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIPORDUPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPORDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.CFIPORDUPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFIDSPDUP() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIDSPDUPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDSPDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.CFIDSPDUPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFIBANPOR() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIBANPORColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIBANPOR' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.CFIBANPORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property JUROSMULTA() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.JUROSMULTAColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JUROSMULTA' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.JUROSMULTAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DESCONTO() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.DESCONTOColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCONTO' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.DESCONTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SALDO() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.SALDOColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALDO' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.SALDOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property VLRLIQUIDO() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.VLRLIQUIDOColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLRLIQUIDO' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.VLRLIQUIDOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property prog() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.progColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROG' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.progColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property IMPCODDUP() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.IMPCODDUPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMPCODDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.IMPCODDUPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property TARIFA() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.TARIFAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIFA' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.TARIFAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFIFANLOJ() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIFANLOJColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIFANLOJ' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.CFIFANLOJColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFIREPDUP() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFIREPDUPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIREPDUP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.CFIREPDUPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFINOMREP() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFINOMREPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINOMREP' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.CFINOMREPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFITOTD05() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFITOTD05Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITOTD05' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.CFITOTD05Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFITOTD10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFITOTD10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITOTD10' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.CFITOTD10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFITOTD15() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFITOTD15Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITOTD15' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.CFITOTD15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFITOTD20() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFITOTD20Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITOTD20' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.CFITOTD20Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFITOTD25() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFITOTD25Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITOTD25' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.CFITOTD25Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFITOTD30() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFITOTD30Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITOTD30' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.CFITOTD30Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFITOTD60() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFITOTD60Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITOTD60' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.CFITOTD60Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CFITOTD90() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.CFITOTD90Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITOTD90' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablerel_FinDuplicatas.CFITOTD90Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DUPLICATA() As String
            Get
                Try
                    Return CType(Me(Me.tablerel_FinDuplicatas.DUPLICATAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUPLICATA' in table 'rel_FinDuplicatas' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablerel_FinDuplicatas.DUPLICATAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFIDTVDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFIDTVDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFIDTVDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFIDTVDUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFIFANDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFIFANDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFIFANDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFIFANDUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFICPLDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFICPLDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFICPLDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFICPLDUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFICODDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFICODDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFICODDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFICODDUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFINLJDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFINLJDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFINLJDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFINLJDUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFIDTEDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFIDTEDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFIDTEDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFIDTEDUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFIVALDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFIVALDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFIVALDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFIVALDUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFIATRDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFIATRDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFIATRDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFIATRDUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFINBADUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFINBADUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFINBADUPNull()
            Me(Me.tablerel_FinDuplicatas.CFINBADUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFIVMADUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFIVMADUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFIVMADUPNull()
            Me(Me.tablerel_FinDuplicatas.CFIVMADUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFIFINDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFIFINDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFIFINDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFIFINDUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFIDCADUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFIDCADUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFIDCADUPNull()
            Me(Me.tablerel_FinDuplicatas.CFIDCADUPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCFIDPPDUPNull() As Boolean
            Return Me.IsNull(Me.tablerel_FinDuplicatas.CFIDPPDUPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCFIDPPDUPNull()
            Me(Me.tablerel_FinDuplicatas.CFIDPPDUPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
