' Stand-in for Devart.Data.PostgreSql.PgSqlConnection: a connection through Npgsql whose connection
' string stays as it was given (Npgsql rewrites its own on open).
Imports Npgsql

Namespace Devart.Data.PostgreSql
    Public Class PgSqlConnection
        Public Property ConnectionString As String
        Private _conn As NpgsqlConnection
        Private _cUsada As String

        Public Sub New(cConnectionString As String)
            ConnectionString = cConnectionString
        End Sub

        ''' <summary>The Npgsql connection of the current connection string.</summary>
        Public ReadOnly Property Inner As NpgsqlConnection
            Get
                If _conn Is Nothing OrElse (_conn.State = ConnectionState.Closed AndAlso _cUsada <> ConnectionString) Then
                    _conn = New NpgsqlConnection(ConnectionString)
                    _cUsada = ConnectionString
                End If
                Return _conn
            End Get
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(_conn Is Nothing, ConnectionState.Closed, _conn.State)
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            If _conn IsNot Nothing Then _conn.Close()
        End Sub

        Public Function BeginTransaction() As NpgsqlTransaction
            Return Inner.BeginTransaction()
        End Function
    End Class
End Namespace
