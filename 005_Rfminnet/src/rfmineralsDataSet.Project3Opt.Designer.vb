Option Strict Off
Option Explicit On

Partial Public Class rfmineralsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Project3OptDataTable
        Inherits Global.System.Data.TypedTableBase(Of Project3OptRow)
        
        Private columnMineral_Name As Global.System.Data.DataColumn
        
        Private columnFormula As Global.System.Data.DataColumn
        
        Private columnCrystal_System As Global.System.Data.DataColumn
        
        Private columnMinGroup As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnForm As Global.System.Data.DataColumn
        
        Private columnRelief As Global.System.Data.DataColumn
        
        Private columnBirefringence As Global.System.Data.DataColumn
        
        Private column2V As Global.System.Data.DataColumn
        
        Private columnNalpha As Global.System.Data.DataColumn
        
        Private columnNbeta As Global.System.Data.DataColumn
        
        Private columnNgamma As Global.System.Data.DataColumn
        
        Private columnOpticalSign As Global.System.Data.DataColumn
        
        Private columnOrientation As Global.System.Data.DataColumn
        
        Private columnTwinning As Global.System.Data.DataColumn
        
        Private columnPleochroism As Global.System.Data.DataColumn
        
        Private columnCleavage As Global.System.Data.DataColumn
        
        Private columnExtinction As Global.System.Data.DataColumn
        
        Private columnAlteration As Global.System.Data.DataColumn
        
        Private columnFeatures As Global.System.Data.DataColumn
        
        Private columnOccurrence As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnImage1 As Global.System.Data.DataColumn
        
        Private columnImage2 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Project3OptRowChanging As Project3OptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Project3OptRowChanged As Project3OptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Project3OptRowDeleting As Project3OptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Project3OptRowDeleted As Project3OptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OpticalSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpticalSign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrientationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrientation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TwinningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTwinning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PleochroismColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPleochroism
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CleavageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleavage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExtinctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtinction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AlterationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlteration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FeaturesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeatures
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OccurrenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOccurrence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Image1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Image2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Project3OptRow
            Get
                Return CType(Me.Rows(index),Project3OptRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddProject3OptRow(ByVal row As Project3OptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddProject3OptRow( _
                    ByVal Mineral_Name As String,  _
                    ByVal Formula As String,  _
                    ByVal Crystal_System As String,  _
                    ByVal MinGroup As String,  _
                    ByVal Color As String,  _
                    ByVal Form As String,  _
                    ByVal Relief As String,  _
                    ByVal Birefringence As String,  _
                    ByVal _2V As String,  _
                    ByVal Nalpha As String,  _
                    ByVal Nbeta As String,  _
                    ByVal Ngamma As String,  _
                    ByVal OpticalSign As String,  _
                    ByVal Orientation As String,  _
                    ByVal Twinning As String,  _
                    ByVal Pleochroism As String,  _
                    ByVal Cleavage As String,  _
                    ByVal Extinction As String,  _
                    ByVal Alteration As String,  _
                    ByVal Features As String,  _
                    ByVal Occurrence As String,  _
                    ByVal ID As String,  _
                    ByVal Image1 As String,  _
                    ByVal Image2 As String) As Project3OptRow
            Dim rowProject3OptRow As Project3OptRow = CType(Me.NewRow,Project3OptRow)
            Dim columnValuesArray() As Object = New Object() {Mineral_Name, Formula, Crystal_System, MinGroup, Color, Form, Relief, Birefringence, _2V, Nalpha, Nbeta, Ngamma, OpticalSign, Orientation, Twinning, Pleochroism, Cleavage, Extinction, Alteration, Features, Occurrence, ID, Image1, Image2}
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
            Me.columnMineral_Name = MyBase.Columns("Mineral Name")
            Me.columnFormula = MyBase.Columns("Formula")
            Me.columnCrystal_System = MyBase.Columns("Crystal System")
            Me.columnMinGroup = MyBase.Columns("MinGroup")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnForm = MyBase.Columns("Form")
            Me.columnRelief = MyBase.Columns("Relief")
            Me.columnBirefringence = MyBase.Columns("Birefringence")
            Me.column2V = MyBase.Columns("2V")
            Me.columnNalpha = MyBase.Columns("Nalpha")
            Me.columnNbeta = MyBase.Columns("Nbeta")
            Me.columnNgamma = MyBase.Columns("Ngamma")
            Me.columnOpticalSign = MyBase.Columns("OpticalSign")
            Me.columnOrientation = MyBase.Columns("Orientation")
            Me.columnTwinning = MyBase.Columns("Twinning")
            Me.columnPleochroism = MyBase.Columns("Pleochroism")
            Me.columnCleavage = MyBase.Columns("Cleavage")
            Me.columnExtinction = MyBase.Columns("Extinction")
            Me.columnAlteration = MyBase.Columns("Alteration")
            Me.columnFeatures = MyBase.Columns("Features")
            Me.columnOccurrence = MyBase.Columns("Occurrence")
            Me.columnID = MyBase.Columns("ID")
            Me.columnImage1 = MyBase.Columns("Image1")
            Me.columnImage2 = MyBase.Columns("Image2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMineral_Name = New Global.System.Data.DataColumn("Mineral Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMineral_Name)
            Me.columnFormula = New Global.System.Data.DataColumn("Formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormula)
            Me.columnCrystal_System = New Global.System.Data.DataColumn("Crystal System", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrystal_System)
            Me.columnMinGroup = New Global.System.Data.DataColumn("MinGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinGroup)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnForm = New Global.System.Data.DataColumn("Form", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForm)
            Me.columnRelief = New Global.System.Data.DataColumn("Relief", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelief)
            Me.columnBirefringence = New Global.System.Data.DataColumn("Birefringence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirefringence)
            Me.column2V = New Global.System.Data.DataColumn("2V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2V.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2V")
            Me.column2V.ExtendedProperties.Add("Generator_UserColumnName", "2V")
            MyBase.Columns.Add(Me.column2V)
            Me.columnNalpha = New Global.System.Data.DataColumn("Nalpha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNalpha)
            Me.columnNbeta = New Global.System.Data.DataColumn("Nbeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNbeta)
            Me.columnNgamma = New Global.System.Data.DataColumn("Ngamma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNgamma)
            Me.columnOpticalSign = New Global.System.Data.DataColumn("OpticalSign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpticalSign)
            Me.columnOrientation = New Global.System.Data.DataColumn("Orientation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrientation)
            Me.columnTwinning = New Global.System.Data.DataColumn("Twinning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTwinning)
            Me.columnPleochroism = New Global.System.Data.DataColumn("Pleochroism", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPleochroism)
            Me.columnCleavage = New Global.System.Data.DataColumn("Cleavage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleavage)
            Me.columnExtinction = New Global.System.Data.DataColumn("Extinction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtinction)
            Me.columnAlteration = New Global.System.Data.DataColumn("Alteration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlteration)
            Me.columnFeatures = New Global.System.Data.DataColumn("Features", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeatures)
            Me.columnOccurrence = New Global.System.Data.DataColumn("Occurrence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccurrence)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnImage1 = New Global.System.Data.DataColumn("Image1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage1)
            Me.columnImage2 = New Global.System.Data.DataColumn("Image2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage2)
            Me.columnMineral_Name.MaxLength = 255
            Me.columnFormula.MaxLength = 50
            Me.columnCrystal_System.MaxLength = 50
            Me.columnMinGroup.MaxLength = 50
            Me.columnColor.MaxLength = 255
            Me.columnForm.MaxLength = 255
            Me.columnRelief.MaxLength = 255
            Me.columnBirefringence.MaxLength = 255
            Me.column2V.MaxLength = 50
            Me.columnNalpha.MaxLength = 50
            Me.columnNbeta.MaxLength = 50
            Me.columnNgamma.MaxLength = 50
            Me.columnOpticalSign.MaxLength = 255
            Me.columnOrientation.MaxLength = 255
            Me.columnTwinning.MaxLength = 255
            Me.columnPleochroism.MaxLength = 255
            Me.columnCleavage.MaxLength = 255
            Me.columnExtinction.MaxLength = 250
            Me.columnAlteration.MaxLength = 255
            Me.columnFeatures.MaxLength = 250
            Me.columnOccurrence.MaxLength = 255
            Me.columnID.MaxLength = 255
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
            Dim ds As rfmineralsDataSet = New rfmineralsDataSet()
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
        Public Property MinGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject3Opt.MinGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinGroup' in table 'Project3Opt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject3Opt.MinGroupColumn) = value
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
        
    End Class
    
End Class
