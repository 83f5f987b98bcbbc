Option Strict Off
Option Explicit On

Partial Public Class econminDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Project2OptDataTable
        Inherits Global.System.Data.TypedTableBase(Of Project2OptRow)
        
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
        
        Public Event Project2OptRowChanged As Project2OptRowChangeEventHandler
        
        Public Event Project2OptRowChanging As Project2OptRowChangeEventHandler
        
        Public Event Project2OptRowDeleted As Project2OptRowChangeEventHandler
        
        Public Event Project2OptRowDeleting As Project2OptRowChangeEventHandler
        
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
        Public Function NewProject2OptRow() As Project2OptRow
            Return CType(Me.NewRow,Project2OptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Project2OptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Project2OptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Project2OptRowChangedEvent) Is Nothing) Then
                RaiseEvent Project2OptRowChanged(Me, New Project2OptRowChangeEvent(CType(e.Row,Project2OptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Project2OptRowChangingEvent) Is Nothing) Then
                RaiseEvent Project2OptRowChanging(Me, New Project2OptRowChangeEvent(CType(e.Row,Project2OptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Project2OptRowDeletedEvent) Is Nothing) Then
                RaiseEvent Project2OptRowDeleted(Me, New Project2OptRowChangeEvent(CType(e.Row,Project2OptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Project2OptRowDeletingEvent) Is Nothing) Then
                RaiseEvent Project2OptRowDeleting(Me, New Project2OptRowChangeEvent(CType(e.Row,Project2OptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveProject2OptRow(ByVal row As Project2OptRow)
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
            attribute2.FixedValue = "Project2OptDataTable"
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
    Partial Public Class Project2OptRow
        Inherits Global.System.Data.DataRow
        
        Private tableProject2Opt As Project2OptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProject2Opt = CType(Me.Table,Project2OptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ore() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.OreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ore' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.OreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mineral_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.Mineral_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mineral Name' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.Mineral_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Formula() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.FormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Formula' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Crystal_System() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.Crystal_SystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Crystal System' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.Crystal_SystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Pleochroism() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.PleochroismColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pleochroism' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.PleochroismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anisotropy() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.AnisotropyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anisotropy' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.AnisotropyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IR() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.IRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IR' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.IRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RF546() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.RF546Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RF546' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.RF546Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RF589() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.RF589Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RF589' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.RF589Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ColorIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.ColorIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorIndex' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.ColorIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VHN() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.VHNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VHN' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.VHNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PolHardness() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.PolHardnessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolHardness' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.PolHardnessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cleavage() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.CleavageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cleavage' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.CleavageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Form() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.FormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Form' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.FormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Features() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.FeaturesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Features' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.FeaturesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Model() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Model' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Alteration() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.AlterationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alteration' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.AlterationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Assoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.AssocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assoc' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.AssocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Image1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.Image1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image1' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.Image1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Image2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject2Opt.Image2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image2' in table 'Project2Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject2Opt.Image2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsOreNull() As Boolean
            Return Me.IsNull(Me.tableProject2Opt.OreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetOreNull()
            Me(Me.tableProject2Opt.OreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsMineral_NameNull() As Boolean
            Return Me.IsNull(Me.tableProject2Opt.Mineral_NameColumn)
        End Function
        
    End Class
    
End Class
