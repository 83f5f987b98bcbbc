' The typed DataSet of petrographic.accdb and its TableAdapter, in their plainest working form:
' the table and the members that the forms use.
Public Class petrographicDataSet
    Inherits DataSet

    Private tableIgneous_Rocks As Igneous_RocksDataTable

    Public Sub New()
        DataSetName = "petrographicDataSet"
        tableIgneous_Rocks = New Igneous_RocksDataTable()
        Tables.Add(tableIgneous_Rocks)
    End Sub

    Public ReadOnly Property Igneous_Rocks() As Igneous_RocksDataTable
        Get
            Return tableIgneous_Rocks
        End Get
    End Property

    ''' <summary>
    ''' The [Igneous Rocks] table, with the database's columns in its order.
    ''' </summary>
    Public Class Igneous_RocksDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Igneous Rocks")
            For Each name As String In New String() {"Rock Name", "Rock Group", "Family", "Texture", "Structure", "Composition", "Occurrence", "Description", "ID", "Image1", "Image2", "Link"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class

End Class

Namespace petrographicDataSetTableAdapters

    ''' <summary>
    ''' Fills and saves petrographicDataSet.Igneous_Rocks through Adapter, whose SelectCommand the
    ''' callers may replace; by default it selects the whole table.
    ''' </summary>
    Public Class Igneous_RocksTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Igneous Rocks", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\petrographic.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>")
        End Sub
    End Class

End Namespace
