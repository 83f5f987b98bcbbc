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
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Minerals", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\minerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
        End Sub
    End Class

End Namespace
