Partial Public Class rfmineralsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Project1PhysDataTable
        Inherits Global.System.Data.TypedTableBase(Of Project1PhysRow)

        Private columnMineral_Name As Global.System.Data.DataColumn

        Private columnFormula As Global.System.Data.DataColumn

        Private columnCrystal_System As Global.System.Data.DataColumn

        Private columnColor As Global.System.Data.DataColumn

        Private columnOpacity As Global.System.Data.DataColumn

        Private columnLustre As Global.System.Data.DataColumn

        Private columnMinGroup As Global.System.Data.DataColumn

        Private columnStreak As Global.System.Data.DataColumn

        Private columnHardnessLow As Global.System.Data.DataColumn

        Private columnHardnessHigh As Global.System.Data.DataColumn

        Private columnSGLow As Global.System.Data.DataColumn

        Private columnSGHigh As Global.System.Data.DataColumn

        Private columnCleavages As Global.System.Data.DataColumn

        Private columnCleavage_Direction As Global.System.Data.DataColumn

        Private columnFracture As Global.System.Data.DataColumn

        Private columnHabit As Global.System.Data.DataColumn

        Private columnOther As Global.System.Data.DataColumn

        Private columnComments As Global.System.Data.DataColumn

        Private columnID As Global.System.Data.DataColumn

        Private columnImage1 As Global.System.Data.DataColumn

        Private columnImage2 As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event Project1PhysRowDeleting As Project1PhysRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event Project1PhysRowDeleted As Project1PhysRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Sub AddProject1PhysRow(ByVal row As Project1PhysRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Function AddProject1PhysRow(ByVal Mineral_Name As String, ByVal Formula As String, ByVal Crystal_System As String, ByVal Color As String, ByVal Opacity As String, ByVal Lustre As String, ByVal MinGroup As String, ByVal Streak As String, ByVal HardnessLow As String, ByVal HardnessHigh As String, ByVal SGLow As String, ByVal SGHigh As String, ByVal Cleavages As String, ByVal Cleavage_Direction As String, ByVal Fracture As String, ByVal Habit As String, ByVal Other As String, ByVal Comments As String, ByVal ID As String, ByVal Image1 As String, ByVal Image2 As String) As Project1PhysRow
            Dim rowProject1PhysRow As Project1PhysRow = CType(Me.NewRow, Project1PhysRow)
            Dim columnValuesArray() As Object = New Object() {Mineral_Name, Formula, Crystal_System, Color, Opacity, Lustre, MinGroup, Streak, HardnessLow, HardnessHigh, SGLow, SGHigh, Cleavages, Cleavage_Direction, Fracture, Habit, Other, Comments, ID, Image1, Image2}
            rowProject1PhysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProject1PhysRow)
            Return rowProject1PhysRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Project1PhysDataTable = CType(MyBase.Clone, Project1PhysDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Project1PhysDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Friend Sub InitVars()
            columnMineral_Name = Me.Columns("Mineral Name")
            columnFormula = Me.Columns("Formula")
            columnCrystal_System = Me.Columns("Crystal System")
            columnColor = Me.Columns("Color")
            columnOpacity = Me.Columns("Opacity")
            columnLustre = Me.Columns("Lustre")
            columnMinGroup = Me.Columns("MinGroup")
            columnStreak = Me.Columns("Streak")
            columnHardnessLow = Me.Columns("HardnessLow")
            columnHardnessHigh = Me.Columns("HardnessHigh")
            columnSGLow = Me.Columns("SGLow")
            columnSGHigh = Me.Columns("SGHigh")
            columnCleavages = Me.Columns("Cleavages")
            columnCleavage_Direction = Me.Columns("Cleavage Direction")
            columnFracture = Me.Columns("Fracture")
            columnHabit = Me.Columns("Habit")
            columnOther = Me.Columns("Other")
            columnComments = Me.Columns("Comments")
            columnID = Me.Columns("ID")
            columnImage1 = Me.Columns("Image1")
            columnImage2 = Me.Columns("Image2")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Private Sub InitClass()
            columnMineral_Name = New Global.System.Data.DataColumn("Mineral Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnMineral_Name)
            columnFormula = New Global.System.Data.DataColumn("Formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnFormula)
            columnCrystal_System = New Global.System.Data.DataColumn("Crystal System", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnCrystal_System)
            columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnColor)
            columnOpacity = New Global.System.Data.DataColumn("Opacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnOpacity)
            columnLustre = New Global.System.Data.DataColumn("Lustre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnLustre)
            columnMinGroup = New Global.System.Data.DataColumn("MinGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnMinGroup)
            columnStreak = New Global.System.Data.DataColumn("Streak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnStreak)
            columnHardnessLow = New Global.System.Data.DataColumn("HardnessLow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnHardnessLow)
            columnHardnessHigh = New Global.System.Data.DataColumn("HardnessHigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnHardnessHigh)
            columnSGLow = New Global.System.Data.DataColumn("SGLow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnSGLow)
            columnSGHigh = New Global.System.Data.DataColumn("SGHigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnSGHigh)
            columnCleavages = New Global.System.Data.DataColumn("Cleavages", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnCleavages)
            columnCleavage_Direction = New Global.System.Data.DataColumn("Cleavage Direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnCleavage_Direction)
            columnFracture = New Global.System.Data.DataColumn("Fracture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnFracture)
            columnHabit = New Global.System.Data.DataColumn("Habit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnHabit)
            columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnOther)
            columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnComments)
            columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnID)
            columnImage1 = New Global.System.Data.DataColumn("Image1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnImage1)
            columnImage2 = New Global.System.Data.DataColumn("Image2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(columnImage2)
            columnMineral_Name.MaxLength = 50
            columnFormula.MaxLength = 50
            columnCrystal_System.MaxLength = 50
            columnColor.MaxLength = 255
            columnOpacity.MaxLength = 50
            columnLustre.MaxLength = 50
            columnMinGroup.MaxLength = 50
            columnStreak.MaxLength = 50
            columnHardnessLow.MaxLength = 50
            columnHardnessHigh.MaxLength = 50
            columnSGLow.MaxLength = 50
            columnSGHigh.MaxLength = 50
            columnCleavages.MaxLength = 50
            columnCleavage_Direction.MaxLength = 255
            columnFracture.MaxLength = 250
            columnHabit.MaxLength = 255
            columnOther.MaxLength = 250
            columnComments.MaxLength = 255
            columnID.MaxLength = 255
            columnImage1.MaxLength = 50
            columnImage2.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Function NewProject1PhysRow() As Project1PhysRow
            Return CType(Me.NewRow, Project1PhysRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Project1PhysRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Project1PhysRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Project1PhysRowChangedEvent) Is Nothing) Then
                RaiseEvent Project1PhysRowChanged(Me, New Project1PhysRowChangeEvent(CType(e.Row, Project1PhysRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Project1PhysRowChangingEvent) Is Nothing) Then
                RaiseEvent Project1PhysRowChanging(Me, New Project1PhysRowChangeEvent(CType(e.Row, Project1PhysRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Project1PhysRowDeletedEvent) Is Nothing) Then
                RaiseEvent Project1PhysRowDeleted(Me, New Project1PhysRowChangeEvent(CType(e.Row, Project1PhysRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Project1PhysRowDeletingEvent) Is Nothing) Then
                RaiseEvent Project1PhysRowDeleting(Me, New Project1PhysRowChangeEvent(CType(e.Row, Project1PhysRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Sub RemoveProject1PhysRow(ByVal row As Project1PhysRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As rfmineralsDataSet = New rfmineralsDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Project1PhysDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Partial Public Class Project1PhysRow
        Inherits Global.System.Data.DataRow

        Private tableProject1Phys As Project1PhysDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProject1Phys = CType(Me.Table, Project1PhysDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Mineral_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.Mineral_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mineral Name' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.Mineral_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Formula() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.FormulaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.FormulaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Crystal_System() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.Crystal_SystemColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Crystal System' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.Crystal_SystemColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Color() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.ColorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.ColorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Opacity() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.OpacityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opacity' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.OpacityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Lustre() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.LustreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lustre' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.LustreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property MinGroup() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.MinGroupColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinGroup' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.MinGroupColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Streak() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.StreakColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Streak' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.StreakColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property HardnessLow() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.HardnessLowColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HardnessLow' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.HardnessLowColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property HardnessHigh() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.HardnessHighColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HardnessHigh' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.HardnessHighColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property SGLow() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.SGLowColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGLow' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.SGLowColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property SGHigh() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.SGHighColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGHigh' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.SGHighColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Cleavages() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.CleavagesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleavages' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.CleavagesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Cleavage_Direction() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.Cleavage_DirectionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleavage Direction' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.Cleavage_DirectionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property Fracture() As String
            Get
                Try
                    Return CType(Me(Me.tableProject1Phys.FractureColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fracture' in table 'Project1Phys' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableProject1Phys.FractureColumn) = value
            End Set
        End Property

    End Class

End Class
