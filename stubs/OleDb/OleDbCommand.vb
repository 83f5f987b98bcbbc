' Stand-in for System.Data.OleDb.OleDbCommand, which Mono doesn't implement. The SQL runs as
' written on an SQLite command over the OleDbConnection's database.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Friend ReadOnly Sqlite As New SqliteCommand()
        Private conn As OleDbConnection
        Private visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Shadows Property Connection As OleDbConnection
            Get
                Return conn
            End Get
            Set(ByVal value As OleDbConnection)
                conn = value
                Sqlite.Connection = If(value Is Nothing, Nothing, value.Sqlite)
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return conn
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Overrides Property CommandText As String
            Get
                Return Sqlite.CommandText
            End Get
            Set(ByVal value As String)
                Sqlite.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return Sqlite.CommandType
            End Get
            Set(ByVal value As CommandType)
                Sqlite.CommandType = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return Sqlite.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                Sqlite.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return Sqlite.UpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                Sqlite.UpdatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return visible
            End Get
            Set(ByVal value As Boolean)
                visible = value
            End Set
        End Property

        ' The connection has no transactions, so there is none to hold.
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                ' Any transaction assigned here is dropped and the getter always gives Nothing,
                ' unlike System.Data's OleDbCommand, which keeps and returns the transaction it
                ' was given.
                Return Nothing
            End Get
            Set(ByVal value As DbTransaction)
            End Set
        End Property

        ' The parameters are SQLite's own, as the command builder makes them.
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return Sqlite.CreateParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Sqlite.ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Sqlite.ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return New OleDbDataReader(Sqlite.ExecuteReader(behavior))
        End Function

        Public Overrides Sub Prepare()
            Sqlite.Prepare()
        End Sub

        Public Overrides Sub Cancel()
            Sqlite.Cancel()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
