' Gives typed, per-column access to rows of two tables held in a DataSet subclass. The first row
' type pairs a null test with a null setter for each of its columns. The second row type exposes
' string properties that read and write columns through the base DataRow indexer. Each member
' reaches its column through a column object on the owning typed table, held in a table field on
' the row. In the second row type, the constructor fills that field by casting the parent table,
' so the row must come from that table before any member is used. Reading a DBNull column through
' a property raises StrongTypingException, so callers test for null first. Writes follow the
' normal DataRow rules on row state, change events and column constraints.
Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ComItensSugestaoCompraRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes DBNull.Value into CFISTAISG through the row indexer. Outside an edit, an
        ''' Unchanged row becomes Modified and the table's ColumnChanging and ColumnChanged events
        ''' fire. If the column has AllowDBNull set to False, the write fails with
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFISTAISGNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so DataRow.IsNull reports True
            ' for this column afterwards.
            Me(Me.tablerel_ComItensSugestaoCompra.CFISTAISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Delegates to DataRow.IsNull on the current version of CFIESTISG. It returns True only
        ''' when the stored value is DBNull, and a stored zero counts as a value. On a deleted row
        ''' the current version cannot be read, and DeletedRowInaccessibleException is thrown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIESTISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIESTISGColumn)
        End Function
        
        ''' <summary>
        ''' Clears CFIESTISG to DBNull. After this call, IsCFIESTISGNull returns True until a
        ''' non-null value is written again or the change is rolled back with RejectChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIESTISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIESTISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers check CFIMINISG before reading it, because a typed read of a DBNull cell
        ''' cannot produce a value of the column's type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIMINISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIMINISGColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CFIMINISG. Calling it twice leaves the column DBNull, and
        ''' IsCFIMINISGNull stays True. Between BeginEdit and EndEdit the write goes to the proposed
        ''' version, so IsCFIMINISGNull already sees it while the row's state changes only on
        ''' EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIMINISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIMINISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CFICOMISG. The column is found through the typed table's column property
        ''' rather than by name, so no string lookup happens on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICOMISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFICOMISGColumn)
        End Function
        
        ''' <summary>
        ''' Sets CFICOMISG to DBNull. On a Detached row, one created but not yet added to its table,
        ''' the value changes without any row-state tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICOMISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFICOMISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns whether CFICLGISG holds DBNull in the row's current version, using the base
        ''' DataRow.IsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFICLGISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFICLGISGColumn)
        End Function
        
        ''' <summary>
        ''' Clears CFICLGISG. Like every setter here, it writes through the DataRow indexer, so
        ''' column constraints and change events apply just as for any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFICLGISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFICLGISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks CFIPCTISG for DBNull. Example: a freshly added row whose column has no default
        ''' reads DBNull, so this returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIPCTISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIPCTISGColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to CFIPCTISG. AcceptChanges afterwards makes the null the original value,
        ''' while RejectChanges restores the previous value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIPCTISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIPCTISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CFIQTOISG, to be called before any typed read of that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIQTOISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIQTOISGColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into CFIQTOISG. When the row belongs to a table that enforces constraints, a
        ''' non-nullable column rejects the write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIQTOISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIQTOISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether CFIDVEISG is DBNull. Only the current version is examined, so a null in
        ''' the original version alone does not count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIDVEISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIDVEISGColumn)
        End Function
        
        ''' <summary>
        ''' Clears CFIDVEISG through the indexer. A DataView bound to the table that filters on this
        ''' column re-evaluates the row after the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIDVEISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIDVEISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CFIMVDISG. It delegates to DataRow.IsNull with the table's column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIMVDISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIMVDISGColumn)
        End Function
        
        ''' <summary>
        ''' Sets CFIMVDISG to DBNull. An Added row stays Added, because the state changes only for
        ''' Unchanged rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIMVDISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIMVDISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when CFIQTRISG holds DBNull and False for any stored value, including zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIQTRISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIQTRISGColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into CFIQTRISG. Any expression column that reads this column is recomputed
        ''' from the new null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIQTRISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIQTRISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks CFIMGSISG. Callers use it to tell a missing value apart from a real one before
        ''' reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIMGSISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIMGSISGColumn)
        End Function
        
        ''' <summary>
        ''' Clears CFIMGSISG to DBNull. If the column is part of a primary key or unique constraint
        ''' that forbids nulls, the write raises an exception instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIMGSISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIMGSISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CFINCOISG against the row's current data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFINCOISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFINCOISGColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CFINCOISG. After this call, IsCFINCOISGNull returns True for the same
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFINCOISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFINCOISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether CFIQACISG is DBNull by asking the base DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIQACISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIQACISGColumn)
        End Function
        
        ''' <summary>
        ''' Sets CFIQACISG to DBNull. Outside an edit the change is applied at once and raises the
        ''' table's column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIQACISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIQACISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CFIQATISG. A deleted row throws instead of answering, because its current
        ''' version no longer exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIQATISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIQATISGColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into CFIQATISG through the typed table's column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIQATISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIQATISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns whether CFIQSAISG currently holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIQSAISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIQSAISGColumn)
        End Function
        
        ''' <summary>
        ''' Clears CFIQSAISG. Example: an Unchanged row that held 5 here becomes Modified, with 5
        ''' kept as its original value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIQSAISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIQSAISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CFIQTVISG, delegating to DataRow.IsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFIQTVISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFIQTVISGColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into CFIQTVISG. AllowDBNull False on the column makes this throw
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFIQTVISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFIQTVISGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks CFILOJISG for DBNull in the current row version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFILOJISGNull() As Boolean
            Return Me.IsNull(Me.tablerel_ComItensSugestaoCompra.CFILOJISGColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into CFILOJISG, the last column in this row type that has a null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFILOJISGNull()
            Me(Me.tablerel_ComItensSugestaoCompra.CFILOJISGColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rel_ComSugestaoCompraRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Called only with a DataRowBuilder, which the owning table supplies when it creates a
        ''' row. Because the constructor is Friend, outside code cannot build rows directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed parent table so that every property can reach its column objects
            ' without casting again. The cast fails with InvalidCastException if the table is not
            ' a rel_ComSugestaoCompraDataTable.
            Me.tablerel_ComSugestaoCompra = CType(Me.Table,rel_ComSugestaoCompraDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes CFICODSGC as a String, using the typed table's column object as the
        ''' indexer key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICODSGC() As String
            Get
                Try 
                    ' With Option Strict Off, CType uses the VB runtime conversion, so a
                    ' non-string value is turned into its text, for example 42 reads as "42".
                    ' DBNull cannot be converted and raises InvalidCastException.
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFICODSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows the cast failure as StrongTypingException and keeps the original as
                    ' InnerException. Callers should test DataRow.IsNull for this column before
                    ' reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICODSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataColumn converts the assigned string to its own DataType. A value the
                ' column cannot hold, or a string longer than a set MaxLength, raises
                ' ArgumentException.
                Me(Me.tablerel_ComSugestaoCompra.CFICODSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to CFINLJSGC. The getter converts the stored value, and the setter writes
        ''' through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFINLJSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFINLJSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Reached when CFINLJSGC holds DBNull. The message names the column and table
                    ' so the failing read can be traced.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFINLJSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String property over CFIDATSGC. Reading a DBNull cell throws rather than returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDATSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIDATSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDATSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing marks an Unchanged row Modified and raises the table's column-change
                ' events.
                Me(Me.tablerel_ComSugestaoCompra.CFIDATSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed get and set for CFIDTPSGC, with the same DBNull-to-StrongTypingException handling
        ''' as the other properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTPSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIDTPSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTPSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIDTPSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes CFIPRISGC as a String. Example: if the cell holds DBNull, CType throws, the
        ''' Catch wraps the error, and the caller sees StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPRISGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIPRISGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRISGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIPRISGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access for CFIPRFSGC. Only InvalidCastException is caught, so other failures,
        ''' such as reading a deleted row, pass through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIPRFSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIPRFSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPRFSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIPRFSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Get and set for CFICLASGC through the cached typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFICLASGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFICLASGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICLASGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFICLASGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of CFIVFRSGC. The conversion happens on every read, and nothing is cached in
        ''' the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIVFRSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIVFRSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIVFRSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIVFRSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads CFIDIESGC as a String and stores assigned values back through the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDIESGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIDIESGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDIESGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIDIESGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed property for CFIDIPSGC. A DBNull value surfaces as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDIPSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIDIPSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDIPSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIDIPSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to CFIMODSGC. During an edit the setter writes the proposed version, which
        ''' the getter then returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIMODSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIMODSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIMODSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIMODSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Get and set for CFIDTBSGC, with conversion done by VB's CType on read and by the
        ''' column's DataType on write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDTBSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIDTBSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDTBSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIDTBSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes CFISTASGC as a String. Check DataRow.IsNull first when the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFISTASGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFISTASGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFISTASGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFISTASGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String property over CFILJISGC. The setter is subject to the column's constraints and
        ''' ReadOnly flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFILJISGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFILJISGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFILJISGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFILJISGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes CFILJFSGC. A read of DBNull is rethrown as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFILJFSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFILJFSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFILJFSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFILJFSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to CFIGRISGC through the column object cached on the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIGRISGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIGRISGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIGRISGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIGRISGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String get and set for CFIGRFSGC, following the same conversion and error path as the
        ''' other properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIGRFSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIGRFSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIGRFSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIGRFSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes CFIDIASGC. The getter wraps a failed cast of DBNull, and the setter writes the
        ''' value unchanged to the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDIASGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIDIASGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDIASGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIDIASGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String property for CFIDIBSGC. Reading while the cell is DBNull throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDIBSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIDIBSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDIBSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIDIBSGCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last typed property, for CFIDICSGC. Writes go through the DataRow indexer and so follow
        ''' its row-state and event rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFIDICSGC() As String
            Get
                Try 
                    Return CType(Me(Me.tablerel_ComSugestaoCompra.CFIDICSGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDICSGC' in table 'rel_ComSugestaoCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerel_ComSugestaoCompra.CFIDICSGCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
