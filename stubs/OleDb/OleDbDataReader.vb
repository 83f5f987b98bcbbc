' Stand-in for System.Data.OleDb.OleDbDataReader, which Mono doesn't implement: what an
' OleDbCommand returns, reading the rows of its SQLite command.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return reader.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return reader.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return reader.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return reader.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return reader.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(reader.GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return reader.NextResult()
        End Function

        Public Overrides Sub Close()
            reader.Close()
        End Sub

        ' SQLite's REAL holds eight bytes, which Mono.Data.Sqlite hands out as Single. Such columns
        ' are read as Double here, so values keep their digits and a row written back is found
        ' again by the values it was read with.
        Private Function IsReal(ByVal ordinal As Integer) As Boolean
            Return reader.GetFieldType(ordinal) Is GetType(Single)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim schema As DataTable = reader.GetSchemaTable()
            If schema IsNot Nothing AndAlso schema.Columns.Contains("DataType") Then
                schema.Columns("DataType").ReadOnly = False
                For Each column As DataRow In schema.Rows
                    If column("DataType") Is GetType(Single) Then column("DataType") = GetType(Double)
                Next
            End If
            Return schema
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return reader.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return reader.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return reader.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            If IsReal(ordinal) Then Return GetType(Double)
            Return reader.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            If IsReal(ordinal) AndAlso Not reader.IsDBNull(ordinal) Then Return reader.GetDouble(ordinal)
            Return reader.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Dim count As Integer = Math.Min(values.Length, reader.FieldCount)
            For i As Integer = 0 To count - 1
                values(i) = GetValue(i)
            Next
            Return count
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return reader.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return reader.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return reader.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return reader.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return reader.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return reader.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return reader.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return reader.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return reader.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return reader.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return reader.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return reader.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return reader.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return reader.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return reader.GetString(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            ' This enumerates the SQLite reader directly, so its records give REAL columns as
            ' Single, without the Double widening done above. System.Data's OleDbDataReader
            ' instead enumerates itself through DbEnumerator.
            Return reader.GetEnumerator()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then reader.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
