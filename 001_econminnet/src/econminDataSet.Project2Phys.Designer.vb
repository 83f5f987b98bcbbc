Partial Public Class econminDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Project2PhysDataTable
        Inherits Global.System.Data.TypedTableBase(Of Project2PhysRow)
        
        Private _OreColumn As Global.System.Data.DataColumn
        
        Private _UsesColumn As Global.System.Data.DataColumn
        
        Private _Mineral_NameColumn As Global.System.Data.DataColumn
        
        Private _FormulaColumn As Global.System.Data.DataColumn
        
        Private _Crystal_SystemColumn As Global.System.Data.DataColumn
        
        Private _ColorColumn As Global.System.Data.DataColumn
        
        Private _OpacityColumn As Global.System.Data.DataColumn
        
        Private _LustreColumn As Global.System.Data.DataColumn
        
        Private _StreakColumn As Global.System.Data.DataColumn
        
        Private _HardnessLowColumn As Global.System.Data.DataColumn
        
        Private _HardnessHighColumn As Global.System.Data.DataColumn
        
        Private _SGLowColumn As Global.System.Data.DataColumn
        
        Private _SGHighColumn As Global.System.Data.DataColumn
        
        Private _CleavagesColumn As Global.System.Data.DataColumn
        
        Private _Cleavage_DirectionColumn As Global.System.Data.DataColumn
        
        Private _FractureColumn As Global.System.Data.DataColumn
        
        Private _HabitColumn As Global.System.Data.DataColumn
        
        Private _ModelColumn As Global.System.Data.DataColumn
        
        Private _OtherColumn As Global.System.Data.DataColumn
        
        Private _IDColumn As Global.System.Data.DataColumn
        
        Private _Image1Column As Global.System.Data.DataColumn
        
        Private _Image2Column As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Project2PhysDataTable = CType(MyBase.Clone, Project2PhysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Project2PhysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me._OreColumn = MyBase.Columns("Ore")
            Me._UsesColumn = MyBase.Columns("Uses")
            Me._Mineral_NameColumn = MyBase.Columns("Mineral Name")
            Me._FormulaColumn = MyBase.Columns("Formula")
            Me._Crystal_SystemColumn = MyBase.Columns("Crystal System")
            Me._ColorColumn = MyBase.Columns("Color")
            Me._OpacityColumn = MyBase.Columns("Opacity")
            Me._LustreColumn = MyBase.Columns("Lustre")
            Me._StreakColumn = MyBase.Columns("Streak")
            Me._HardnessLowColumn = MyBase.Columns("HardnessLow")
            Me._HardnessHighColumn = MyBase.Columns("HardnessHigh")
            Me._SGLowColumn = MyBase.Columns("SGLow")
            Me._SGHighColumn = MyBase.Columns("SGHigh")
            Me._CleavagesColumn = MyBase.Columns("Cleavages")
            Me._Cleavage_DirectionColumn = MyBase.Columns("Cleavage Direction")
            Me._FractureColumn = MyBase.Columns("Fracture")
            Me._HabitColumn = MyBase.Columns("Habit")
            Me._ModelColumn = MyBase.Columns("Model")
            Me._OtherColumn = MyBase.Columns("Other")
            Me._IDColumn = MyBase.Columns("ID")
            Me._Image1Column = MyBase.Columns("Image1")
            Me._Image2Column = MyBase.Columns("Image2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me._OreColumn = New Global.System.Data.DataColumn("Ore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._OreColumn)
            Me._UsesColumn = New Global.System.Data.DataColumn("Uses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._UsesColumn)
            Me._Mineral_NameColumn = New Global.System.Data.DataColumn("Mineral Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._Mineral_NameColumn)
            Me._FormulaColumn = New Global.System.Data.DataColumn("Formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._FormulaColumn)
            Me._Crystal_SystemColumn = New Global.System.Data.DataColumn("Crystal System", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._Crystal_SystemColumn)
            Me._ColorColumn = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ColorColumn)
            Me._OpacityColumn = New Global.System.Data.DataColumn("Opacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._OpacityColumn)
            Me._LustreColumn = New Global.System.Data.DataColumn("Lustre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._LustreColumn)
            Me._StreakColumn = New Global.System.Data.DataColumn("Streak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._StreakColumn)
            Me._HardnessLowColumn = New Global.System.Data.DataColumn("HardnessLow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._HardnessLowColumn)
            Me._HardnessHighColumn = New Global.System.Data.DataColumn("HardnessHigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._HardnessHighColumn)
            Me._SGLowColumn = New Global.System.Data.DataColumn("SGLow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._SGLowColumn)
            Me._SGHighColumn = New Global.System.Data.DataColumn("SGHigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._SGHighColumn)
            Me._CleavagesColumn = New Global.System.Data.DataColumn("Cleavages", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._CleavagesColumn)
            Me._Cleavage_DirectionColumn = New Global.System.Data.DataColumn("Cleavage Direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._Cleavage_DirectionColumn)
            Me._FractureColumn = New Global.System.Data.DataColumn("Fracture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._FractureColumn)
            Me._HabitColumn = New Global.System.Data.DataColumn("Habit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._HabitColumn)
            Me._ModelColumn = New Global.System.Data.DataColumn("Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ModelColumn)
            Me._OtherColumn = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._OtherColumn)
            Me._IDColumn = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._IDColumn)
            Me._Image1Column = New Global.System.Data.DataColumn("Image1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._Image1Column)
            Me._Image2Column = New Global.System.Data.DataColumn("Image2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._Image2Column)
            Me._OreColumn.MaxLength = 255
            Me._UsesColumn.MaxLength = 255
            Me._Mineral_NameColumn.MaxLength = 255
            Me._FormulaColumn.MaxLength = 255
            Me._Crystal_SystemColumn.MaxLength = 255
            Me._ColorColumn.MaxLength = 255
            Me._OpacityColumn.MaxLength = 255
            Me._LustreColumn.MaxLength = 255
            Me._StreakColumn.MaxLength = 255
            Me._HardnessLowColumn.MaxLength = 255
            Me._HardnessHighColumn.MaxLength = 255
            Me._SGLowColumn.MaxLength = 255
            Me._SGHighColumn.MaxLength = 255
            Me._CleavagesColumn.MaxLength = 255
            Me._Cleavage_DirectionColumn.MaxLength = 255
            Me._FractureColumn.MaxLength = 255
            Me._HabitColumn.MaxLength = 255
            Me._ModelColumn.MaxLength = 255
            Me._OtherColumn.MaxLength = 255
            Me._IDColumn.MaxLength = 255
            Me._Image1Column.MaxLength = 50
            Me._Image2Column.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProject2PhysRow() As Project2PhysRow
            Return CType(Me.NewRow,Project2PhysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Project2PhysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Project2PhysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Project2PhysRowChanged(Me, New Project2PhysRowChangeEvent(CType(e.Row,Project2PhysRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Project2PhysRowChanging(Me, New Project2PhysRowChangeEvent(CType(e.Row,Project2PhysRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Project2PhysRowDeleted(Me, New Project2PhysRowChangeEvent(CType(e.Row,Project2PhysRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Project2PhysRowDeleting(Me, New Project2PhysRowChangeEvent(CType(e.Row,Project2PhysRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveProject2PhysRow(ByVal row As Project2PhysRow)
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
            attribute2.FixedValue = "Project2PhysDataTable"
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
    Partial Public Class Project2PhysRow
        Inherits Global.System.Data.DataRow
        
        Private tableProject2Phys As Project2PhysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProject2Phys = CType(Me.Table,Project2PhysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ore() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.OreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ore' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.OreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Uses() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.UsesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uses' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.UsesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mineral_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.Mineral_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mineral Name' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.Mineral_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Crystal_System() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.Crystal_SystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Crystal System' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.Crystal_SystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Opacity() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.OpacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opacity' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.OpacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Lustre() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.LustreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lustre' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.LustreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Streak() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.StreakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Streak' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.StreakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HardnessLow() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.HardnessLowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HardnessLow' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.HardnessLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HardnessHigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.HardnessHighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HardnessHigh' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.HardnessHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SGLow() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.SGLowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGLow' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.SGLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SGHigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.SGHighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGHigh' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.SGHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cleavages() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.CleavagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleavages' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.CleavagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cleavage_Direction() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.Cleavage_DirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleavage Direction' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.Cleavage_DirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fracture() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.FractureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fracture' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.FractureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Habit() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.HabitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Habit' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.HabitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Model() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Model' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Other() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Image1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Phys.Image1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image1' in table 'Project2Phys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Phys.Image1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
