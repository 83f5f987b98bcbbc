Imports Minnet

''' <summary>004's minerals window behind the licence check, as a user works it: the list,
''' Find on each field, Refresh, the navigator, the rules Find rests on, File > Print and Save
''' Changes. Each test opens a new window on its own copy of minerals.accdb.</summary>
Public Class P004_MineralsdbTests
    Implements IDisposable

    ''' <summary>
    ''' An instance field, so xUnit evaluates it for each test before the test body runs; every test
    ''' gets its own copy, named as DataDirectory before Window opens the form.
    ''' </summary>
    Private ReadOnly Db As String = UseCopyOf("004_Minnet", "minerals")
    Private Const NoMatches As String = "No Matches, Try Entering Different Search Terms"
    ''' <summary>
    ''' The six names in the order the unfiltered list shows them, alphabetical.
    ''' </summary>
    Private Shared ReadOnly All As String() = {"Calcite", "Galena", "Halite", "Orthoclase", "Pyrite", "Quartz"}

    ''' <summary>
    ''' Returns the project's default mineralsdb instance, shown and with pending messages run so
    ''' the grid is filled before a test reads it.
    ''' </summary>
    Private Function Window() As mineralsdb
        Dim w As mineralsdb = Minnet.My.MyProject.Forms.mineralsdb
        w.Show()
        Pump()
        Return w
    End Function

    ''' <summary>
    ''' Setting the default instance to Nothing disposes it, so the next test's Window gets a new
    ''' form loading from that test's own copy.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Minnet.My.MyProject.Forms.mineralsdb = Nothing
        Pump()
    End Sub

    ''' <summary>
    ''' Reads column 1 of grid rows 1 to BindingSource1.Count, so there is one name per bound
    ''' record, e.g. three after a three-match Find.
    ''' </summary>
    Private Shared Function Listed(ByVal w As mineralsdb) As String()
        Return Enumerable.Range(1, w.BindingSource1.Count).Select(Function(r) w.Grid1.Cell(r, 1).Text).ToArray()
    End Function

    ''' <summary>Fills Search For and In, clicks Find; returns the boxes shown.</summary>
    Private Shared Function Find(ByVal w As mineralsdb, ByVal inWhat As String, ByVal text As String) As List(Of String)
        w.ComboBox1.Text = inWhat
        w.TextBox1.Text = text
        ' An empty result means Find raised no box; a search with no match returns just the
        ' NoMatches text.
        Return CloseBoxesDuring(Sub() w.Button1.PerformClick())
    End Function

    <Fact>
    Public Sub BrowseListsEveryMineralByNameWithTheCodesColumnWidths()
        Dim w As mineralsdb = Window()
        Assert.Equal("6 Records", w.Label3.Text)
        Assert.Equal(All, Listed(w))
        Assert.Equal({200, 350, 100, 50, 350}, Enumerable.Range(1, 5).Select(Function(c) w.Grid1.Column(c).Width).ToArray())
        Assert.Equal("Mineral Name", w.ComboBox1.Text)
    End Sub

    ''' <summary>
    ''' Each row gives the field picked in In, the term and the expected names joined by commas;
    ''' "ite" in Mineral Name gives three names, so the label must read "3 Matches".
    ''' </summary>
    <Theory>
    <InlineData("Mineral Name", "ite", "Calcite,Halite,Pyrite")>
    <InlineData("Formula", "Fe", "Pyrite")>
    <InlineData("Crystal System", "Isometric", "Galena,Halite,Pyrite")>
    <InlineData("ID", "6", "Orthoclase")>
    Public Sub FindListsTheMineralsWhoseFieldHoldsTheTerm(ByVal inWhat As String, ByVal term As String, ByVal names As String)
        Dim w As mineralsdb = Window()
        Assert.Empty(Find(w, inWhat, term))
        Assert.Equal(names.Split(","c), Listed(w))
        Assert.Equal(names.Split(","c).Length & " Matches", w.Label3.Text)
    End Sub

    <Fact>
    Public Sub FindWithoutMatchesSaysSoAndListsEveryMineral()
        Dim w As mineralsdb = Window()
        ' A term no formula holds raises exactly one box, and the list falls back to all six with
        ' the Records wording.
        Assert.Equal({NoMatches}, Find(w, "Formula", "Xe"))
        Assert.Equal("6 Records", w.Label3.Text)
        Assert.Equal(All, Listed(w))
    End Sub

    <Fact>
    Public Sub RefreshListsEveryMineralAgain()
        Dim w As mineralsdb = Window()
        Find(w, "Formula", "Fe")
        w.Button2.PerformClick()
        Assert.Equal("6 Records", w.Label3.Text)
        Assert.Equal(All, Listed(w))
    End Sub

    <Fact>
    Public Sub NavigatorMovesThroughTheMinerals()
        Dim w As mineralsdb = Window()
        ' The last record of the name-ordered list is Quartz; First then Next lands on Galena,
        ' which the position box shows 1-based as "2".
        w.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("Quartz", w.Grid1.Cell(w.Grid1.ActiveCell.Row, 1).Text)
        w.BindingNavigatorMoveFirstItem.PerformClick()
        w.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Galena", w.Grid1.Cell(w.Grid1.ActiveCell.Row, 1).Text)
        Assert.Equal("2", w.BindingNavigatorPositionItem.Text)
    End Sub

    ''' <summary>Find matches part of the field in any case, keeps a quote inside its literal,
    ''' and with a field it does not know reports the error and keeps the list.</summary>
    <Fact>
    Public Sub FindRules()
        Dim w As mineralsdb = Window()
        ' An upper-case part of a name still finds Quartz, so matching ignores case and needs no
        ' whole word.
        Assert.Empty(Find(w, "Mineral Name", "QUAR"))
        Assert.Equal({"Quartz"}, Listed(w))
        ' The apostrophe stays part of the searched text: no error box, only the no-match message.
        Assert.Equal({NoMatches}, Find(w, "Mineral Name", "Quartz's"))
        ' Colour is no field the window knows; its one box is an error text, not NoMatches, and
        ' all six stay listed.
        Dim said As List(Of String) = Find(w, "Colour", "Red")
        Assert.Equal(1, said.Count)
        Assert.NotEqual(NoMatches, said(0))
        Assert.Equal(All, Listed(w))
    End Sub

    ' What the window hands on to the grid's printing and the data layer.

    <Fact>
    Public Sub PrintAfterPageSetupPutsTheShownCellsOnThePage()
        Dim w As mineralsdb = Window()
        ' accept:=True answers the page setup dialog OK so printing goes on; the PDF's text is
        ' then searched for headers and cells.
        Dim printed As String = PrintedDuring(Sub() CloseBoxesDuring(Sub() w.PrintToolStripMenuItem.PerformClick(), accept:=True))
        For Each shown As String In {"Mineral Name", "Crystal System", "Calcite", "Galena", "Halite", "Orthoclase", "Pyrite", "Quartz", "FeS2", "Isometric"}
            Assert.Contains(shown, printed)
        Next
    End Sub

    <Fact>
    Public Sub SaveChangesWritesTheEditedRowBack()
        Dim w As mineralsdb = Window()
        w.TrueToolStripMenuItem.PerformClick()
        Assert.False(w.Grid1.Locked)
        ' Edits the bound DataSet directly rather than the grid; the brackets are needed because
        ' the column name holds a space.
        Dim pyrite As DataRow = w.MineralsDataSet.Minerals.Select("[Mineral Name] = 'Pyrite'")(0)
        pyrite("Formula") = "FeS2 (cubic)"
        w.SaveChangesToolStripMenuItem.PerformClick()
        ' Reads the copy's file, not the window, so the value shows Save wrote it; Galena's
        ' unchanged formula shows only the edited row was written.
        Assert.Equal("FeS2 (cubic)", Stored(Db, "SELECT [Formula] FROM [Minerals] WHERE [Mineral Name] = @p0", "Pyrite"))
        Assert.Equal("PbS", Stored(Db, "SELECT [Formula] FROM [Minerals] WHERE [Mineral Name] = @p0", "Galena"))
    End Sub

    <Fact>
    Public Sub SaveChangesWritesAnEditOfTheFoundRowsAndRefreshShowsIt()
        Dim w As mineralsdb = Window()
        ' After this Find the grid shows Calcite, Halite, Pyrite, so row 3 is Pyrite; the edit
        ' then goes through the grid as a user types it.
        Find(w, "Mineral Name", "ite")
        w.TrueToolStripMenuItem.PerformClick()
        Edit(w.Grid1, 3, 2, "FeS2 (cubic)") ' Pyrite's formula
        Assert.Empty(CloseBoxesDuring(Sub() w.SaveChangesToolStripMenuItem.PerformClick()))
        Assert.Equal("FeS2 (cubic)", Stored(Db, "SELECT [Formula] FROM [Minerals] WHERE [ID] = '5'"))
        w.Button2.PerformClick()
        ' Refresh lists all six again, where Pyrite is row 5, showing the saved formula.
        Assert.Equal("FeS2 (cubic)", w.Grid1.Cell(5, 2).Text)
    End Sub

    <Fact>
    Public Sub SaveChangesThatFailsSaysWhy()
        Dim w As mineralsdb = Window()
        w.TrueToolStripMenuItem.PerformClick()
        Edit(w.Grid1, 2, 4, "1") ' Galena gets Quartz's ID, a key already taken
        Dim said As List(Of String) = CloseBoxesDuring(Sub() w.SaveChangesToolStripMenuItem.PerformClick())
        ' Exactly one box, whose text names the broken constraint.
        Assert.Contains("constraint", Assert.Single(said))
    End Sub

End Class
