' The typed DataSet of xrddb.accdb and its TableAdapters, in their plainest working form: the
' tables and the members that the forms use.
Public Class xrddbDataSet
    Inherits DataSet

    Private tablexray As xrayDataTable
    Private tableMinerals As MineralsDataTable

    Public Sub New()
        DataSetName = "xrddbDataSet"
        tablexray = New xrayDataTable()
        Tables.Add(tablexray)
        tableMinerals = New MineralsDataTable()
        Tables.Add(tableMinerals)
    End Sub

    Public ReadOnly Property xray() As xrayDataTable
        Get
            Return tablexray
        End Get
    End Property

    Public ReadOnly Property Minerals() As MineralsDataTable
        Get
            Return tableMinerals
        End Get
    End Property

    ''' <summary>
    ''' The XRAY table, with the database's columns in its order: the three strongest lines as
    ''' d-spacing and intensity, the mineral name and its diffraction card number.
    ''' </summary>
    Public Class xrayDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("xray")
            For Each name As String In New String() {"D1", "I1", "D2", "I2", "D3", "I3"}
                Columns.Add(name, GetType(Double))
            Next
            Columns.Add("Mineral Name", GetType(String))
            Columns.Add("PDF", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' The Minerals table, with the database's columns in its order.
    ''' </summary>
    Public Class MineralsDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Minerals")
            For Each name As String In New String() {"Mineral Name", "Formula", "Crystal System", "Reference"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class

End Class

Namespace xrddbDataSetTableAdapters

    ''' <summary>
    ''' Fills xrddbDataSet.xray through Adapter, whose SelectCommand the form may replace; by default
    ''' it selects the whole XRAY table.
    ''' </summary>
    Public Class xrayTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("XRAY", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\xrddb.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD")
        End Sub
    End Class

    ''' <summary>
    ''' Fills and saves xrddbDataSet.Minerals through Adapter; by default it selects the whole
    ''' Minerals table.
    ''' </summary>
    Public Class MineralsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Minerals", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\xrddb.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD")
        End Sub

        ' Saves the data set's Minerals table.
        Public Overloads Function Update(ByVal dataSet As xrddbDataSet) As Integer
            Return Update(dataSet.Minerals)
        End Function
    End Class

End Namespace
