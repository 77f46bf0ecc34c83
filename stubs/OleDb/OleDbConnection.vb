' Stands in for System.Data.OleDb.OleDbConnection and OleDbTransaction (Microsoft Access through the
' ACE OLE DB provider): the Access database named by the connection string is an SQLite file reached
' through Mono.Data.Sqlite. A missing file is created from the schema script dbRalviNex.sql that ships
' beside the program.
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection
        Friend ReadOnly OpenReaders As New List(Of OleDbDataReader)

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(AccessFormatFunction))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                ' The string changes here even while the connection is open, and the SQLite file
                ' that is already open stays in use, while OleDb throws InvalidOperationException
                ' in that state.
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ' The file named by "Data Source", with |DataDirectory| expanded as ADO.NET does.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim source As String = ""
                For Each part As String In _connectionString.Split(";"c)
                    Dim eq As Integer = part.IndexOf("="c)
                    If eq > 0 AndAlso part.Substring(0, eq).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                        source = part.Substring(eq + 1).Trim().Trim(""""c)
                    End If
                Next
                Const token As String = "|DataDirectory|"
                If source.StartsWith(token, StringComparison.OrdinalIgnoreCase) Then
                    Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                    source = dir.TrimEnd("\"c, "/"c) & "/" & source.Substring(token.Length).TrimStart("\"c, "/"c)
                End If
                Return source.Replace("\"c, "/"c)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This gives the SQLite library's version, even when the connection is closed,
                ' while OleDb reports the provider's version and throws InvalidOperationException
                ' on a closed connection.
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim path As String = DataSource
            Dim script As String = Nothing
            If Not File.Exists(path) Then
                script = File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dbRalviNex.sql"))
            End If
            ' WAL lets one connection write while another still has a reader open, as Access allows.
            Dim connection As New SqliteConnection("Data Source=" & path & ";Journal Mode=WAL")
            connection.Open()
            Using cmd As SqliteCommand = connection.CreateCommand()
                cmd.CommandText = "PRAGMA busy_timeout = 5000"
                cmd.ExecuteNonQuery()
                If script IsNot Nothing Then
                    Using tx As SqliteTransaction = connection.BeginTransaction()
                        cmd.CommandText = script
                        cmd.ExecuteNonQuery()
                        tx.Commit()
                    End Using
                End If
            End Using
            Sqlite = connection
        End Sub

        ' Readers still open on this connection are closed with it.
        Public Overrides Sub Close()
            For Each reader As OleDbDataReader In OpenReaders.ToArray()
                reader.Close()
            Next
            If Sqlite IsNot Nothing Then
                Sqlite.Dispose()
                Sqlite = Nothing
            End If
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level is ignored here. On a closed connection Sqlite is Nothing, so
            ' this throws NullReferenceException, while OleDb throws InvalidOperationException.
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, transaction As SqliteTransaction)
            _connection = connection
            Sqlite = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

End Namespace
