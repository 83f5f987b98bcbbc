' The typed DataSet of rfminerals.accdb and its TableAdapters, in their plainest working form: the
' tables and the members that the form uses. The rfmineralsDataSet*.Designer.vb pieces are parts
' of the same class; what they reference and no file defines is at the end of the class.
Partial Public Class rfmineralsDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Created once in the constructor and never reassigned, so every call of the RFMinerals
    ''' property hands back this same table. The Minerals form fills this instance through
    ''' RFMineralsTableAdapter1 and then binds BindingSource1 to it, so the fill and the grid share
    ''' one object.
    ''' </summary>
    Private tableRFMinerals As RFMineralsDataTable
    ''' <summary>
    ''' The same single-instance rule holds for the Optical table, which the Minerals form fills
    ''' through OpticalTableAdapter and binds to BindingSource2.
    ''' </summary>
    Private tableOptical As OpticalDataTable

    ''' <summary>
    ''' Builds both tables and registers them in Tables, RFMinerals first. So Tables(0) is
    ''' RFMinerals and Tables(1) is Optical. A table only belongs to this DataSet once it is in
    ''' Tables; the properties below just return the fields.
    ''' </summary>
    Public Sub New()
        ' DataSetName serves as the root element name when the DataSet writes or reads XML;
        ' filling and binding do not depend on it.
        DataSetName = "rfmineralsDataSet"
        tableRFMinerals = New RFMineralsDataTable()
        ' Tables.Add throws if a table of the same name is already present, so each table name
        ' built here has to stay distinct.
        Tables.Add(tableRFMinerals)
        tableOptical = New OpticalDataTable()
        Tables.Add(tableOptical)
    End Sub

    ''' <summary>
    ''' Returns the field set in the constructor rather than looking the table up by name, so it
    ''' stays valid even if the table's TableName is later changed.
    ''' </summary>
    Public ReadOnly Property RFMinerals() As RFMineralsDataTable
        Get
            Return tableRFMinerals
        End Get
    End Property

    ''' <summary>
    ''' Built on the same pattern as RFMinerals; the Minerals form passes the returned table to
    ''' OpticalTableAdapter.Fill and then to BindingSource2.
    ''' </summary>
    Public ReadOnly Property Optical() As OpticalDataTable
        Get
            Return tableOptical
        End Get
    End Property

    ''' <summary>
    ''' The RFMinerals table (hand-specimen properties), with the database's columns in its order.
    ''' </summary>
    Public Class RFMineralsDataTable
        Inherits DataTable

        ''' <summary>
        ''' Names the table through the DataTable(String) constructor and then adds the columns in
        ''' database order, so data column 0 is Mineral Name. The Minerals form's grid puts a
        ''' row-number column at 0, which is why Mineral Name appears there as grid column 1, the
        ''' only one left visible.
        ''' </summary>
        Public Sub New()
            MyBase.New("RFMinerals")
            ' All 21 columns are String, including HardnessLow, HardnessHigh, SGLow, SGHigh and
            ' ID. Typed values therefore stay text, and QueryPhysical turns an SGLow entry of 2.6
            ' into the pattern %2.6%. Names containing spaces need square brackets in expressions,
            ' as in the [Mineral Name] sort set by the Minerals form.
            For Each name As String In New String() {"Mineral Name", "Formula", "Crystal System", "Color", "Opacity", "Lustre", "MinGroup", "Streak", "HardnessLow", "HardnessHigh", "SGLow", "SGHigh", "Cleavages", "Cleavage Direction", "Fracture", "Habit", "Other", "Comments", "ID", "Image1", "Image2"}
                ' Columns.Add with a name and a type creates a column that allows DBNull, so empty
                ' database fields arrive as DBNull rather than as empty strings. A name repeated
                ' in the array would throw a duplicate-name exception.
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The Optical table (thin-section properties), with the database's columns in its order.
    ''' </summary>
    Public Class OpticalDataTable
        Inherits DataTable

        ''' <summary>
        ''' Built like RFMinerals, with Mineral Name first, so the Minerals form's Grid2 also shows
        ''' it at grid column 1 after the row-number column.
        ''' </summary>
        Public Sub New()
            MyBase.New("Optical")
            ' 24 String columns; Nalpha, Nbeta, Ngamma and 2V are text like the rest, so
            ' QueryOptical's entries for them are wrapped as patterns, such as %1.5%, rather than
            ' treated as numbers.
            For Each name As String In New String() {"Mineral Name", "Formula", "Crystal System", "MinGroup", "Color", "Form", "Relief", "Birefringence", "2V", "Nalpha", "Nbeta", "Ngamma", "OpticalSign", "Orientation", "Twinning", "Pleochroism", "Cleavage", "Extinction", "Alteration", "Features", "Occurrence", "ID", "Image1", "Image2"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class

    ' What the Project* pieces reference and no file defines.

    Partial Public Class Project1OptDataTable
        ''' <summary>
        ''' All four row events use one delegate type. A handler receives the sender and a
        ''' Project1OptRowChangeEvent that carries the row and its DataRowAction.
        ''' </summary>
        Public Event Project1OptRowChanging As Project1OptRowChangeEventHandler
        Public Event Project1OptRowChanged As Project1OptRowChangeEventHandler
        Public Event Project1OptRowDeleting As Project1OptRowChangeEventHandler
        Public Event Project1OptRowDeleted As Project1OptRowChangeEventHandler

        ''' <summary>
        ''' Each Column property returns its DataColumn field. Code can then address a column
        ''' through the object, as in row(table.Mineral_NameColumn), instead of by a name string
        ''' that could be misspelt.
        ''' </summary>
        Public ReadOnly Property Mineral_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMineral_Name
            End Get
        End Property

        ''' <summary>
        ''' The 23 properties of this table follow the first 23 Optical columns in the same order,
        ''' from Mineral Name through Image1.
        ''' </summary>
        Public ReadOnly Property FormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormula
            End Get
        End Property

        ''' <summary>
        ''' Underscores stand where the Optical column names have spaces, e.g. Crystal_SystemColumn
        ''' for Crystal System.
        ''' </summary>
        Public ReadOnly Property Crystal_SystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrystal_System
            End Get
        End Property

        Public ReadOnly Property MinGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinGroup
            End Get
        End Property

        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property

        Public ReadOnly Property FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForm
            End Get
        End Property

        Public ReadOnly Property ReliefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelief
            End Get
        End Property

        Public ReadOnly Property BirefringenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirefringence
            End Get
        End Property

        ''' <summary>
        ''' A Visual Basic identifier cannot begin with a digit, so this property takes a leading
        ''' underscore while its field is named column2V.
        ''' </summary>
        Public ReadOnly Property _2VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2V
            End Get
        End Property

        Public ReadOnly Property NalphaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNalpha
            End Get
        End Property

        Public ReadOnly Property NbetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNbeta
            End Get
        End Property

        Public ReadOnly Property NgammaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNgamma
            End Get
        End Property

        Public ReadOnly Property OpticalSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpticalSign
            End Get
        End Property

        Public ReadOnly Property OrientationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrientation
            End Get
        End Property

        Public ReadOnly Property TwinningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTwinning
            End Get
        End Property

        Public ReadOnly Property PleochroismColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPleochroism
            End Get
        End Property

        Public ReadOnly Property CleavageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleavage
            End Get
        End Property

        Public ReadOnly Property ExtinctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtinction
            End Get
        End Property

        Public ReadOnly Property AlterationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlteration
            End Get
        End Property

        Public ReadOnly Property FeaturesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeatures
            End Get
        End Property

        Public ReadOnly Property OccurrenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOccurrence
            End Get
        End Property

        ''' <summary>
        ''' ID and Image1 close the list, matching Optical's columns 22 and 23.
        ''' </summary>
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property Image1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage1
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The handler signature for the Project1Opt row events; e holds the affected row and what was
    ''' done to it.
    ''' </summary>
    Public Delegate Sub Project1OptRowChangeEventHandler(ByVal sender As Object, ByVal e As Project1OptRowChangeEvent)

    Public Class Project1OptRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' These Public ReadOnly fields can only be assigned in the constructor, so a handler can
        ''' read the row and the action but never replace them.
        ''' </summary>
        Public ReadOnly Row As Project1OptRow
        ''' <summary>
        ''' DataRowAction tells what happened to the row, for example Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Action As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments unchanged. Me. is required because the parameters row and action
        ''' hide the fields of the same names, since Visual Basic names are case-insensitive.
        ''' </summary>
        Public Sub New(ByVal row As Project1OptRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class Project1PhysDataTable
        ''' <summary>
        ''' Project1Phys offers only the Changing and Changed pair, with no Deleting or Deleted
        ''' events like Project1Opt has.
        ''' </summary>
        Public Event Project1PhysRowChanging As Project1PhysRowChangeEventHandler
        Public Event Project1PhysRowChanged As Project1PhysRowChangeEventHandler

        ''' <summary>
        ''' The 15 properties follow the first 15 RFMinerals columns in the same order, from Mineral
        ''' Name down to Fracture. Underscores replace spaces, e.g. Cleavage_DirectionColumn for
        ''' Cleavage Direction.
        ''' </summary>
        Public ReadOnly Property Mineral_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMineral_Name
            End Get
        End Property

        Public ReadOnly Property FormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormula
            End Get
        End Property

        Public ReadOnly Property Crystal_SystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrystal_System
            End Get
        End Property

        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property

        Public ReadOnly Property OpacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpacity
            End Get
        End Property

        Public ReadOnly Property LustreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLustre
            End Get
        End Property

        Public ReadOnly Property MinGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinGroup
            End Get
        End Property

        Public ReadOnly Property StreakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreak
            End Get
        End Property

        ''' <summary>
        ''' HardnessLow and HardnessHigh, and further down SGLow and SGHigh, come in low/high pairs;
        ''' in RFMinerals all four are String columns.
        ''' </summary>
        Public ReadOnly Property HardnessLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHardnessLow
            End Get
        End Property

        Public ReadOnly Property HardnessHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHardnessHigh
            End Get
        End Property

        Public ReadOnly Property SGLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGLow
            End Get
        End Property

        Public ReadOnly Property SGHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGHigh
            End Get
        End Property

        Public ReadOnly Property CleavagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleavages
            End Get
        End Property

        Public ReadOnly Property Cleavage_DirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleavage_Direction
            End Get
        End Property

        Public ReadOnly Property FractureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFracture
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The handler signature for the Project1Phys events; e carries a Project1PhysRow and its
    ''' action.
    ''' </summary>
    Public Delegate Sub Project1PhysRowChangeEventHandler(ByVal sender As Object, ByVal e As Project1PhysRowChangeEvent)

    Public Class Project1PhysRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Typed as Project1PhysRow, so a handler reaches that table's columns without a cast.
        ''' </summary>
        Public ReadOnly Row As Project1PhysRow
        Public ReadOnly Action As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Same pattern as the Project1Opt arguments: Me. separates each field from the parameter
        ''' that shares its name.
        ''' </summary>
        Public Sub New(ByVal row As Project1PhysRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class Project2OptDataTable
        ''' <summary>
        ''' Project2Opt has a single row event, Changing, on its own delegate type.
        ''' </summary>
        Public Event Project2OptRowChanging As Project2OptRowChangeEventHandler

        ''' <summary>
        ''' The 12 properties follow the first 12 Optical columns, Mineral Name through Ngamma.
        ''' </summary>
        Public ReadOnly Property Mineral_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMineral_Name
            End Get
        End Property

        Public ReadOnly Property FormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormula
            End Get
        End Property

        Public ReadOnly Property Crystal_SystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrystal_System
            End Get
        End Property

        Public ReadOnly Property MinGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinGroup
            End Get
        End Property

        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property

        Public ReadOnly Property FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForm
            End Get
        End Property

        Public ReadOnly Property ReliefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelief
            End Get
        End Property

        Public ReadOnly Property BirefringenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirefringence
            End Get
        End Property

        ''' <summary>
        ''' The leading underscore is needed again because the name begins with a digit.
        ''' </summary>
        Public ReadOnly Property _2VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2V
            End Get
        End Property

        Public ReadOnly Property NalphaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNalpha
            End Get
        End Property

        Public ReadOnly Property NbetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNbeta
            End Get
        End Property

        Public ReadOnly Property NgammaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNgamma
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as the Project1Opt delegate, but e is a Project2OptRowChangeEvent.
    ''' </summary>
    Public Delegate Sub Project2OptRowChangeEventHandler(ByVal sender As Object, ByVal e As Project2OptRowChangeEvent)

    Public Class Project2OptRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Both fields are read-only after construction, as in the other event argument classes.
        ''' </summary>
        Public ReadOnly Row As Project2OptRow
        Public ReadOnly Action As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Project2OptRow, ByVal action As Global.System.Data.DataRowAction)
            ' Me. targets the fields, because the parameters row and action hide them.
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class Project3OptDataTable
        ''' <summary>
        ''' Project3Opt covers only the first five Optical columns, Mineral Name through Color, and
        ''' no events are declared here.
        ''' </summary>
        Public ReadOnly Property Mineral_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMineral_Name
            End Get
        End Property

        Public ReadOnly Property FormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormula
            End Get
        End Property

        Public ReadOnly Property Crystal_SystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrystal_System
            End Get
        End Property

        Public ReadOnly Property MinGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinGroup
            End Get
        End Property

        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The delegate and its argument class are declared like those of the other Project tables, so
    ''' a Project3Opt row event would hand over a Project3OptRow and its action.
    ''' </summary>
    Public Delegate Sub Project3OptRowChangeEventHandler(ByVal sender As Object, ByVal e As Project3OptRowChangeEvent)

    Public Class Project3OptRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Typed as Project3OptRow, so a handler gets that row without a cast.
        ''' </summary>
        Public ReadOnly Row As Project3OptRow
        Public ReadOnly Action As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as given; Me. is needed because the parameters share the
        ''' fields' names.
        ''' </summary>
        Public Sub New(ByVal row As Project3OptRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

End Class

Namespace rfmineralsDataSetTableAdapters

    ''' <summary>
    ''' Fills and saves rfmineralsDataSet.RFMinerals through Adapter, whose SelectCommand the callers
    ''' may replace; by default it selects the whole table.
    ''' </summary>
    Public Class RFMineralsTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Points at rfminerals.accdb in the |DataDirectory| folder, the same file the Minerals
        ''' form opens with its own connection. The first argument names the table that the default
        ''' select reads. The Minerals form replaces Adapter.SelectCommand with one ordered by
        ''' [Mineral Name] before it calls Fill.
        ''' </summary>
        Public Sub New()
            MyBase.New("RFMinerals", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\rfminerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>")
        End Sub
    End Class

    ''' <summary>
    ''' Fills and saves rfmineralsDataSet.Optical through Adapter, whose SelectCommand the callers
    ''' may replace; by default it selects the whole table.
    ''' </summary>
    Public Class OpticalTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Uses the same database file as RFMinerals, with Optical as its table. The Minerals form
        ''' gives this adapter a command object of its own, so changing one adapter's command text
        ''' leaves the other's untouched.
        ''' </summary>
        Public Sub New()
            MyBase.New("Optical", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\rfminerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>")
        End Sub
    End Class

End Namespace
