' Stand-in for maxUtilitarios.Componentes.BancoDados.maxDataSet (the maker's framework): a cursor
' over table MX<alias>CFI (or over a query) with a current row; changes are written back by
' SR_RECNO on mxUnlock. A dataset made with an alias reads the table's columns on first need.
Imports Npgsql

Namespace maxUtilitarios.Componentes.BancoDados
    Public Class maxDataSet
        Implements IDisposable

        Public ReadOnly Property mxConn As maxConexao
        Public ReadOnly Property mxAlias As String = ""
        Public ReadOnly Property mxRetTable As DataTable
        Private _pos As Integer
        Private ReadOnly _ownConn As Boolean
        Private ReadOnly _changed As New List(Of String)
        Private _appending As Boolean
        Private ReadOnly _script As Boolean
        Private _curRow As DataRow

        Public Sub New(Optional oConn As maxConexao = Nothing, Optional eConn As eConnection = eConnection.Default, Optional cAlias As String = Nothing, Optional nX As Integer = 0, Optional lX As Boolean = False)
            If oConn Is Nothing Then
                oConn = New maxConexao(eConn, NameOf(maxDataSet))
                _ownConn = True
            End If
            mxConn = oConn
            mxRetTable = New DataTable
            _mxAlias = If(cAlias, "")
            _script = lX
        End Sub

        ''' <summary>The table written back to: MX&lt;alias&gt;CFI for a 3-letter alias.</summary>
        Public ReadOnly Property mxTableName As String
            Get
                Return maxConexao.TableName(mxAlias)
            End Get
        End Property

        ''' <summary>Opens table MX&lt;alias&gt;CFI with no current row.</summary>
        Public Sub mxOpen(cAlias As String)
            _mxAlias = cAlias
            Load($"SELECT * FROM {mxTableName} LIMIT 0", Nothing)
        End Sub

        ''' <summary>Loads the rows of cSql; their changes go back to MX&lt;alias&gt;CFI.</summary>
        Public Sub mxOpenQuery(cAlias As String, cSql As String)
            _mxAlias = cAlias
            Load(cSql, Nothing)
        End Sub

        Private Sub EnsureColumns()
            If mxRetTable.Columns.Count = 0 AndAlso mxAlias <> "" Then Load($"SELECT * FROM {mxTableName} LIMIT 0", Nothing)
        End Sub

        ''' <summary>A failure is recorded on the connection (so its transaction rolls back) and thrown on.</summary>
        Private Function Load(cSql As String, aValues As IList(Of Object)) As Boolean
            Dim dt As New DataTable
            Try
                Using cmd = mxConn.NewCommand(cSql)
                    If aValues IsNot Nothing Then
                        For i = 0 To aValues.Count - 1
                            ' Text goes untyped, as a literal would, so that PostgreSQL reads it as the column's type.
                            If TypeOf aValues(i) Is String Then
                                cmd.Parameters.Add(New NpgsqlParameter("p" & i, NpgsqlTypes.NpgsqlDbType.Unknown) With {.Value = aValues(i)})
                            Else
                                cmd.Parameters.AddWithValue("p" & i, If(aValues(i), DBNull.Value))
                            End If
                        Next
                    End If
                    Using da As New NpgsqlDataAdapter(cmd)
                        da.Fill(dt)
                    End Using
                End Using
            Catch ex As Exception
                mxConn.mxSetErro(ex)
                Throw
            End Try
            LoadTable(dt)
            Return dt.Rows.Count > 0
        End Function

        ''' <summary>Rows whose fields equal the values, in field order; the first becomes current.</summary>
        Public Function mxSeek(aFields As Object(), aValues As Object(), Optional lSoft As Boolean = False, Optional oX As Object = Nothing, Optional lY As Boolean = False, Optional oZ As Object = Nothing) As Boolean
            Dim aWhere = aFields.Select(Function(f, i) $"{f} = @p{i}")
            Return Load($"SELECT * FROM {mxTableName} WHERE {String.Join(" AND ", aWhere)} ORDER BY {String.Join(", ", aFields)}, SR_RECNO", aValues)
        End Function

        ''' <summary>Rows that meet the condition cWhere, in order cOrder.</summary>
        Public Function mxSeek(cWhere As String, Optional cOrder As String = Nothing) As Boolean
            Return Load($"SELECT * FROM {mxTableName} WHERE {cWhere} ORDER BY {If(String.IsNullOrWhiteSpace(cOrder), "SR_RECNO", cOrder)}", Nothing)
        End Function

        Public Function mxGoTo(nRecno As Object, Optional lX As Boolean = True) As Boolean
            Return Load($"SELECT * FROM {mxTableName} WHERE SR_RECNO = @p0", {CObj(CLng(nRecno))})
        End Function

        Public Function mxEof() As Boolean
            Return _pos >= mxRetTable.Rows.Count
        End Function

        Public Sub mxSkip(Optional nSkip As Integer = 1)
            _pos += nSkip
        End Sub

        Public Sub mxTop()
            _pos = 0
        End Sub

        Public Function mxRecCount() As Integer
            Return mxRetTable.Rows.Count
        End Function

        ''' <summary>The current row, or Nothing at the end.</summary>
        Public Function mxRetRow() As DataRow
            If _curRow IsNot Nothing Then Return _curRow
            Return If(mxEof(), Nothing, mxRetTable.Rows(_pos))
        End Function

        Public ReadOnly Property mxRecno As Long
            Get
                Dim row = mxRetRow()
                Return If(row Is Nothing OrElse IsDBNull(row("SR_RECNO")), 0, CLng(row("SR_RECNO")))
            End Get
        End Property

        ''' <summary>A field of the current row; at the end, the column's empty value.</summary>
        Public Function mxFieldValue(cField As String) As Object
            Dim row = mxRetRow()
            If row IsNot Nothing Then Return row(cField)
            EnsureColumns()
            Return Extensoes.maxDataBase.EmptyValue(mxRetTable.Columns(cField).DataType)
        End Function

        Default Public ReadOnly Property Item(cField As String) As Object
            Get
                Return mxFieldValue(cField)
            End Get
        End Property

        ''' <summary>Adds an empty row and makes it current; mxUnlock inserts it.</summary>
        Public Sub mxAppend()
            EnsureColumns()
            mxRetTable.Rows.Add(mxRetTable.NewRow())
            _pos = mxRetTable.Rows.Count - 1
            _changed.Clear()
            _appending = True
            _curRow = Nothing
        End Sub

        ''' <summary>Appends a row whose cField is the next code (highest plus one, between nMin and nMax).</summary>
        Public Sub AddCodigo(nX As Integer, cField As String, nMax As Decimal, nMin As Decimal, lX As Boolean, lY As Boolean, lZ As Boolean)
            Dim nCod As Decimal = codSequencia(cField)
            If nCod < nMin Then nCod = Math.Max(nMin, 1)
            If nCod > nMax Then Throw New InvalidOperationException($"{cField}: no code left below {nMax}")
            mxAppend()
            mxReplace(cField, nCod)
        End Sub

        Public Sub mxRecLock()
            _changed.Clear()
        End Sub

        Public Sub mxReplace(cField As String, xValue As Object, Optional lX As Boolean = False, Optional oX As Object = Nothing)
            Dim row = mxRetRow()
            Try
                row(cField) = If(xValue, DBNull.Value)
            Catch ex As Exception
                mxConn.mxSetErro(ex)
                Throw
            End Try
            If Not _changed.Contains(cField, StringComparer.OrdinalIgnoreCase) Then _changed.Add(cField)
        End Sub

        ''' <summary>Writes the changed fields of the current row: an INSERT after mxAppend, else an UPDATE by SR_RECNO.</summary>
        Public Function mxUnlock(Optional cX As String = "") As String
            Dim row = mxRetRow()
            If row Is Nothing Then Return ""
            Dim aFields = _changed.ToList()
            Dim cSql As String
            If _appending Then
                cSql = If(aFields.Count = 0, $"INSERT INTO {mxTableName} DEFAULT VALUES RETURNING *",
                          $"INSERT INTO {mxTableName} ({String.Join(", ", aFields)}) VALUES ({String.Join(", ", aFields.Select(Function(f, i) "@p" & i))}) RETURNING *")
            ElseIf aFields.Count > 0 Then
                cSql = $"UPDATE {mxTableName} SET {String.Join(", ", aFields.Select(Function(f, i) $"{f} = @p{i}"))} WHERE SR_RECNO = @recno RETURNING *"
            Else
                Return ""
            End If
            If _script Then Return Script(row, aFields)
            Try
                Using cmd = mxConn.NewCommand(cSql)
                    For i = 0 To aFields.Count - 1
                        cmd.Parameters.AddWithValue("p" & i, row(aFields(i)))
                    Next
                    If Not _appending Then cmd.Parameters.AddWithValue("recno", CLng(row("SR_RECNO")))
                    Using reader = cmd.ExecuteReader()
                        If reader.Read() Then
                            For i = 0 To reader.FieldCount - 1
                                If mxRetTable.Columns.Contains(reader.GetName(i)) Then row(reader.GetName(i)) = reader.GetValue(i)
                            Next
                        End If
                    End Using
                End Using
            Catch ex As Exception
                mxConn.mxSetErro(ex)
                Throw
            End Try
            row.AcceptChanges()
            _changed.Clear()
            _appending = False
            Return ""
        End Function

        ''' <summary>
        ''' A dataset made with lX (script mode, the replication's) writes nothing: mxUnlock hands back
        ''' the INSERT or UPDATE with the values written in.
        ''' </summary>
        Private Function Script(row As DataRow, aFields As List(Of String)) As String
            Dim aLit = aFields.Select(Function(f) If(TypeOf row(f) Is Byte(), "'\x" & BitConverter.ToString(DirectCast(row(f), Byte())).Replace("-", "") & "'", maxSql.Literal(row(f)))).ToList
            Dim cSql As String = If(_appending,
                $"INSERT INTO {mxTableName} ({String.Join(", ", aFields)}) VALUES ({String.Join(", ", aLit)})",
                $"UPDATE {mxTableName} SET {String.Join(", ", aFields.Select(Function(f, i) $"{f} = {aLit(i)}"))} WHERE SR_RECNO = {maxSql.Literal(If(row.Table.Columns.Contains("SR_RECNO"), row("SR_RECNO"), Nothing))}")
            row.AcceptChanges()
            _changed.Clear()
            _appending = False
            Return cSql
        End Function

        Public Property mxGrava_ESTLIS As Boolean

        Public ReadOnly Property mxConexao As maxConexao
            Get
                Return mxConn
            End Get
        End Property

        ''' <summary>Makes oRow (e.g. a new row not yet in the table) the current row.</summary>
        Public Sub setRow(oRow As DataRow)
            _curRow = oRow
            _changed.Clear()
        End Sub

        ''' <summary>
        ''' Copies every field of oRow (but those in aSkip) into the current row, or into a new one
        ''' with lAppend; a field this table lacks throws System.Data's "column does not belong to
        ''' table" error naming it.
        ''' </summary>
        Public Sub Repl_Field(oRow As DataRow, Optional lAppend As Boolean = False, Optional oX As Object = Nothing, Optional aSkip As List(Of String) = Nothing)
            mxRetTable.TableName = mxTableName
            If lAppend Then mxAppend()
            For Each oCol As DataColumn In oRow.Table.Columns
                If aSkip IsNot Nothing AndAlso aSkip.Contains(oCol.ColumnName, StringComparer.OrdinalIgnoreCase) Then Continue For
                mxReplace(oCol.ColumnName.ToUpper, oRow(oCol))
            Next
        End Sub

        ''' <summary>The next code of field cField: the highest plus one.</summary>
        Public Function codSequencia(cField As String, Optional nMax As Decimal = 0, Optional lX As Boolean = False) As Long
            Return CLng(mxConn.ExecScalar($"SELECT COALESCE(MAX({cField}), 0) + 1 FROM {mxTableName}"))
        End Function

        ''' <summary>Locks the current row, sets one field and writes it.</summary>
        Public Sub mxLockReplace(cRotina As String, cField As String, xValue As Object, Optional lUnlock As Boolean = True)
            mxRecLock()
            mxReplace(cField, xValue)
            If lUnlock Then mxUnlock()
        End Sub

        ''' <summary>Takes the rows of tb (e.g. rows not yet written) as its own, the first current.</summary>
        Public Sub LoadTable(tb As DataTable, Optional lX As Boolean = False)
            _mxRetTable = tb
            _pos = 0
            _changed.Clear()
            _appending = False
            _curRow = Nothing
        End Sub

        Public Sub mxClose()
            mxRetTable.Clear()
            _pos = 0
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _ownConn Then mxConn.Dispose()
        End Sub
    End Class
End Namespace
