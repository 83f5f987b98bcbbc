''' <summary>001's Minerals window behind the licence check: one test a job, then the rules
''' they rest on. Each test opens a new window on its own copy of econmin.accdb.</summary>
Public Class P001_MineralsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own database
    ''' copy; Stored reads this path back to see what a save wrote.
    ''' </summary>
    Private ReadOnly Db As String = UseCopyOf("001_econminnet", "econmin")

    ''' <summary>The part's own default instance, shown, so its Load has run.</summary>
    Private Shared Function Loaded() As econminnet.Minerals
        ' My.Forms keeps one default instance per form, so the test drives the same window the
        ' program's own code refers to, until Dispose sets it to Nothing.
        Dim f As econminnet.Minerals = econminnet.My.MyProject.Forms.Minerals
        f.Show()
        Pump()
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next access builds
        ' a fresh window; otherwise a test would inherit the last one's filter, toggles and text.
        econminnet.My.MyProject.Forms.QueryPhysical = Nothing
        econminnet.My.MyProject.Forms.QueryOptical = Nothing
        econminnet.My.MyProject.Forms.Minerals = Nothing
        Pump()
    End Sub

    ''' <summary>Opens a query window as the user does: its tab, then Query...</summary>
    Private Shared Sub Opened(ByVal f As econminnet.Minerals, ByVal tab As Integer, ByVal query As Button)
        ' PerformClick does nothing on a button that cannot be selected, so the button's tab has
        ' to be showing before the click.
        f.TabControl1.SelectedIndex = tab
        Pump()
        query.PerformClick()
        Pump()
    End Sub

    Private Shared Function Names(ByVal bs As BindingSource) As List(Of String)
        ' Names come in the order the bound view presents them, so its sort and any active filter
        ' show here; a null name would make CStr throw.
        Return bs.List.Cast(Of DataRowView)().Select(Function(r) CStr(r("Mineral Name"))).ToList()
    End Function

    Private Shared Function Count(ByVal table As DataTable, ByVal column As String, ByVal part As String) As Integer
        ' Counts over the whole table, not the filtered view, ignoring case, to give the number a
        ' contains search should find; an empty part counts every row.
        Return table.Rows.Cast(Of DataRow)().Count(Function(r) CStr(r(column)).IndexOf(part, StringComparison.OrdinalIgnoreCase) >= 0)
    End Function

    <Fact>
    Public Sub BrowseFillsBothGridsSortedAndTheDetailsFollowTheRow()
        Dim f = Loaded()
        Assert.Equal(f.EconminDataSet.EconMin2.Rows.Count & " Records", f.TextBox20.Text)
        Assert.Equal(f.EconminDataSet.Optical.Rows.Count & " Records", f.TextBox21.Text)
        Dim physical = Names(f.BindingSource1)
        Assert.True(physical.Count > 2)
        ' OrderBy is stable and case-insensitive here, so the list equals its sorted self only if
        ' the grid already lists names in that order.
        Assert.Equal(physical.OrderBy(Function(n) n, StringComparer.OrdinalIgnoreCase), physical)
        Assert.True(f.Grid1.Column(3).Visible)
        Assert.False(f.Grid1.Column(1).Visible)
        Assert.True(f.Grid2.Column(2).Visible)
        Assert.Equal(FlexCell.AlignmentEnum.LeftMiddle, f.Grid1.Cell(0, 3).Alignment)
        Assert.Equal(physical(0), f.TextBox1.Text)
        Assert.Equal(f.Grid1.Cell(1, 20).Text, f.TextBox19.Text)
        Assert.Equal(f.Grid2.Cell(1, 2).Text, f.TextBox40.Text)
        ' Focusing a cell in grid row 2 moves the current record to the second name, and the bound
        ' detail boxes follow it.
        f.Grid1.Cell(2, 3).SetFocus()
        Assert.Equal(physical(1), f.TextBox1.Text)
        Assert.Equal(f.Grid1.Cell(2, 1).Text, f.TextBox2.Text)
        f.Grid2.Cell(2, 2).SetFocus()
        Assert.Equal(f.Grid2.Cell(2, 2).Text, f.TextBox40.Text)
        Assert.Equal(f.Grid2.Cell(2, 18).Text, f.TextBox22.Text)
    End Sub

    <Fact>
    Public Sub PhysicalSearchShowsTheMatches()
        Dim f = Loaded()
        ' Read through My.Forms, so the test relies on Button3 showing this same default instance.
        Dim q = econminnet.My.MyProject.Forms.QueryPhysical
        Opened(f, 0, f.Button3)
        ' Button2 empties every box, so only the text set below narrows the search.
        q.Button2.PerformClick()
        Dim before As String = f.TextBox1.Text
        q.TextBox4.Text = "Fe"
        ' CloseBoxesDuring returns the text of each message box shown during the click; none is
        ' expected when something matches.
        Assert.Empty(CloseBoxesDuring(Sub() q.Button1.PerformClick()))
        Dim expected As Integer = Count(f.EconminDataSet.EconMin2, "Formula", "Fe")
        ' Between 1 and one fewer than all rows proves the search narrows: with 40 rows, 0 or 40
        ' matches could pass without any filtering.
        Assert.InRange(expected, 1, f.EconminDataSet.EconMin2.Rows.Count - 1)
        Assert.Equal(expected & " Matches", f.TextBox20.Text)
        Assert.All(f.BindingSource1.List.Cast(Of DataRowView)(), Sub(r) Assert.Contains("fe", CStr(r("Formula")).ToLower()))
        ' Row 1 stays active with another record under it: the fields follow.
        Assert.NotEqual(before, Names(f.BindingSource1)(0))
        Assert.Equal(Names(f.BindingSource1)(0), f.TextBox1.Text)
        Assert.Equal(f.Grid1.Cell(1, 20).Text, f.TextBox19.Text)
    End Sub

    <Fact>
    Public Sub PhysicalSearchWithoutMatchesSaysSoAndListsEveryRecord()
        Dim f = Loaded()
        Dim q = econminnet.My.MyProject.Forms.QueryPhysical
        Opened(f, 0, f.Button3)
        q.Button2.PerformClick()
        q.TextBox4.Text = "zzz"
        Assert.Equal({"No Matches, Try Entering Different Search Terms"}, CloseBoxesDuring(Sub() q.Button1.PerformClick()))
        Assert.Equal(f.EconminDataSet.EconMin2.Rows.Count & " Records", f.TextBox20.Text)
        ' The binding source lists every row again, so no filter is left behind.
        Assert.Equal(f.EconminDataSet.EconMin2.Rows.Count, f.BindingSource1.Count)
    End Sub

    <Fact>
    Public Sub OpticalSearchShowsTheMatches()
        Dim f = Loaded()
        Dim q = econminnet.My.MyProject.Forms.QueryOptical
        Opened(f, 1, f.Button8)
        q.Button2.PerformClick()
        q.TextBox3.Text = "Fe"
        Assert.Empty(CloseBoxesDuring(Sub() q.Button1.PerformClick()))
        Dim expected As Integer = Count(f.EconminDataSet.Optical, "Formula", "Fe")
        Assert.InRange(expected, 1, f.EconminDataSet.Optical.Rows.Count - 1)
        Assert.Equal(expected & " Matches", f.TextBox21.Text)
        Assert.Equal(Names(f.BindingSource2).OrderBy(Function(n) n, StringComparer.OrdinalIgnoreCase), Names(f.BindingSource2))
    End Sub

    <Fact>
    Public Sub OpticalSearchWithoutMatchesSaysSoAndListsEveryRecord()
        Dim f = Loaded()
        Dim q = econminnet.My.MyProject.Forms.QueryOptical
        Opened(f, 1, f.Button8)
        q.Button2.PerformClick()
        q.TextBox2.Text = "zzz"
        Assert.Equal({"No Matches, Try Entering Different Search Terms"}, CloseBoxesDuring(Sub() q.Button1.PerformClick()))
        Assert.Equal(f.EconminDataSet.Optical.Rows.Count & " Records", f.TextBox21.Text)
    End Sub

    <Fact>
    Public Sub RefreshShowsEveryRecordAgain()
        Dim f = Loaded()
        Dim q = econminnet.My.MyProject.Forms.QueryPhysical
        Opened(f, 0, f.Button3)
        q.Button2.PerformClick()
        ' Searching for the current record's exact name should leave only that record, as "1
        ' Matches" checks below; this holds only while no other name contains it.
        q.TextBox3.Text = f.TextBox1.Text
        q.Button1.PerformClick()
        Dim o = econminnet.My.MyProject.Forms.QueryOptical
        Opened(f, 1, f.Button8)
        o.Button2.PerformClick()
        o.TextBox2.Text = f.TextBox40.Text
        o.Button1.PerformClick()
        Assert.Equal("1 Matches", f.TextBox20.Text)
        ' Each Refresh button sits on its own tab, which must be showing for PerformClick to act.
        f.TabControl1.SelectedIndex = 0
        f.Button4.PerformClick()
        f.TabControl1.SelectedIndex = 1
        f.Button7.PerformClick()
        Assert.Equal(f.EconminDataSet.EconMin2.Rows.Count & " Records", f.TextBox20.Text)
        Assert.Equal(f.EconminDataSet.Optical.Rows.Count & " Records", f.TextBox21.Text)
        Assert.Equal(f.EconminDataSet.Optical.Rows.Count, f.BindingSource2.Count)
    End Sub

    <Fact>
    Public Sub PhysicalSaveFollowsThePhysicalEditToggleAndEachSaveSaysWhenTheDatabaseRefuses()
        Dim f = Loaded()
        ' The optical menu's False must leave the physical toggle on: the two tabs keep separate
        ' toggles.
        f.TrueToolStripMenuItem1.PerformClick()
        f.FalseToolStripMenuItem.PerformClick()
        Assert.True(f.TrueToolStripMenuItem1.Checked)
        Assert.False(f.FalseToolStripMenuItem1.Checked)
        Dim physical As DataRowCollection = f.EconminDataSet.EconMin2.Rows
        physical(0)("Formula") = "Edited formula"
        Assert.Empty(CloseBoxesDuring(Sub() f.SaveChangesToolStripMenuItem1.PerformClick()))
        ' The value is read back from the database file by ID, so it proves the save wrote it, not
        ' only the DataSet.
        Assert.Equal("Edited formula", Stored(Db, "SELECT [Formula] FROM [EconMin2] WHERE [ID] = @p0", physical(0)("ID")))
        ' Another row's ID breaks the primary key.
        physical(0)("ID") = physical(1)("ID")
        Dim refused As List(Of String) = CloseBoxesDuring(Sub() f.SaveChangesToolStripMenuItem1.PerformClick())
        f.TrueToolStripMenuItem.PerformClick()
        Dim optical As DataRowCollection = f.EconminDataSet.Optical.Rows
        optical(0)("ID") = optical(1)("ID")
        refused.AddRange(CloseBoxesDuring(Sub() f.SaveChangesToolStripMenuItem.PerformClick()))
        ' Exactly two messages, physical first, each naming its own table's ID: one refused update
        ' per save.
        Assert.Collection(refused, Sub(m) Assert.EndsWith("constraint failed: EconMin2.ID", m), Sub(m) Assert.EndsWith("constraint failed: Optical.ID", m))
    End Sub

    <Fact>
    Public Sub PhysicalSaveWritesWhatWasEditedInTheSearchResults()
        Dim f = Loaded()
        Dim all As List(Of String) = Names(f.BindingSource1)
        Dim q = econminnet.My.MyProject.Forms.QueryPhysical
        Opened(f, 0, f.Button3)
        q.Button2.PerformClick()
        q.TextBox4.Text = "Fe"
        q.Button1.PerformClick()
        f.TrueToolStripMenuItem1.PerformClick()
        ' List(0) is the first filtered record; its DataRow is the table's own, so the edit lands
        ' where the save writes from.
        Dim found As DataRow = CType(f.BindingSource1.List(0), DataRowView).Row
        found("Formula") = "Edited formula"
        Assert.Empty(CloseBoxesDuring(Sub() f.SaveChangesToolStripMenuItem1.PerformClick()))
        Assert.Equal("Edited formula", Stored(Db, "SELECT [Formula] FROM [EconMin2] WHERE [ID] = @p0", found("ID")))
        ' After Refresh the same names return in the same order, and the edited formula is among
        ' them.
        f.Button4.PerformClick()
        Assert.Equal(all, Names(f.BindingSource1))
        Assert.Contains("Edited formula", f.BindingSource1.List.Cast(Of DataRowView)().Select(Function(r) CStr(r("Formula"))))
    End Sub

    <Fact>
    Public Sub PrintedRecordKeepsEveryLetterWhereTheWrapFallsOnASpace()
        Dim f = Loaded()
        f.TabControl1.SelectedIndex = 0
        ' The Uses line is drawn after a line feed: with "Uses: " its 86th character is the
        ' space after these 78 letters.
        f.TextBox17.Text = New String("a"c, 78) & " Zinc for galvanizing"
        ' PreviewPrintController renders the pages in memory, so Print runs without a printer.
        f.PrintDocument1.PrintController = New System.Drawing.Printing.PreviewPrintController()
        f.PrintDocument1.Print()
        ' The relative name resolves against the process's current directory.
        Dim printed As String = File.ReadAllText("TextWrap1")
        Assert.Contains("Name: " & f.TextBox1.Text, printed)
        ' The space stays at the end of the first line and Zinc keeps its Z after the break, so no
        ' letter is lost at the cut.
        Assert.Contains(New String("a"c, 78) & " " & vbCrLf & "Zinc for galvanizing", printed)
    End Sub

    <Fact>
    Public Sub CopyRecordPutsTheCurrentTabsRecordOnTheClipboard()
        Dim f = Loaded()
        f.TabControl1.SelectedIndex = 0
        f.CopyRecordToolStripMenuItem.PerformClick()
        Assert.StartsWith("Name: " & f.TextBox1.Text & vbCrLf, Clipboard.GetText())
        Assert.Contains("Link: " & f.TextBox46.Text, Clipboard.GetText())
        f.TabControl1.SelectedIndex = 1
        f.CopyRecordToolStripMenuItem.PerformClick()
        Assert.StartsWith("Mineral Name: " & f.TextBox40.Text, Clipboard.GetText())
        f.TabControl1.SelectedIndex = 0
    End Sub

    ' Rules the searches rest on.

    <Fact>
    Public Sub FindSetsEverySearchVariableBlankToAnyAndTextToContains()
        Dim f = Loaded()
        Dim q = econminnet.My.MyProject.Forms.QueryPhysical
        Opened(f, 0, f.Button3)
        For Each box In q.Controls.OfType(Of TextBox)()
            box.Text = "x"
        Next
        ' "x" may match nothing, so any message box is closed and ignored; only the variables
        ' matter here.
        CloseBoxesDuring(Sub() q.Button1.PerformClick())
        Dim read = {"SearchComm", "SearchUse", "SearchMineral", "SearchFormula", "SearchSystem", "SearchColor", "SearchOpacity", "SearchLustre", "SearchCleavage", "SearchFracture", "SearchStreak", "SearchHabit", "SearchModel", "SearchSGLow", "SearchSGHigh", "SearchHLow", "SearchHHigh", "SearchID"}
        ' Module1's shared fields are read by name through reflection; a misspelt name makes
        ' GetField return Nothing and the test fail.
        Dim m As Type = GetType(econminnet.Module1)
        Assert.All(read, Sub(v) Assert.Equal("%x%", m.GetField(v).GetValue(Nothing)))
        q.Button2.PerformClick()
        Assert.All(q.Controls.OfType(Of TextBox)(), Sub(b) Assert.Equal("", b.Text))
        Dim o = econminnet.My.MyProject.Forms.QueryOptical
        Opened(f, 1, f.Button8)
        o.Button2.PerformClick()
        CloseBoxesDuring(Sub() o.Button1.PerformClick())
        Dim readOptical = {"SearchComm", "SearchMineral", "SearchFormula", "SearchColor", "SearchPleo", "SearchAnis", "SearchIR", "SearchRf1", "SearchRf2", "SearchColInd", "SearchVHN", "SearchPolH", "SearchForm", "SearchCleav", "SearchFeat", "SearchModel", "SearchID", "SearchAlt", "SearchAss"}
        ' Names shared with the physical search, such as SearchComm, held "%x%" until now; the
        ' optical Find must overwrite each with "%", the pattern for a blank box.
        Assert.All(readOptical, Sub(v) Assert.Equal("%", m.GetField(v).GetValue(Nothing)))
        ' All-blank matches every row, yet the counter says Matches, not Records.
        Assert.Equal(f.EconminDataSet.Optical.Rows.Count & " Matches", f.TextBox21.Text)
        o.Button3.PerformClick()
        Assert.False(o.Visible)
    End Sub

    <Fact>
    Public Sub WrapCutsEachLongLineAtItsLastSpaceAndLosesNothing()
        ' 85 a's plus a space make 86 characters, so the first cut falls after that space; the
        ' 93-character line is cut after its last space at 43, and the closing line feed yields a
        ' final empty line.
        Dim text As String = New String("a"c, 85) & " Zinc ore" & vbCrLf & "b " & New String("c"c, 40) & " " & New String("d"c, 50) & vbCrLf
        Assert.Equal({New String("a"c, 85) & " ", "Zinc ore", "b " & New String("c"c, 40) & " ", New String("d"c, 50), ""}, WrappedLines(AddressOf econminnet.Module1.SetupForPrint, text))
    End Sub

    <Fact>
    Public Sub WrapCutsAWordWiderThanTheLineAndWrapsTheLastParagraph()
        ' With no space in 86 characters the x's are cut hard at 86, leaving "xxxx"; "Uses: "
        ' breaks at its space before the y's split 86 and 4, and the last paragraph wraps without
        ' a closing line feed.
        Dim text As String = New String("x"c, 90) & vbCrLf & "Uses: " & New String("y"c, 90) & vbCrLf & "b " & New String("c"c, 40) & " " & New String("d"c, 50)
        Assert.Equal({New String("x"c, 86), "xxxx", "Uses: ", New String("y"c, 86), "yyyy", "b " & New String("c"c, 40) & " ", New String("d"c, 50)}, WrappedLines(AddressOf econminnet.Module1.SetupForPrint, text))
    End Sub

End Class
