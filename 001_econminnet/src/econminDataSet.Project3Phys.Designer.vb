Option Strict Off
Option Explicit On

Partial Public Class econminDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Project3PhysDataTable
        Inherits Global.System.Data.TypedTableBase(Of Project3PhysRow)
        
        Private columnOre As Global.System.Data.DataColumn
        
        Private columnUses As Global.System.Data.DataColumn
        
        Private columnMineral_Name As Global.System.Data.DataColumn
        
        Private columnFormula As Global.System.Data.DataColumn
        
        Private columnCrystal_System As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnOpacity As Global.System.Data.DataColumn
        
        Private columnLustre As Global.System.Data.DataColumn
        
        Private columnStreak As Global.System.Data.DataColumn
        
        Private columnHardnessLow As Global.System.Data.DataColumn
        
        Private columnHardnessHigh As Global.System.Data.DataColumn
        
        Private columnSGLow As Global.System.Data.DataColumn
        
        Private columnSGHigh As Global.System.Data.DataColumn
        
        Private columnCleavages As Global.System.Data.DataColumn
        
        Private columnCleavage_Direction As Global.System.Data.DataColumn
        
        Private columnFracture As Global.System.Data.DataColumn
        
        Private columnHabit As Global.System.Data.DataColumn
        
        Private columnModel As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnImage1 As Global.System.Data.DataColumn
        
        Private columnImage2 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Project3PhysRowDeleting As Project3PhysRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Project3PhysRowDeleted As Project3PhysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddProject3PhysRow(ByVal row As Project3PhysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddProject3PhysRow(ByVal Ore As String, ByVal Uses As String, ByVal Mineral_Name As String, ByVal Formula As String, ByVal Crystal_System As String, ByVal Color As String, ByVal Opacity As String, ByVal Lustre As String, ByVal Streak As String, ByVal HardnessLow As String, ByVal HardnessHigh As String, ByVal SGLow As String, ByVal SGHigh As String, ByVal Cleavages As String, ByVal Cleavage_Direction As String, ByVal Fracture As String, ByVal Habit As String, ByVal Model As String, ByVal Other As String, ByVal ID As String, ByVal Image1 As String, ByVal Image2 As String) As Project3PhysRow
            Dim rowProject3PhysRow As Project3PhysRow = CType(Me.NewRow,Project3PhysRow)
            Dim columnValuesArray() As Object = New Object() {Ore, Uses, Mineral_Name, Formula, Crystal_System, Color, Opacity, Lustre, Streak, HardnessLow, HardnessHigh, SGLow, SGHigh, Cleavages, Cleavage_Direction, Fracture, Habit, Model, Other, ID, Image1, Image2}
            rowProject3PhysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProject3PhysRow)
            Return rowProject3PhysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Project3PhysDataTable = CType(MyBase.Clone,Project3PhysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Project3PhysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOre = MyBase.Columns("Ore")
            Me.columnUses = MyBase.Columns("Uses")
            Me.columnMineral_Name = MyBase.Columns("Mineral Name")
            Me.columnFormula = MyBase.Columns("Formula")
            Me.columnCrystal_System = MyBase.Columns("Crystal System")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnOpacity = MyBase.Columns("Opacity")
            Me.columnLustre = MyBase.Columns("Lustre")
            Me.columnStreak = MyBase.Columns("Streak")
            Me.columnHardnessLow = MyBase.Columns("HardnessLow")
            Me.columnHardnessHigh = MyBase.Columns("HardnessHigh")
            Me.columnSGLow = MyBase.Columns("SGLow")
            Me.columnSGHigh = MyBase.Columns("SGHigh")
            Me.columnCleavages = MyBase.Columns("Cleavages")
            Me.columnCleavage_Direction = MyBase.Columns("Cleavage Direction")
            Me.columnFracture = MyBase.Columns("Fracture")
            Me.columnHabit = MyBase.Columns("Habit")
            Me.columnModel = MyBase.Columns("Model")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnID = MyBase.Columns("ID")
            Me.columnImage1 = MyBase.Columns("Image1")
            Me.columnImage2 = MyBase.Columns("Image2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOre = New Global.System.Data.DataColumn("Ore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOre)
            Me.columnUses = New Global.System.Data.DataColumn("Uses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUses)
            Me.columnMineral_Name = New Global.System.Data.DataColumn("Mineral Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMineral_Name)
            Me.columnFormula = New Global.System.Data.DataColumn("Formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormula)
            Me.columnCrystal_System = New Global.System.Data.DataColumn("Crystal System", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrystal_System)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnOpacity = New Global.System.Data.DataColumn("Opacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpacity)
            Me.columnLustre = New Global.System.Data.DataColumn("Lustre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLustre)
            Me.columnStreak = New Global.System.Data.DataColumn("Streak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreak)
            Me.columnHardnessLow = New Global.System.Data.DataColumn("HardnessLow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHardnessLow)
            Me.columnHardnessHigh = New Global.System.Data.DataColumn("HardnessHigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHardnessHigh)
            Me.columnSGLow = New Global.System.Data.DataColumn("SGLow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGLow)
            Me.columnSGHigh = New Global.System.Data.DataColumn("SGHigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGHigh)
            Me.columnCleavages = New Global.System.Data.DataColumn("Cleavages", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleavages)
            Me.columnCleavage_Direction = New Global.System.Data.DataColumn("Cleavage Direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleavage_Direction)
            Me.columnFracture = New Global.System.Data.DataColumn("Fracture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFracture)
            Me.columnHabit = New Global.System.Data.DataColumn("Habit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHabit)
            Me.columnModel = New Global.System.Data.DataColumn("Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnImage1 = New Global.System.Data.DataColumn("Image1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage1)
            Me.columnImage2 = New Global.System.Data.DataColumn("Image2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage2)
            Me.columnOre.MaxLength = 255
            Me.columnUses.MaxLength = 255
            Me.columnMineral_Name.MaxLength = 255
            Me.columnFormula.MaxLength = 255
            Me.columnCrystal_System.MaxLength = 255
            Me.columnColor.MaxLength = 255
            Me.columnOpacity.MaxLength = 255
            Me.columnLustre.MaxLength = 255
            Me.columnStreak.MaxLength = 255
            Me.columnHardnessLow.MaxLength = 255
            Me.columnHardnessHigh.MaxLength = 255
            Me.columnSGLow.MaxLength = 255
            Me.columnSGHigh.MaxLength = 255
            Me.columnCleavages.MaxLength = 255
            Me.columnCleavage_Direction.MaxLength = 255
            Me.columnFracture.MaxLength = 255
            Me.columnHabit.MaxLength = 255
            Me.columnModel.MaxLength = 255
            Me.columnOther.MaxLength = 255
            Me.columnID.MaxLength = 255
            Me.columnImage1.MaxLength = 50
            Me.columnImage2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProject3PhysRow() As Project3PhysRow
            Return CType(Me.NewRow,Project3PhysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Project3PhysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Project3PhysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Project3PhysRowChangedEvent) Is Nothing) Then
                RaiseEvent Project3PhysRowChanged(Me, New Project3PhysRowChangeEvent(CType(e.Row,Project3PhysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Project3PhysRowChangingEvent) Is Nothing) Then
                RaiseEvent Project3PhysRowChanging(Me, New Project3PhysRowChangeEvent(CType(e.Row,Project3PhysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Project3PhysRowDeletedEvent) Is Nothing) Then
                RaiseEvent Project3PhysRowDeleted(Me, New Project3PhysRowChangeEvent(CType(e.Row,Project3PhysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Project3PhysRowDeletingEvent) Is Nothing) Then
                RaiseEvent Project3PhysRowDeleting(Me, New Project3PhysRowChangeEvent(CType(e.Row,Project3PhysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveProject3PhysRow(ByVal row As Project3PhysRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As econminDataSet = New econminDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Project3PhysDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Project3PhysRow
        Inherits Global.System.Data.DataRow
        
        Private tableProject3Phys As Project3PhysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProject3Phys = CType(Me.Table,Project3PhysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ore() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.OreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ore' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.OreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Uses() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.UsesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uses' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.UsesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mineral_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.Mineral_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mineral Name' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.Mineral_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Crystal_System() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.Crystal_SystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Crystal System' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.Crystal_SystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Opacity() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.OpacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opacity' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.OpacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Lustre() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.LustreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lustre' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.LustreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Streak() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.StreakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Streak' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.StreakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HardnessLow() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.HardnessLowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HardnessLow' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.HardnessLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HardnessHigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.HardnessHighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HardnessHigh' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.HardnessHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SGLow() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.SGLowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGLow' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.SGLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SGHigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.SGHighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGHigh' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.SGHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cleavages() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.CleavagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleavages' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.CleavagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cleavage_Direction() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Phys.Cleavage_DirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleavage Direction' in table 'Project3Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Phys.Cleavage_DirectionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
