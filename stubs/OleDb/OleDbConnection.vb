' Stand-in for System.Data.OleDb.OleDbConnection, which Mono doesn't implement. The file that the
' connection string's Data Source names is an SQLite database, opened through Mono.Data.Sqlite;
' the string's other keys (Provider, password, system database) need nothing.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Friend ReadOnly Sqlite As New SqliteConnection()
        Private connString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return connString
            End Get
            Set(ByVal value As String)
                connString = If(value, "")
            End Set
        End Property

        ' The Data Source with |DataDirectory| expanded (the AppDomain's "DataDirectory" data, else
        ' the application folder) and '\' made '/'.
        Private Function FilePath() As String
            Dim keys As New DbConnectionStringBuilder()
            keys.ConnectionString = connString
            Dim source As Object = Nothing
            If Not keys.TryGetValue("Data Source", source) OrElse CStr(source) = "" Then
                Throw New InvalidOperationException("The connection string names no Data Source.")
            End If
            Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
            Return CStr(source).Replace("|DataDirectory|", folder.TrimEnd("/"c, "\"c)).Replace("\"c, "/"c)
        End Function

        Public Overrides Sub Open()
            Dim path As String = FilePath()
            ' SQLite would make an empty database for a missing file.
            If Not IO.File.Exists(path) Then
                ' System.Data's OleDbConnection reports a missing database file as an
                ' OleDbException, but this stub throws FileNotFoundException, so a Catch for
                ' OleDbException does not see it.
                Throw New IO.FileNotFoundException("Could not find file '" & path & "'.", path)
            End If
            Sqlite.ConnectionString = New SqliteConnectionStringBuilder() With {.DataSource = path}.ConnectionString
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Sqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Sqlite.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException("ChangeDatabase is not supported.")
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Every call throws here, whereas System.Data's OleDbConnection starts a provider
            ' transaction, so any BeginTransaction call fails on this connection.
            Throw New NotSupportedException("Transactions are not supported.")
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
