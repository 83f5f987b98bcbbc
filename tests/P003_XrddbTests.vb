Imports xrdbnet

''' <summary>003's XRD Minerals window and its Info window behind the licence check, as a user
''' works them: the list, the d-spacing and name searches, Refresh, the navigator, More Info and
''' Register. Each test opens new windows on its own copy of xrddb.accdb.</summary>
Public Class P003_XrddbTests
    Implements IDisposable

    Private ReadOnly Db As String = UseCopyOf("003_xrdbnet", "xrddb")
    Private Const NoMatches As String = "No Matches, Try Entering Different Search Terms"
    Private Shared ReadOnly All As String() = {"Calcite", "Galena", "Halite", "Hematite", "Pyrite", "Quartz"}

    Private Function Window() As Xrddb
        Dim w As Xrddb = xrdbnet.My.MyProject.Forms.Xrddb
        w.Show()
        Pump()
        Return w
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        xrdbnet.My.MyProject.Forms.Info = Nothing
        xrdbnet.My.MyProject.Forms.Xrddb = Nothing
        Pump()
    End Sub

    ''' <summary>The names the grid lists in its column col, rows 1 to count.</summary>
    Private Shared Function Listed(ByVal grid As FlexCell.Grid, ByVal col As Integer, ByVal count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(r) grid.Cell(r, col).Text).ToArray()
    End Function

    ''' <summary>Fills Search for, In and Within Plus/Minus, clicks Find; returns the boxes shown.</summary>
    Private Shared Function Find(ByVal w As Xrddb, ByVal text As String, ByVal inWhat As String, Optional ByVal within As String = "0.005") As List(Of String)
        w.TextBox1.Text = text
        w.ComboBox2.Text = inWhat
        w.ComboBox3.Text = within
        Return CloseBoxesDuring(Sub() w.Button1.PerformClick())
    End Function

    ''' <summary>Selects the row of the named mineral and clicks More Info...; returns the boxes shown.</summary>
    Private Shared Function MoreInfo(ByVal w As Xrddb, ByVal mineral As String) As List(Of String)
        w.Grid1.Cell(Array.IndexOf(Listed(w.Grid1, 7, w.BindingSource1.Count), mineral) + 1, 1).SetFocus()
        Dim said As List(Of String) = CloseBoxesDuring(Sub()
                                                           w.Button3.PerformClick()
                                                           Pump()
                                                       End Sub)
        Return said
    End Function

    <Fact>
    Public Sub StartListsEveryRecordByNameWithFormattedColumns()
        Dim w As Xrddb = Window()
        Assert.Equal("6 Records", w.Label4.Text)
        Assert.Equal(All, Listed(w.Grid1, 7, 6))
        Assert.Equal({"3.343", "100.00", "4.257", "22.00", "1.818", "14.00"}, Enumerable.Range(1, 6).Select(Function(c) w.Grid1.Cell(6, c).Text).ToArray())
        Assert.False(w.Grid1.Column(8).Visible)
    End Sub

    ''' <summary>Within 0.005: the value 0.004 from the mineral's D finds it, 0.006 away finds
    ''' nothing, so the "No Matches" box and then every record.</summary>
    <Theory>
    <InlineData("d1", "3.347", "3.349", "Quartz")>
    <InlineData("d2", "4.261", "4.263", "Quartz")>
    <InlineData("d3", "1.822", "1.824", "Quartz")>
    <InlineData("d1,d2", "2.713", "2.715", "Pyrite")>
    <InlineData("d1,d2,d3", "2.091", "2.089", "Calcite")>
    Public Sub FindByDSpacingListsTheRecordsInRange(ByVal inWhat As String, ByVal inside As String, ByVal outside As String, ByVal mineral As String)
        Dim w As Xrddb = Window()
        Assert.Empty(Find(w, inside, inWhat))
        Assert.Equal("1 Matches", w.Label4.Text)
        Assert.Equal(mineral, w.Grid1.Cell(1, 7).Text)
        Assert.Equal({NoMatches}, Find(w, outside, inWhat))
        Assert.Equal("6 Records", w.Label4.Text)
        Assert.Equal(All, Listed(w.Grid1, 7, 6))
    End Sub

    <Fact>
    Public Sub FindByNameListsTheMineralsHoldingThePart()
        Dim w As Xrddb = Window()
        Assert.Empty(Find(w, "al", "Mineral Name"))
        Assert.Equal("3 Matches", w.Label4.Text)
        Assert.Equal({"Calcite", "Galena", "Halite"}, Listed(w.Grid1, 7, 3))
    End Sub

    <Fact>
    Public Sub RefreshListsEveryRecordAgain()
        Dim w As Xrddb = Window()
        Find(w, "Quartz", "Mineral Name")
        w.Button2.PerformClick()
        Assert.Equal("6 Records", w.Label4.Text)
        Assert.Equal(All, Listed(w.Grid1, 7, 6))
    End Sub

    <Fact>
    Public Sub NavigatorMovesThroughTheRecords()
        Dim w As Xrddb = Window()
        w.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("Quartz", w.Grid1.Cell(w.Grid1.ActiveCell.Row, 7).Text)
        w.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal("Pyrite", w.Grid1.Cell(w.Grid1.ActiveCell.Row, 7).Text)
        w.BindingNavigatorMoveFirstItem.PerformClick()
        w.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Galena", w.Grid1.Cell(w.Grid1.ActiveCell.Row, 7).Text)
    End Sub

    <Fact>
    Public Sub MoreInfoShowsTheMineralAndThenTheNextOneWithInfoClosedOrOpen()
        Dim w As Xrddb = Window()
        Assert.Empty(MoreInfo(w, "Halite"))
        Dim i As Info = xrdbnet.My.MyProject.Forms.Info
        Assert.Equal("1 Matches", i.Label4.Text)
        Assert.Equal("Halite", i.Grid1.Cell(1, 1).Text)
        i.ToolStripMenuItem3.PerformClick()
        Assert.Equal("6 Records", i.Label4.Text)
        i.ExitToolStripMenuItem.PerformClick()
        Assert.Empty(MoreInfo(w, "Pyrite"))
        i = xrdbnet.My.MyProject.Forms.Info
        Assert.Equal("1 Matches", i.Label4.Text)
        Assert.Equal("Pyrite", i.Grid1.Cell(1, 1).Text)
        ' Again while Info is open: it shows the mineral selected now.
        Assert.Empty(MoreInfo(w, "Halite"))
        i = xrdbnet.My.MyProject.Forms.Info
        Assert.Equal("1 Matches", i.Label4.Text)
        Assert.Equal("Halite", i.Grid1.Cell(1, 1).Text)
    End Sub

    <Fact>
    Public Sub MoreInfoSaveChangesWritesTheEditedCellBackOrSaysWhyNot()
        Dim w As Xrddb = Window()
        MoreInfo(w, "Halite")
        Dim i As Info = xrdbnet.My.MyProject.Forms.Info
        i.TrueToolStripMenuItem.PerformClick()
        Edit(i.Grid1, 1, 2, "NaCl (rock salt)")
        Assert.Empty(CloseBoxesDuring(Sub() i.SaveChangesToolStripMenuItem.PerformClick()))
        Assert.Equal("NaCl (rock salt)", Stored(Db, "SELECT [Formula] FROM [Minerals] WHERE [Mineral Name] = 'Halite'"))
        ' A failed update says so: Halite's name, the table's key, made that of another mineral.
        i.ToolStripMenuItem3.PerformClick()
        Edit(i.Grid1, Array.IndexOf(Listed(i.Grid1, 1, 6), "Halite") + 1, 1, "Quartz")
        Assert.Contains("UNIQUE constraint failed", Assert.Single(CloseBoxesDuring(Sub() i.SaveChangesToolStripMenuItem.PerformClick())))
    End Sub

    <Fact>
    Public Sub RegisterShowsTheDemoModeMessage()
        Dim w As Xrddb = Window()
        Dim said As List(Of String) = CloseBoxesDuring(Sub() w.ToolStripMenuItem5.PerformClick())
        Assert.Single(said)
        Assert.StartsWith("This software is not activated and will operate in DEMO mode.", said(0))
    End Sub

    ' The rules the jobs rest on.

    <Fact>
    Public Sub SearchRules()
        Dim w As Xrddb = Window()
        ' A d2 search leaves no filter behind: a d1 search after it finds from every record.
        Find(w, "4.257", "d2")
        Assert.Empty(Find(w, "3.035", "d1"))
        Assert.Equal({"Calcite"}, Listed(w.Grid1, 7, w.BindingSource1.Count))
        ' The range includes both ends; 0.00 asks for the exact value.
        Assert.Empty(Find(w, "2.821", "d1", "0.00"))
        Assert.Equal("Halite", w.Grid1.Cell(1, 7).Text)
        ' Results are shown by name, whatever the query's order.
        Assert.Empty(Find(w, "2.097", "d1,d2,d3"))
        Assert.Equal({"Calcite", "Galena"}, Listed(w.Grid1, 7, 2))
        ' A quote in a name search stays inside the SQL text.
        Assert.Equal({NoMatches}, Find(w, "O'Brien", "Mineral Name"))
        Assert.Equal("6 Records", w.Label4.Text)
        ' Under a locale with a decimal comma, the tolerance and the bounds are still read and
        ' written with a point.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Assert.Empty(Find(w, "3.347", "d1"))
            Assert.Equal({"Quartz"}, Listed(w.Grid1, 7, w.BindingSource1.Count))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub MoreInfoRules()
        Dim w As Xrddb = Window()
        ' More Info looks for the first six letters of the name anywhere in Minerals' names.
        Assert.Empty(MoreInfo(w, "Hematite"))
        Assert.Equal("%Hemati%", Module1.Searchterm4)
        Assert.Equal("Hematite", xrdbnet.My.MyProject.Forms.Info.Grid1.Cell(1, 1).Text)
        xrdbnet.My.MyProject.Forms.Info.Close()
        ' A name that Minerals lacks: the "No Matches" box, then every mineral.
        Module1.Searchterm4 = "Zircon"
        Dim said As List(Of String) = CloseBoxesDuring(Sub()
                                                           xrdbnet.My.MyProject.Forms.Info.Show()
                                                           Pump()
                                                       End Sub)
        Assert.Equal({"No Matches"}, said)
        Assert.Equal("6 Records", xrdbnet.My.MyProject.Forms.Info.Label4.Text)
        xrdbnet.My.MyProject.Forms.Info.Close()
        ' A quote in the name is a plain letter to the filter.
        Stored(Db, "INSERT INTO [Minerals] VALUES ('D''Ansite', 'Na21Mg(SO4)10Cl3', 'Isometric', 'https://rruff.info/D''Ansite-info (RRUFF)')")
        Module1.Searchterm4 = "D'Ansi"
        Assert.Empty(CloseBoxesDuring(Sub()
                                          xrdbnet.My.MyProject.Forms.Info.Show()
                                          Pump()
                                      End Sub))
        Assert.Equal("1 Matches", xrdbnet.My.MyProject.Forms.Info.Label4.Text)
        Assert.Equal("D'Ansite", xrdbnet.My.MyProject.Forms.Info.Grid1.Cell(1, 1).Text)
    End Sub

End Class
