' Stand-in for System.Data.OleDb.OleDbCommand (see OleDbConnection.vb): runs its SQL, with its ?
' parameters in order, on the connection's SQLite database.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private ownConnection As OleDbConnection
        Private ReadOnly ownParameters As New OleDbParameterCollection
        Private ownTransaction As DbTransaction

        Public Overrides Property CommandText() As String = ""
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean = True
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return ownConnection
            End Get
            Set(ByVal value As OleDbConnection)
                ownConnection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return ownConnection
            End Get
            Set(ByVal value As DbConnection)
                ownConnection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return ownParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return ownParameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return ownTransaction
            End Get
            Set(ByVal value As DbTransaction)
                ownTransaction = value
            End Set
        End Property

        ''' <summary>The same SQL and parameter values as an SQLite command on the open database.</summary>
        Private Function ToSqlite() As SqliteCommand
            If ownConnection Is Nothing OrElse ownConnection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command needs an open connection.")
            End If
            Dim command As SqliteCommand = ownConnection.Sqlite.CreateCommand()
            command.CommandText = CommandText
            For Each parameter As OleDbParameter In ownParameters
                command.Parameters.Add(New SqliteParameter(parameter.DbType, parameter.Value))
            Next
            Return command
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ''' <summary>
        ''' Cancel does nothing in this stub, and Prepare below prepares nothing, whereas
        ''' System.Data.OleDb's command asks the provider to stop or prepare the command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class

End Namespace
