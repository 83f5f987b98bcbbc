Imports WRDBNet

''' <summary>002's Rocks window and its QueryPetro search window behind the licence check, as a
''' user works them: browse, search, Refresh, Print Record and Copy Record, then the rules the
''' search rests on, and the picture and About windows it opens. Each test opens new windows
''' on its own copy of petrographic.accdb.</summary>
Public Class P002_RocksTests
    Implements IDisposable

    Private ReadOnly Db As String = UseCopyOf("002_WRDBNet", "petrographic")
    Private Const NoMatches As String = "No Matches, Try Entering Different Search Terms"
    Private Shared ReadOnly All As String() = {"Basalt", "Gneiss", "Granite", "Limestone", "Marble", "Sandstone"}

    Private Function Window() As Rocks
        Dim w As Rocks = WRDBNet.My.MyProject.Forms.Rocks
        w.Show()
        Pump()
        Return w
    End Function

    ''' <summary>Query... on the Rocks window: the QueryPetro window it shows.</summary>
    Private Function Query(ByVal w As Rocks) As QueryPetro
        w.Button3.PerformClick()
        Pump()
        Return WRDBNet.My.MyProject.Forms.QueryPetro
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        WRDBNet.My.MyProject.Forms.QueryPetro = Nothing
        WRDBNet.My.MyProject.Forms.ShowPicture = Nothing
        WRDBNet.My.MyProject.Forms.AboutBox1 = Nothing
        WRDBNet.My.MyProject.Forms.Rocks = Nothing
        Pump()
    End Sub

    Private Shared Function Listed(ByVal w As Rocks) As String()
        Return Enumerable.Range(1, w.BindingSource1.Count).Select(Function(r) w.Grid1.Cell(r, 1).Text).ToArray()
    End Function

    <Fact>
    Public Sub BrowseListsRockNamesAndTheDetailsFollowTheRow()
        Dim w As Rocks = Window()
        Assert.Equal("6 Records", w.TextBox20.Text)
        Assert.Equal(All, Listed(w))
        Assert.True(w.Grid1.Column(1).Visible)
        Assert.False(w.Grid1.Column(2).Visible)
        Assert.Equal("Basalt", w.TextBox1.Text)
        w.Grid1.Cell(3, 1).SetFocus()
        Assert.Equal("Granite", w.TextBox1.Text)
        Assert.Equal("Igneous", w.TextBox2.Text)
        Assert.Equal("Plutonic", w.TextBox4.Text)
        Assert.Equal("1", w.TextBox19.Text)
        Assert.Equal("https://en.wikipedia.org/wiki/Granite", w.TextBox11.Text)
    End Sub

    <Fact>
    Public Sub SearchListsTheMatchesThenNewQueryClearsAndCancelHides()
        Dim w As Rocks = Window()
        Dim q As QueryPetro = Query(w)
        Assert.Contains("Quartz", q.ComboBox4.Items.Cast(Of String)())
        q.ComboBox1.Text = "Igneous"
        q.ComboBox4.Text = "Quartz"
        Assert.Empty(CloseBoxesDuring(Sub() q.Button1.PerformClick()))
        Assert.Equal("1 Matches", w.TextBox20.Text)
        Assert.Equal({"Granite"}, Listed(w))
        ' Row 1 stays active with Granite under it instead of Basalt: the record follows.
        Assert.Equal({"Granite", "1"}, {w.TextBox1.Text, w.TextBox19.Text})
        q.Button2.PerformClick()
        Assert.Equal("", q.ComboBox1.Text & q.ComboBox4.Text)
        q.Button3.PerformClick()
        Assert.False(q.Visible)
    End Sub

    <Fact>
    Public Sub SearchWithoutMatchesSaysSoAndListsEveryRock()
        Dim w As Rocks = Window()
        Dim q As QueryPetro = Query(w)
        q.TextBox1.Text = "Obsidian"
        Assert.Equal({NoMatches}, CloseBoxesDuring(Sub() q.Button1.PerformClick()))
        Assert.Equal("6 Records", w.TextBox20.Text)
        Assert.Equal(All, Listed(w))
    End Sub

    <Fact>
    Public Sub RefreshListsEveryRockAgain()
        Dim w As Rocks = Window()
        Dim q As QueryPetro = Query(w)
        q.ComboBox1.Text = "Sedimentary"
        q.Button1.PerformClick()
        Assert.Equal("2 Matches", w.TextBox20.Text)
        w.Button4.PerformClick()
        Assert.Equal("6 Records", w.TextBox20.Text)
        Assert.Equal(All, Listed(w))
    End Sub

    ''' <summary>A Comments line whose 86th character (counting the line feed that starts it)
    ''' is a space is cut there; the next line keeps its first letter.</summary>
    <Fact>
    Public Sub PrintRecordWrapsTheFieldsAndKeepsEveryLetter()
        Dim w As Rocks = Window()
        w.TextBox8.Text = New String("a"c, 74) & " Zebra stripes"
        Dim here As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = Path.GetDirectoryName(Db)
        Try
            w.PrintDocument1.PrintController = New System.Drawing.Printing.PreviewPrintController()
            w.PrintDocument1.Print()
            Dim lines As String() = File.ReadAllLines("TextWrap1")
            Assert.Equal(w.RichTextBox1.Text.Replace(vbCrLf, ""), String.Concat(lines))
            Assert.Contains("Comments: " & New String("a"c, 74) & " ", lines)
            Assert.Contains("Zebra stripes ", lines)
            Assert.Contains("Rock Name: Basalt ", lines)
        Finally
            Environment.CurrentDirectory = here
        End Try
    End Sub

    ''' <summary>A word longer than a line is cut at the full width, and a last paragraph with
    ''' no line break after it is wrapped too.</summary>
    <Fact>
    Public Sub WrapCutsAWordLongerThanALineAndTheLastParagraph()
        Dim text As String = New String("x"c, 90) & " Zebra" & vbCrLf & String.Join(" ", Enumerable.Repeat("basalt", 20))
        Assert.Equal({New String("x"c, 86), "xxxx Zebra", String.Concat(Enumerable.Repeat("basalt ", 12)), String.Join(" ", Enumerable.Repeat("basalt", 8))}, WrappedLines(AddressOf SetupForPrint, text))
    End Sub

    ''' <summary>Save Changes writes an edit made in a search's results, and says so when the
    ''' database refuses an update.</summary>
    <Fact>
    Public Sub SaveChangesWritesEditedSearchResultsAndShowsARefusedUpdate()
        Dim w As Rocks = Window()
        Dim q As QueryPetro = Query(w)
        q.ComboBox1.Text = "Igneous"
        q.Button1.PerformClick()
        w.TrueToolStripMenuItem.PerformClick()
        Edit(w.Grid1, 1, 1, "Basalt (olivine)")
        Assert.Empty(CloseBoxesDuring(Sub() w.SaveChangesToolStripMenuItem.PerformClick()))
        Assert.Equal("Basalt (olivine)", Stored(Db, "SELECT [Rock Name] FROM [Igneous Rocks] WHERE [ID] = '2'"))
        w.Button4.PerformClick()
        Assert.Equal("Basalt (olivine)", w.Grid1.Cell(1, 1).Text)
        ' Granite takes Basalt's ID, the table's key.
        w.PetrographicDataSet.Igneous_Rocks.Select("[Rock Name] = 'Granite'")(0)("ID") = "2"
        Dim said As List(Of String) = CloseBoxesDuring(Sub() w.SaveChangesToolStripMenuItem.PerformClick())
        Assert.Contains("UNIQUE", Assert.Single(said))
    End Sub

    <Fact>
    Public Sub CopyRecordPutsTheRecordOnTheClipboard()
        Dim w As Rocks = Window()
        w.CopyRecordToolStripMenuItem.PerformClick()
        Dim copied As String = Clipboard.GetText()
        Assert.StartsWith("Rock Name: Basalt " & vbCrLf & vbCrLf & "ID#: 2 ", copied)
        Assert.Contains("Composition: Plagioclase, Augite, Olivine ", copied)
        Assert.EndsWith("Link: https://en.wikipedia.org/wiki/Basalt " & vbCrLf, copied)
    End Sub

    ''' <summary>QueryPetro turns each field into a Like pattern: blank is "%", a text is
    ''' "%text%", the texture list's grain-size notes are dropped, and a quote stays inside
    ''' its literal.</summary>
    <Fact>
    Public Sub QueryFieldsBecomeContainsPatterns()
        Dim w As Rocks = Window()
        Dim q As QueryPetro = Query(w)
        For Each pair As String() In {New String() {"Crystalline >0.2mm", "%Crystalline%"},
                                      New String() {"Microcrystalline 0.01 to 0.2mm", "%Microcrystalline%"},
                                      New String() {"Cryptocrystalline <0.01mm", "%Cryptocrystalline%"},
                                      New String() {"Recrystallized (overprinted)", "%Recrystallized%"},
                                      New String() {"Porphyritic", "%Porphyritic%"}}
            q.ComboBox2.Text = pair(0)
            CloseBoxesDuring(Sub() q.Button1.PerformClick())
            Assert.Equal(pair(1), SearchTexture)
        Next
        q.Button2.PerformClick()
        q.ComboBox2.Text = "crystalline"
        q.Button1.PerformClick()
        Assert.Equal({"%", "%", "%", "%", "%", "%", "%", "%", "%", "%"},
                     {SearchRockName, SearchGroup, SearchFamily, SearchStructure, SearchMin1, SearchMin2, SearchMin3, SearchOccur, SearchComments, SearchID})
        Assert.Equal("3 Matches", w.TextBox20.Text)
        Assert.Equal({"Basalt", "Gneiss", "Granite"}, Listed(w))
        q.Button2.PerformClick()
        q.TextBox1.Text = "Granite's"
        Assert.Equal({NoMatches}, CloseBoxesDuring(Sub() q.Button1.PerformClick()))
    End Sub

    ' The shared windows as this window opens them.

    <Fact>
    Public Sub ImageButtonsShowTheRecordsPictureAndTheNextRecordReplacesIt()
        Dim w As Rocks = Window()
        w.Grid1.Cell(1, 1).SetFocus()
        w.Button1.PerformClick()
        Pump()
        Dim picture As ShowPicture = WRDBNet.My.MyProject.Forms.ShowPicture
        Assert.True(picture.Visible)
        Assert.NotNull(picture.PictureBox1.Image)
        Assert.Equal(w.TextBox9.Text, Path.GetFileName(picture.PictureBox1.ImageLocation))
        Dim first As Image = picture.PictureBox1.Image

        w.Grid1.Cell(2, 1).SetFocus()
        w.Button2.PerformClick()
        Pump()
        Assert.Equal(w.TextBox10.Text, Path.GetFileName(picture.PictureBox1.ImageLocation))
        Assert.NotSame(first, picture.PictureBox1.Image)
        Assert.False(LoadImage1 Or LoadImage2)
    End Sub

    ''' <summary>The placeholder pictures are stored without a resolution (Mono reads 0 dpi);
    ''' Print still puts the picture on the page.</summary>
    <Fact>
    Public Sub PicturePrintPutsThePictureOnThePage()
        Dim w As Rocks = Window()
        w.Button1.PerformClick()
        Pump()
        Dim picture As ShowPicture = WRDBNet.My.MyProject.Forms.ShowPicture
        Assert.Equal(0.0F, picture.PictureBox1.Image.HorizontalResolution)
        Dim images As String() = PrintedDuring(Sub() picture.Button1.PerformClick(), listImages:=True).Split(ControlChars.Lf)
        ' Two heading lines, then a line an image.
        Assert.Equal(3, images.Length)
    End Sub

    <Fact>
    Public Sub AboutShowsThisProgramsTitleAndVersion()
        Dim w As Rocks = Window()
        w.AboutToolStripMenuItem.PerformClick()
        Pump()
        Dim about As AboutBox1 = WRDBNet.My.MyProject.Forms.AboutBox1
        Assert.Equal("Petrographic Rocks", about.LabelTitle.Text)
        Assert.Equal("Version 2.0.0.0", about.LabelVersion.Text)
    End Sub

End Class
