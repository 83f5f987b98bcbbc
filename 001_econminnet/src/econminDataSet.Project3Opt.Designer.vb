Partial Public Class econminDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Project3OptDataTable
        Inherits Global.System.Data.TypedTableBase(Of Project3OptRow)
        
        Private columnOre As Global.System.Data.DataColumn
        
        Private columnMineral_Name As Global.System.Data.DataColumn
        
        Private columnFormula As Global.System.Data.DataColumn
        
        Private columnCrystal_System As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnPleochroism As Global.System.Data.DataColumn
        
        Private columnAnisotropy As Global.System.Data.DataColumn
        
        Private columnIR As Global.System.Data.DataColumn
        
        Private columnRF546 As Global.System.Data.DataColumn
        
        Private columnRF589 As Global.System.Data.DataColumn
        
        Private columnColorIndex As Global.System.Data.DataColumn
        
        Private columnVHN As Global.System.Data.DataColumn
        
        Private columnPolHardness As Global.System.Data.DataColumn
        
        Private columnCleavage As Global.System.Data.DataColumn
        
        Private columnForm As Global.System.Data.DataColumn
        
        Private columnFeatures As Global.System.Data.DataColumn
        
        Private columnModel As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnAlteration As Global.System.Data.DataColumn
        
        Private columnAssoc As Global.System.Data.DataColumn
        
        Private columnImage1 As Global.System.Data.DataColumn
        
        Private columnImage2 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Project3OptRowDeleted As Project3OptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddProject3OptRow(ByVal row As Project3OptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddProject3OptRow(ByVal Ore As String, ByVal Mineral_Name As String, ByVal Formula As String, ByVal Crystal_System As String, ByVal Color As String, ByVal Pleochroism As String, ByVal Anisotropy As String, ByVal IR As String, ByVal RF546 As String, ByVal RF589 As String, ByVal ColorIndex As String, ByVal VHN As String, ByVal PolHardness As String, ByVal Cleavage As String, ByVal Form As String, ByVal Features As String, ByVal Model As String, ByVal ID As String, ByVal Alteration As String, ByVal Assoc As String, ByVal Image1 As String, ByVal Image2 As String) As Project3OptRow
            Dim rowProject3OptRow As Project3OptRow = CType(Me.NewRow,Project3OptRow)
            Dim columnValuesArray() As Object = New Object() {Ore, Mineral_Name, Formula, Crystal_System, Color, Pleochroism, Anisotropy, IR, RF546, RF589, ColorIndex, VHN, PolHardness, Cleavage, Form, Features, Model, ID, Alteration, Assoc, Image1, Image2}
            rowProject3OptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProject3OptRow)
            Return rowProject3OptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Project3OptDataTable = CType(MyBase.Clone,Project3OptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Project3OptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOre = MyBase.Columns("Ore")
            Me.columnMineral_Name = MyBase.Columns("Mineral Name")
            Me.columnFormula = MyBase.Columns("Formula")
            Me.columnCrystal_System = MyBase.Columns("Crystal System")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnPleochroism = MyBase.Columns("Pleochroism")
            Me.columnAnisotropy = MyBase.Columns("Anisotropy")
            Me.columnIR = MyBase.Columns("IR")
            Me.columnRF546 = MyBase.Columns("RF546")
            Me.columnRF589 = MyBase.Columns("RF589")
            Me.columnColorIndex = MyBase.Columns("ColorIndex")
            Me.columnVHN = MyBase.Columns("VHN")
            Me.columnPolHardness = MyBase.Columns("PolHardness")
            Me.columnCleavage = MyBase.Columns("Cleavage")
            Me.columnForm = MyBase.Columns("Form")
            Me.columnFeatures = MyBase.Columns("Features")
            Me.columnModel = MyBase.Columns("Model")
            Me.columnID = MyBase.Columns("ID")
            Me.columnAlteration = MyBase.Columns("Alteration")
            Me.columnAssoc = MyBase.Columns("Assoc")
            Me.columnImage1 = MyBase.Columns("Image1")
            Me.columnImage2 = MyBase.Columns("Image2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOre = New Global.System.Data.DataColumn("Ore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOre)
            Me.columnMineral_Name = New Global.System.Data.DataColumn("Mineral Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMineral_Name)
            Me.columnFormula = New Global.System.Data.DataColumn("Formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormula)
            Me.columnCrystal_System = New Global.System.Data.DataColumn("Crystal System", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrystal_System)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnPleochroism = New Global.System.Data.DataColumn("Pleochroism", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPleochroism)
            Me.columnAnisotropy = New Global.System.Data.DataColumn("Anisotropy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnisotropy)
            Me.columnIR = New Global.System.Data.DataColumn("IR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIR)
            Me.columnRF546 = New Global.System.Data.DataColumn("RF546", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRF546)
            Me.columnRF589 = New Global.System.Data.DataColumn("RF589", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRF589)
            Me.columnColorIndex = New Global.System.Data.DataColumn("ColorIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorIndex)
            Me.columnVHN = New Global.System.Data.DataColumn("VHN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVHN)
            Me.columnPolHardness = New Global.System.Data.DataColumn("PolHardness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolHardness)
            Me.columnCleavage = New Global.System.Data.DataColumn("Cleavage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleavage)
            Me.columnForm = New Global.System.Data.DataColumn("Form", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForm)
            Me.columnFeatures = New Global.System.Data.DataColumn("Features", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeatures)
            Me.columnModel = New Global.System.Data.DataColumn("Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnAlteration = New Global.System.Data.DataColumn("Alteration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlteration)
            Me.columnAssoc = New Global.System.Data.DataColumn("Assoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssoc)
            Me.columnImage1 = New Global.System.Data.DataColumn("Image1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage1)
            Me.columnImage2 = New Global.System.Data.DataColumn("Image2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage2)
            Me.columnOre.MaxLength = 255
            Me.columnMineral_Name.MaxLength = 255
            Me.columnFormula.MaxLength = 255
            Me.columnCrystal_System.MaxLength = 255
            Me.columnColor.MaxLength = 255
            Me.columnPleochroism.MaxLength = 255
            Me.columnAnisotropy.MaxLength = 255
            Me.columnIR.MaxLength = 255
            Me.columnRF546.MaxLength = 255
            Me.columnRF589.MaxLength = 255
            Me.columnColorIndex.MaxLength = 255
            Me.columnVHN.MaxLength = 255
            Me.columnPolHardness.MaxLength = 255
            Me.columnCleavage.MaxLength = 255
            Me.columnForm.MaxLength = 255
            Me.columnFeatures.MaxLength = 255
            Me.columnModel.MaxLength = 255
            Me.columnID.MaxLength = 255
            Me.columnAlteration.MaxLength = 255
            Me.columnAssoc.MaxLength = 255
            Me.columnImage1.MaxLength = 50
            Me.columnImage2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProject3OptRow() As Project3OptRow
            Return CType(Me.NewRow,Project3OptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Project3OptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Project3OptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Project3OptRowChangedEvent) Is Nothing) Then
                RaiseEvent Project3OptRowChanged(Me, New Project3OptRowChangeEvent(CType(e.Row,Project3OptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Project3OptRowChangingEvent) Is Nothing) Then
                RaiseEvent Project3OptRowChanging(Me, New Project3OptRowChangeEvent(CType(e.Row,Project3OptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Project3OptRowDeletedEvent) Is Nothing) Then
                RaiseEvent Project3OptRowDeleted(Me, New Project3OptRowChangeEvent(CType(e.Row,Project3OptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Project3OptRowDeletingEvent) Is Nothing) Then
                RaiseEvent Project3OptRowDeleting(Me, New Project3OptRowChangeEvent(CType(e.Row,Project3OptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveProject3OptRow(ByVal row As Project3OptRow)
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
            attribute2.FixedValue = "Project3OptDataTable"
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
    Partial Public Class Project3OptRow
        Inherits Global.System.Data.DataRow
        
        Private tableProject3Opt As Project3OptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProject3Opt = CType(Me.Table,Project3OptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ore() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.OreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ore' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.OreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mineral_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.Mineral_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mineral Name' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.Mineral_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Crystal_System() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.Crystal_SystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Crystal System' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.Crystal_SystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Pleochroism() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.PleochroismColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pleochroism' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.PleochroismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anisotropy() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.AnisotropyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anisotropy' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.AnisotropyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IR() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.IRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IR' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.IRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RF546() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.RF546Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RF546' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.RF546Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RF589() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.RF589Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RF589' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.RF589Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ColorIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.ColorIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorIndex' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.ColorIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VHN() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.VHNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VHN' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.VHNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PolHardness() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.PolHardnessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolHardness' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.PolHardnessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cleavage() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.CleavageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleavage' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.CleavageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Form() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.FormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Form' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.FormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Features() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.FeaturesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Features' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.FeaturesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Model() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Model' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
