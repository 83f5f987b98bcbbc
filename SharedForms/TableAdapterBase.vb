''' <summary>
''' What every TableAdapter of the parts' typed DataSets shares: Adapter, whose SelectCommand the
''' callers may replace (by default it selects the whole table), Fill, which runs it, and Update,
''' which writes through the command builder.
''' </summary>
Public MustInherit Class TableAdapterBase
    Inherits System.ComponentModel.Component

    Private ReadOnly TableSelect As String
    Private ReadOnly ConnectionString As String
    Private _adapter As OleDb.OleDbDataAdapter

    Protected Sub New(ByVal table As String, ByVal connectionString As String)
        TableSelect = "SELECT * FROM [" & table & "]"
        Me.ConnectionString = connectionString
        ClearBeforeFill = True
    End Sub

    Friend ReadOnly Property Adapter() As OleDb.OleDbDataAdapter
        Get
            If _adapter Is Nothing Then
                _adapter = New OleDb.OleDbDataAdapter(TableSelect, ConnectionString)
            End If
            Return _adapter
        End Get
    End Property

    Public Property ClearBeforeFill() As Boolean

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Return Adapter.Fill(dataTable)
    End Function

    ' The command builder derives the insert, update and delete commands from a select of the
    ' whole table, not from Adapter's, which the callers may have pointed at another table.
    Public Function Update(ByVal dataTable As DataTable) As Integer
        Using writer As New OleDb.OleDbDataAdapter(TableSelect, ConnectionString), builder As New OleDb.OleDbCommandBuilder(writer)
            Return writer.Update(dataTable)
        End Using
    End Function
End Class
