' The typed DataSet of minerals.accdb and its TableAdapter, in their plainest working form: the
' table and the members that the form uses.
Public Class mineralsDataSet
    Inherits DataSet

    Private tableMinerals As MineralsDataTable

    Public Sub New()
        DataSetName = "mineralsDataSet"
        tableMinerals = New MineralsDataTable()
        Tables.Add(tableMinerals)
    End Sub

    Public ReadOnly Property Minerals() As MineralsDataTable
        Get
            Return tableMinerals
        End Get
    End Property

    ''' <summary>
    ''' The Minerals table, with the database's columns in its order.
    ''' </summary>
    Public Class MineralsDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Minerals")
            For Each name As String In New String() {"Mineral Name", "Formula", "Crystal System", "ID", "Reference"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class

End Class

Namespace mineralsDataSetTableAdapters

    ''' <summary>
    ''' Fills and saves mineralsDataSet.Minerals through Adapter, whose SelectCommand the form may
    ''' replace; by default it selects the whole table.
    ''' </summary>
    Public Class MineralsTableAdapter
        Inherits System.ComponentModel.Component

        Private Const TableSelect As String = "SELECT * FROM [Minerals]"
        Private Const ConnectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\minerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

        Private _adapter As OleDb.OleDbDataAdapter

        Public Sub New()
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

        Public Function Fill(ByVal dataTable As mineralsDataSet.MineralsDataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Adapter.Fill(dataTable)
        End Function

        ' The command builder derives the insert, update and delete commands from a select of the
        ' whole table, not from Adapter's, which the callers may have pointed at another table.
        Public Function Update(ByVal dataTable As mineralsDataSet.MineralsDataTable) As Integer
            Using writer As New OleDb.OleDbDataAdapter(TableSelect, ConnectionString), builder As New OleDb.OleDbCommandBuilder(writer)
                Return writer.Update(dataTable)
            End Using
        End Function
    End Class

End Namespace
