' The typed DataSet of econmin.accdb and its TableAdapters, in their plainest working form: the
' tables and the members that the form uses. The econminDataSet*.Designer.vb pieces are parts of
' the same class; what they reference and no file defines is at the end of the class.
Partial Public Class econminDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The EconMin2 table object, created once in the constructor and handed out by the EconMin2
    ''' property, so every caller works on this same instance for the life of the DataSet.
    ''' </summary>
    Private tableEconMin2 As EconMin2DataTable
    ''' <summary>
    ''' The Optical table object, created and kept the same way. The constructor adds no relation or
    ''' constraint between the two tables, so filling or clearing one leaves the other untouched.
    ''' </summary>
    Private tableOptical As OpticalDataTable

    ''' <summary>
    ''' Builds the schema in code: each table is created with all its columns, then added. Tables(0)
    ''' is therefore EconMin2 and Tables(1) is Optical, and anything that indexes Tables by position
    ''' depends on this order.
    ''' </summary>
    Public Sub New()
        ' DataSetName becomes the root element name when the DataSet is written or read as XML, so
        ' renaming it changes that root.
        DataSetName = "econminDataSet"
        tableEconMin2 = New EconMin2DataTable()
        ' Tables.Add throws a DuplicateNameException if a table with the same name is already in
        ' the collection, so the two table names must stay distinct.
        Tables.Add(tableEconMin2)
        tableOptical = New OpticalDataTable()
        Tables.Add(tableOptical)
    End Sub

    ''' <summary>
    ''' Returns the table built in the constructor. It is never Nothing once New has run, and
    ''' callers cannot swap it, because the property is read-only and the field is private.
    ''' </summary>
    Public ReadOnly Property EconMin2() As EconMin2DataTable
        Get
            Return tableEconMin2
        End Get
    End Property

    ''' <summary>
    ''' Gives back the same Optical instance on every call, so a reference taken before a fill still
    ''' sees the rows the fill adds.
    ''' </summary>
    Public ReadOnly Property Optical() As OpticalDataTable
        Get
            Return tableOptical
        End Get
    End Property

    ''' <summary>
    ''' The EconMin2 table (physical properties), with the database's columns in its order.
    ''' </summary>
    Public Class EconMin2DataTable
        Inherits DataTable

        ''' <summary>
        ''' Passing "EconMin2" to the base sets TableName. That is how Tables("EconMin2") finds this
        ''' table, and it is the same name EconMin2TableAdapter hands to its base.
        ''' </summary>
        Public Sub New()
            MyBase.New("EconMin2")
            ' Each name becomes a String column, 23 in all. Numeric fields such as HardnessLow or
            ' SGHigh are therefore held as text and must be converted before arithmetic or numeric
            ' comparison. Names with spaces, such as "Mineral Name", are kept exactly as written
            ' and must be used with the space, as in row("Mineral Name").
            For Each name As String In New String() {"Ore", "Uses", "Mineral Name", "Formula", "Crystal System", "Color", "Opacity", "Lustre", "Streak", "HardnessLow", "HardnessHigh", "SGLow", "SGHigh", "Cleavages", "Cleavage Direction", "Fracture", "Habit", "Model", "Other", "ID", "Image1", "Image2", "Link"}
                ' Columns.Add appends in array order, so a column's ordinal is its place in the
                ' array: row(0) is Ore, row(19) is ID and row(22) is Link. A repeated name would
                ' throw DuplicateNameException.
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The Optical table (reflected-light properties), with the database's columns in its order.
    ''' </summary>
    Public Class OpticalDataTable
        Inherits DataTable

        ''' <summary>
        ''' Names the table Optical, so it is found as Tables("Optical"), matching the name
        ''' OpticalTableAdapter passes to its base.
        ''' </summary>
        Public Sub New()
            MyBase.New("Optical")
            ' All 22 columns are String here too, including VHN, RF546, RF589 and ColorIndex, so
            ' any numeric use of them must convert first. Ordinals differ from EconMin2: ID is
            ' row(17) here but row(19) there, while Image1 is row(20) in both. Code shared between
            ' the tables must therefore read columns by name.
            For Each name As String In New String() {"Ore", "Mineral Name", "Formula", "Crystal System", "Color", "Pleochroism", "Anisotropy", "IR", "RF546", "RF589", "ColorIndex", "VHN", "PolHardness", "Cleavage", "Form", "Features", "Model", "ID", "Alteration", "Assoc", "Image1", "Image2"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class

    ' What the Project* pieces reference and no file defines.

    Partial Public Class Project1PhysDataTable
        ''' <summary>
        ''' Handlers of these four events get the sender and a Project1PhysRowChangeEvent carrying
        ''' the affected row and its DataRowAction. They are declared on this class and are distinct
        ''' from DataTable's own RowChanging and RowChanged events.
        ''' </summary>
        Public Event Project1PhysRowChanging As Project1PhysRowChangeEventHandler
        Public Event Project1PhysRowChanged As Project1PhysRowChangeEventHandler
        Public Event Project1PhysRowDeleting As Project1PhysRowChangeEventHandler
        Public Event Project1PhysRowDeleted As Project1PhysRowChangeEventHandler

        ''' <summary>
        ''' Every column property follows one pattern: it returns the DataColumn stored in the
        ''' matching column field, read-only. These properties run in the same order as the EconMin2
        ''' columns from Ore to Image2, with the spaces of names such as Cleavage Direction written
        ''' as underscores in the member names.
        ''' </summary>
        Public ReadOnly Property OreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOre
            End Get
        End Property

        Public ReadOnly Property UsesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUses
            End Get
        End Property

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

        Public ReadOnly Property StreakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreak
            End Get
        End Property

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

        Public ReadOnly Property HabitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHabit
            End Get
        End Property

        Public ReadOnly Property ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModel
            End Get
        End Property

        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property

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

        Public ReadOnly Property Image2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage2
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Delegate for the Project1Phys events in the usual sender-then-event-data shape, so handlers
    ''' can be attached with AddHandler or a Handles clause.
    ''' </summary>
    Public Delegate Sub Project1PhysRowChangeEventHandler(ByVal sender As Object, ByVal e As Project1PhysRowChangeEvent)

    ''' <summary>
    ''' Event data for the Project1Phys events. Both fields are ReadOnly and set only in the
    ''' constructor, so a handler can read but not change which row or action it was told about.
    ''' </summary>
    Public Class Project1PhysRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Row As Project1PhysRow
        Public ReadOnly Action As Global.System.Data.DataRowAction

        ''' <summary>
        ''' VB names are not case-sensitive, so inside this constructor row and action mean the
        ''' parameters. Me. is what makes the left side the fields; without it, each line would
        ''' assign a parameter to itself and leave Row as Nothing and Action at
        ''' DataRowAction.Nothing.
        ''' </summary>
        Public Sub New(ByVal row As Project1PhysRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class Project2PhysDataTable
        ''' <summary>
        ''' Same four events as Project1PhysDataTable, but typed with this table's own delegate and
        ''' event class. A handler written for Project1Phys events does not match this signature.
        ''' </summary>
        Public Event Project2PhysRowChanging As Project2PhysRowChangeEventHandler
        Public Event Project2PhysRowChanged As Project2PhysRowChangeEventHandler
        Public Event Project2PhysRowDeleting As Project2PhysRowChangeEventHandler
        Public Event Project2PhysRowDeleted As Project2PhysRowChangeEventHandler

        ''' <summary>
        ''' Unlike the other Project tables, these getters read fields with an underscore prefix and
        ''' Column suffix, such as _OreColumn, so a column property added here must use that naming.
        ''' </summary>
        Public ReadOnly Property OreColumn() As Global.System.Data.DataColumn
            Get
                Return Me._OreColumn
            End Get
        End Property

        Public ReadOnly Property UsesColumn() As Global.System.Data.DataColumn
            Get
                Return Me._UsesColumn
            End Get
        End Property

        Public ReadOnly Property Mineral_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._Mineral_NameColumn
            End Get
        End Property

        Public ReadOnly Property FormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._FormulaColumn
            End Get
        End Property

        Public ReadOnly Property Crystal_SystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me._Crystal_SystemColumn
            End Get
        End Property

        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me._ColorColumn
            End Get
        End Property

        Public ReadOnly Property OpacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me._OpacityColumn
            End Get
        End Property

        Public ReadOnly Property LustreColumn() As Global.System.Data.DataColumn
            Get
                Return Me._LustreColumn
            End Get
        End Property

        Public ReadOnly Property StreakColumn() As Global.System.Data.DataColumn
            Get
                Return Me._StreakColumn
            End Get
        End Property

        Public ReadOnly Property HardnessLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me._HardnessLowColumn
            End Get
        End Property

        Public ReadOnly Property HardnessHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me._HardnessHighColumn
            End Get
        End Property

        Public ReadOnly Property SGLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me._SGLowColumn
            End Get
        End Property

        Public ReadOnly Property SGHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me._SGHighColumn
            End Get
        End Property

        Public ReadOnly Property CleavagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me._CleavagesColumn
            End Get
        End Property

        Public ReadOnly Property Cleavage_DirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._Cleavage_DirectionColumn
            End Get
        End Property

        Public ReadOnly Property FractureColumn() As Global.System.Data.DataColumn
            Get
                Return Me._FractureColumn
            End Get
        End Property

        Public ReadOnly Property HabitColumn() As Global.System.Data.DataColumn
            Get
                Return Me._HabitColumn
            End Get
        End Property

        Public ReadOnly Property ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me._ModelColumn
            End Get
        End Property

        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me._OtherColumn
            End Get
        End Property

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._IDColumn
            End Get
        End Property

        Public ReadOnly Property Image1Column() As Global.System.Data.DataColumn
            Get
                Return Me._Image1Column
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for the Project2Phys events. Its second parameter is a
    ''' Project2PhysRowChangeEvent, whose Row is a Project2PhysRow.
    ''' </summary>
    Public Delegate Sub Project2PhysRowChangeEventHandler(ByVal sender As Object, ByVal e As Project2PhysRowChangeEvent)

    Public Class Project2PhysRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Row As Project2PhysRow
        Public ReadOnly Action As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Me. selects the fields over the same-named parameters, for the same case-insensitivity
        ''' reason as in Project1PhysRowChangeEvent.
        ''' </summary>
        Public Sub New(ByVal row As Project2PhysRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class Project3PhysDataTable
        ''' <summary>
        ''' Handlers of these events receive a Project3PhysRowChangeEvent, whose Row is a
        ''' Project3PhysRow and not a row type of the other Project tables.
        ''' </summary>
        Public Event Project3PhysRowChanging As Project3PhysRowChangeEventHandler
        Public Event Project3PhysRowChanged As Project3PhysRowChangeEventHandler

        ''' <summary>
        ''' Same getter pattern as Project1PhysDataTable, with fields named columnOre and so on
        ''' rather than Project2PhysDataTable's _OreColumn style. The properties here follow the
        ''' EconMin2 column order from Ore through Cleavage_Direction.
        ''' </summary>
        Public ReadOnly Property OreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOre
            End Get
        End Property

        Public ReadOnly Property UsesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUses
            End Get
        End Property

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

        Public ReadOnly Property StreakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreak
            End Get
        End Property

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
    End Class

    ''' <summary>
    ''' Delegate for the Project3Phys events, with the usual sender-then-data shape.
    ''' </summary>
    Public Delegate Sub Project3PhysRowChangeEventHandler(ByVal sender As Object, ByVal e As Project3PhysRowChangeEvent)

    Public Class Project3PhysRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Row As Project3PhysRow
        Public ReadOnly Action As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Assigns through Me. because VB treats row and Row as the same name, so without it the
        ''' parameters would shadow the ReadOnly fields.
        ''' </summary>
        Public Sub New(ByVal row As Project3PhysRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class Project2OptDataTable
        ''' <summary>
        ''' These column properties follow the Optical table's column list in the same order, Ore
        ''' through Image2. Names with spaces, such as Mineral Name and Crystal System, appear with
        ''' underscores in the member names.
        ''' </summary>
        Public ReadOnly Property OreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOre
            End Get
        End Property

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

        Public ReadOnly Property PleochroismColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPleochroism
            End Get
        End Property

        Public ReadOnly Property AnisotropyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnisotropy
            End Get
        End Property

        Public ReadOnly Property IRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIR
            End Get
        End Property

        Public ReadOnly Property RF546Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRF546
            End Get
        End Property

        Public ReadOnly Property RF589Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRF589
            End Get
        End Property

        Public ReadOnly Property ColorIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorIndex
            End Get
        End Property

        Public ReadOnly Property VHNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVHN
            End Get
        End Property

        Public ReadOnly Property PolHardnessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolHardness
            End Get
        End Property

        Public ReadOnly Property CleavageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleavage
            End Get
        End Property

        Public ReadOnly Property FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForm
            End Get
        End Property

        Public ReadOnly Property FeaturesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeatures
            End Get
        End Property

        Public ReadOnly Property ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModel
            End Get
        End Property

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property AlterationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlteration
            End Get
        End Property

        Public ReadOnly Property AssocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssoc
            End Get
        End Property

        Public ReadOnly Property Image1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage1
            End Get
        End Property

        Public ReadOnly Property Image2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage2
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for Project2Opt row events, taking a Project2OptRowChangeEvent in the same
    ''' sender-then-data shape as the Phys delegates.
    ''' </summary>
    Public Delegate Sub Project2OptRowChangeEventHandler(ByVal sender As Object, ByVal e As Project2OptRowChangeEvent)

    Public Class Project2OptRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Row As Project2OptRow
        Public ReadOnly Action As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Row and Action are set only here. Me. is needed so the ReadOnly fields, not the
        ''' parameters of the same name, receive the values.
        ''' </summary>
        Public Sub New(ByVal row As Project2OptRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class Project3OptDataTable
        ''' <summary>
        ''' Handlers of these events receive a Project3OptRowChangeEvent carrying the Project3OptRow
        ''' and its DataRowAction.
        ''' </summary>
        Public Event Project3OptRowChanging As Project3OptRowChangeEventHandler
        Public Event Project3OptRowChanged As Project3OptRowChangeEventHandler
        Public Event Project3OptRowDeleting As Project3OptRowChangeEventHandler

        ''' <summary>
        ''' Same getter pattern, following the Optical column order from Ore through ID. Member
        ''' names use underscores where the Optical column names have spaces.
        ''' </summary>
        Public ReadOnly Property OreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOre
            End Get
        End Property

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

        Public ReadOnly Property PleochroismColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPleochroism
            End Get
        End Property

        Public ReadOnly Property AnisotropyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnisotropy
            End Get
        End Property

        Public ReadOnly Property IRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIR
            End Get
        End Property

        Public ReadOnly Property RF546Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRF546
            End Get
        End Property

        Public ReadOnly Property RF589Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRF589
            End Get
        End Property

        Public ReadOnly Property ColorIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorIndex
            End Get
        End Property

        Public ReadOnly Property VHNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVHN
            End Get
        End Property

        Public ReadOnly Property PolHardnessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolHardness
            End Get
        End Property

        Public ReadOnly Property CleavageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleavage
            End Get
        End Property

        Public ReadOnly Property FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForm
            End Get
        End Property

        Public ReadOnly Property FeaturesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeatures
            End Get
        End Property

        Public ReadOnly Property ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModel
            End Get
        End Property

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Delegate for the Project3Opt events, in the sender-then-event-data shape, so it works with
    ''' AddHandler or Handles.
    ''' </summary>
    Public Delegate Sub Project3OptRowChangeEventHandler(ByVal sender As Object, ByVal e As Project3OptRowChangeEvent)

    Public Class Project3OptRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Row As Project3OptRow
        Public ReadOnly Action As Global.System.Data.DataRowAction

        ''' <summary>
        ''' As in the other event classes, Me. makes the ReadOnly fields the assignment targets.
        ''' Without it, Row would stay Nothing, because the parameter row would be assigned to
        ''' itself.
        ''' </summary>
        Public Sub New(ByVal row As Project3OptRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

End Class

Namespace econminDataSetTableAdapters

    ''' <summary>
    ''' Fills and saves econminDataSet.EconMin2 through Adapter, whose SelectCommand the callers may
    ''' replace; by default it selects the whole table.
    ''' </summary>
    Public Class EconMin2TableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Passes the base the table name and a connection string for the Access file econmin.accdb
        ''' through the ACE OLEDB 12.0 provider, which must be installed for the connection to open.
        ''' At open time, |DataDirectory| in Data Source is replaced by the AppDomain's
        ''' DataDirectory value, so the file is looked for there.
        ''' </summary>
        Public Sub New()
            ' The same connection string is repeated in OpticalTableAdapter. A change to the file
            ' name, provider or database password has to be made in both, or the two adapters will
            ' open different files or one will fail.
            MyBase.New("EconMin2", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\econmin.accdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        End Sub
    End Class

    ''' <summary>
    ''' Fills and saves econminDataSet.Optical through Adapter, whose SelectCommand the callers may
    ''' replace; by default it selects the whole table.
    ''' </summary>
    Public Class OpticalTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Same connection as EconMin2TableAdapter, differing only in the table name Optical handed
        ''' to the base, which matches the name set in OpticalDataTable's constructor.
        ''' </summary>
        Public Sub New()
            ' Keep this string identical to the one in EconMin2TableAdapter, so both tables are
            ' read from and saved to the same database file.
            MyBase.New("Optical", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\econmin.accdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        End Sub
    End Class

End Namespace
