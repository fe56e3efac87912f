' Stand-in for System.Data.OleDb.OleDbCommand and OleDbDataAdapter (Jet): the command runs on
' SQLite through Mono.Data.Sqlite, its Access SQL turned into SQLite SQL where the two differ.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        ''' <summary>
        ''' Parameters returns a SqliteParameterCollection, not the OleDbParameterCollection of
        ''' System.Data.OleDb. Build never uses their names.
        ''' </summary>
        Private ReadOnly _parameters As SqliteParameterCollection = New SqliteCommand().Parameters

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' The timeout is kept but never passed to the SQLite command, so, unlike OleDb, no timeout
        ''' is applied.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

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

        Public Shadows ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>Access SQL that SQLite reads otherwise, in the one place it is turned.</summary>
        Friend Shared Function ToSqlite(sql As String) As String
            ' Only Access's "DELETE * FROM" is rewritten. Any other Access-only syntax reaches
            ' SQLite unchanged.
            sql = Regex.Replace(sql, "^\s*DELETE\s+\*\s+FROM", "DELETE FROM", RegexOptions.IgnoreCase)
            Return sql
        End Function

        ''' <summary>A SQLite command for this one, its parameters bound by position as Jet binds them.</summary>
        Private Function Build() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Dim cmd As New SqliteCommand(ToSqlite(CommandText), _connection.Inner)
            If _transaction IsNot Nothing Then cmd.Transaction = _transaction.Inner
            For Each p As SqliteParameter In _parameters
                cmd.Parameters.Add(New SqliteParameter() With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd = Build()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd = Build()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Build().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing here. OleDb's Cancel tries to stop a running command, and
        ''' its Prepare prepares the command on the data source.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqliteParameter()
        End Function
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(selectCommandText As String, selectConnectionString As String)
            Me.SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class
End Namespace
