' Stand-in for maxUtilitarios.Componentes.BancoDados.maxConexao (the maker's framework): one
' PostgreSQL connection through Npgsql, with its error state and one named transaction.
Imports Npgsql

Namespace maxUtilitarios.Componentes.BancoDados
    Public Class maxConexao
        Implements IDisposable

        Public Enum eSendError
            NoSend
            sdMsg
            sendEmail
            mxLog
            All
        End Enum

        Public Property mxSendError As eSendError = eSendError.mxLog
        Public Property mxErro As Boolean
        Public Property mxErroMsg As String = ""
        Public Property mxTransMode As Boolean = True
        Public Property mxSqlConn As Devart.Data.PostgreSql.PgSqlConnection

        Private _trans As NpgsqlTransaction
        Private _transDepth As Integer

        Public Sub New(Optional eConn As eConnection = eConnection.Default, Optional cNome As String = "", Optional oOwner As Object = Nothing, Optional lOpen As Boolean = False)
            mxSqlConn = New Devart.Data.PostgreSql.PgSqlConnection(maxConexaoParametros.ForConnection(eConn).ConnectionString())
            If lOpen Then mxOpen()
        End Sub

        Public ReadOnly Property mxIsConnected As Boolean
            Get
                Return mxSqlConn IsNot Nothing AndAlso mxSqlConn.State = ConnectionState.Open
            End Get
        End Property

        Public Function mxOpen() As Boolean
            If Not mxIsConnected Then mxSqlConn.Open()
            Return True
        End Function

        Public Sub mxClose()
            If _trans IsNot Nothing Then
                _trans.Rollback()
                _trans = Nothing
                _transDepth = 0
            End If
            If mxSqlConn IsNot Nothing Then mxSqlConn.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            mxClose()
            _IsDisposed = True
        End Sub

        Public ReadOnly Property IsDisposed As Boolean

        ''' <summary>Names the fields of a table that a transaction changes; the stand-in's replication sends whole rows.</summary>
        Public Sub sndFOnly(cAlias As String, aFields As String(), Optional lX As Boolean = False)
        End Sub

        ''' <summary>
        ''' Creates the replication triggers of this database: every change of a table MX...CFI with
        ''' an ID column (but the queue itself) is queued in MXRPLCFI (table, ID, operation I/U/D),
        ''' except changes made by the replication's own user maxrpl.
        ''' </summary>
        Public Sub CriaTriggers()
            ExecuteSQL("CREATE OR REPLACE FUNCTION fn_mxrplcfi() RETURNS trigger AS $$ BEGIN " &
                       "IF current_user = 'maxrpl' THEN RETURN NULL; END IF; " &
                       "INSERT INTO MXRPLCFI (CFITABRPL, CFIKEYRPL, CFIOPERPL, CFISTARPL) VALUES (UPPER(TG_TABLE_NAME), " &
                       "CASE WHEN TG_OP = 'DELETE' THEN OLD.ID ELSE NEW.ID END, LEFT(TG_OP, 1), ''); RETURN NULL; END $$ LANGUAGE plpgsql")
            Dim dt As DataTable = Nothing
            ExecuteSQL("SELECT table_name FROM information_schema.columns WHERE table_schema = 'public' AND column_name = 'id' " &
                       "AND table_name LIKE 'mx%cfi' AND table_name <> 'mxrplcfi'", dt)
            For Each oRow As DataRow In dt.Rows
                ExecuteSQL(String.Format("DROP TRIGGER IF EXISTS tg_mxrplcfi ON {0}; CREATE TRIGGER tg_mxrplcfi AFTER INSERT OR UPDATE OR DELETE ON {0} FOR EACH ROW EXECUTE FUNCTION fn_mxrplcfi()", oRow(0)))
            Next
        End Sub

        ''' <summary>Records a failure: the transaction in course will be rolled back.</summary>
        Public Sub mxSetErro(ex As Exception)
            mxErro = True
            mxErroMsg = ex.Message
            If mxSendError <> eSendError.NoSend Then maxLog.mxErrorLog(ex)
        End Sub

        ''' <summary>A command on this connection, inside the transaction in course.</summary>
        Public Function NewCommand(cSql As String, Optional nTimeout As Integer = 0) As NpgsqlCommand
            mxOpen()
            Dim cmd As New NpgsqlCommand(cSql, mxSqlConn.Inner, _trans)
            If nTimeout > 0 Then cmd.CommandTimeout = nTimeout
            Return cmd
        End Function

        Public Function ExecuteSQL(cSql As String) As Boolean
            Dim cErr As String = ""
            Return ExecuteSQL(cSql, cErr)
        End Function

        Public Function ExecuteSQL(cSql As String, ByRef cErr As String, Optional nTimeout As Integer = 0) As Boolean
            Try
                Using cmd = NewCommand(cSql, nTimeout)
                    cmd.ExecuteNonQuery()
                End Using
                cErr = ""
                Return True
            Catch ex As Exception
                cErr = ex.Message
                mxSetErro(ex)
                Return False
            End Try
        End Function

        Public Function ExecuteSQL(cSql As String, ByRef dt As DataTable, Optional nTimeout As Integer = 0) As Boolean
            Try
                dt = New DataTable
                Using cmd = NewCommand(cSql, nTimeout), da As New NpgsqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
                Return True
            Catch ex As Exception
                mxSetErro(ex)
                Return False
            End Try
        End Function

        ''' <summary>The first row of the result, or Nothing.</summary>
        Public Function ExecuteSQL(cSql As String, ByRef dr As DataRow, Optional nTimeout As Integer = 0) As Boolean
            Dim dt As DataTable = Nothing
            Dim lOk = ExecuteSQL(cSql, dt, nTimeout)
            dr = If(lOk AndAlso dt.Rows.Count > 0, dt.Rows(0), Nothing)
            Return lOk
        End Function

        Public Function ExecScalar(cSql As String) As Object
            Using cmd = NewCommand(cSql)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' One field of the first row that meets cWhere. A 3-letter alias means table MX&lt;alias&gt;CFI;
        ''' anything longer is a table name. Gives xDefault when no row is found.
        ''' </summary>
        Public Function mxGetField(cAlias As String, cField As String, cWhere As String, Optional xDefault As Object = Nothing, Optional oX As Object = Nothing) As Object
            Dim dr As DataRow = Nothing
            Dim cSql = $"SELECT {cField} FROM {TableName(cAlias)}" & If(String.IsNullOrWhiteSpace(cWhere), "", " WHERE " & cWhere)
            If Not cSql.ToUpper.Contains(" LIMIT ") Then cSql &= " LIMIT 1"
            If ExecuteSQL(cSql, dr) AndAlso dr IsNot Nothing AndAlso Not IsDBNull(dr(0)) Then Return dr(0)
            Return xDefault
        End Function

        Public Shared Function TableName(cAlias As String) As String
            Return If(cAlias.Trim.Length = 3, $"MX{cAlias.Trim}CFI", cAlias)
        End Function

        ''' <summary>Starts the named transaction; an inner one joins the one in course.</summary>
        Public Sub mxBeginTrans(cNome As String, aAlias As String(), Optional oX As Object = Nothing, Optional lX As Boolean = False, Optional lY As Boolean = True, Optional nTimeout As Integer = 0)
            mxOpen()
            If _transDepth = 0 Then
                mxErro = False
                mxErroMsg = ""
                _trans = mxSqlConn.BeginTransaction()
            End If
            _transDepth += 1
        End Sub

        ''' <summary>Ends the named transaction: commits unless an error was recorded or lRollback is set.</summary>
        Public Sub mxEndTrans(cNome As String, Optional lRollback As Boolean = False, Optional nX As Integer = 0)
            If _transDepth = 0 Then Return
            _transDepth -= 1
            If lRollback Then mxErro = True
            If _transDepth > 0 Then Return
            If mxErro Then _trans.Rollback() Else _trans.Commit()
            _trans.Dispose()
            _trans = Nothing
        End Sub
    End Class
End Namespace
