' Stands in for System.Data.OleDb.OleDbCommand: runs the command's Access SQL on the SQLite file of its
' OleDbConnection after AccessSql.Translate, binding the parameters by position as OLE DB does.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _commandText As String = ""
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            _commandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' The timeout is never passed to SQLite here, while OleDb applies it to the running
        ''' command.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        ''' <summary>
        ''' This does nothing here, while the OleDb one tries to cancel the running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' This does nothing here, while the OleDb one prepares the command on the provider.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ' The translated SQL with the first n parameters bound, one per placeholder; the rest are ignored.
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("The command needs an open and available Connection.")
            End If
            Dim count As Integer
            Dim sql As String = AccessSql.Translate(_commandText, count)
            If count > _parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            Dim cmd As SqliteCommand = _connection.Sqlite.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To count - 1
                cmd.Parameters.Add(New SqliteParameter("@p" & i, AccessSql.ToSqlite(_parameters(i))))
            Next
            ' A command without a Transaction still runs here on a connection with a pending
            ' transaction, while OleDb throws InvalidOperationException for it.
            If _transaction IsNot Nothing Then cmd.Transaction = _transaction.Sqlite
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ' The first column of the first row, or Nothing when there is no row.
        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = ExecuteReader()
                If reader.Read() Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Dim cmd As SqliteCommand = ToSqlite()
            Try
                Return New OleDbDataReader(cmd, cmd.ExecuteReader(), _connection, behavior)
            Catch
                cmd.Dispose()
                Throw
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function
    End Class

End Namespace
