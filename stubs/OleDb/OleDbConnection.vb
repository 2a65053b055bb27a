' Stand-in for System.Data.OleDb.OleDbConnection, compiled into the program where the OS is not
' Windows: Mono has no OleDb and the Jet engine can't be had. It opens an SQLite database through
' Mono.Data.Sqlite instead of the Jet file that the connection string names. The file is the one
' that the FOUNDATION_DB environment variable names, else Concrete.db beside the program; when it
' does not exist yet, it is created from Concrete.sql beside the program.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private connectionText As String = ""
        Friend Sqlite As SqliteConnection

        Public Overrides Property ConnectionString() As String
            Get
                Return connectionText
            End Get
            Set(ByVal value As String)
                connectionText = value
            End Set
        End Property

        ''' <summary>The database file that this connection opens.</summary>
        Public Shared ReadOnly Property DatabaseFile() As String
            Get
                Dim setting As String = Environment.GetEnvironmentVariable("FOUNDATION_DB")
                If setting <> "" Then Return setting
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Concrete.db")
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return DatabaseFile
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            Dim file As String = DatabaseFile
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Sqlite = New SqliteConnection("Data Source=" & file)
            Sqlite.Open()
            If isNew Then
                Using create As SqliteCommand = Sqlite.CreateCommand()
                    create.CommandText = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Concrete.sql"))
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Not Sqlite Is Nothing Then
                Sqlite.Close()
                Sqlite = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Sqlite.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Dim command As New OleDbCommand
            command.Connection = Me
            Return command
        End Function
    End Class

End Namespace
