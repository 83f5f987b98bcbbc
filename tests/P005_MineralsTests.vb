Imports Mono.Data.Sqlite
Imports Rfminnet

''' <summary>005's Minerals window behind the licence check, as a user works it: the two lists,
''' the physical and optical searches and the physical window's Update. Each test opens new
''' windows on its own copy of rfminerals.accdb.</summary>
Public Class P005_MineralsTests
    Implements IDisposable

    ''' <summary>
    ''' An instance field, evaluated before each test: a fresh copy set as DataDirectory before any
    ''' window opens; Rows reads that same file.
    ''' </summary>
    Private ReadOnly Db As String = UseCopyOf("005_Rfminnet", "rfminerals")
    Private Const NoMatches As String = "No Matches, Try Entering Different Search Terms"

    ''' <summary>
    ''' The default Minerals instance, shown and pumped so both grids are filled before the asserts.
    ''' </summary>
    Private Function Window() As Minerals
        Dim w As Minerals = Rfminnet.My.MyProject.Forms.Minerals
        w.Show()
        Pump()
        Return w
    End Function

    ''' <summary>
    ''' The default QueryPhysical instance, which the tests type into after Button3 on the Minerals
    ''' window.
    ''' </summary>
    Private ReadOnly Property Physical() As QueryPhysical
        Get
            Return Rfminnet.My.MyProject.Forms.QueryPhysical
        End Get
    End Property

    Private ReadOnly Property Optical() As QueryOptical
        Get
            Return Rfminnet.My.MyProject.Forms.QueryOptical
        End Get
    End Property

    ''' <summary>
    ''' Clearing each default instance disposes it, so the next test gets new Minerals and query
    ''' forms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Rfminnet.My.MyProject.Forms.QueryPhysical = Nothing
        Rfminnet.My.MyProject.Forms.QueryOptical = Nothing
        Rfminnet.My.MyProject.Forms.Minerals = Nothing
        Pump()
    End Sub

    ''' <summary>Each row of the query, its fields joined by "|", read through a new connection.</summary>
    Private Function Rows(ByVal sql As String) As String()
        Dim list As New List(Of String)
        Using c As New SqliteConnection("Data Source=" & Db)
            c.Open()
            Using cmd As New SqliteCommand(sql, c)
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        ' CStr throws on a DBNull, so every field a query here returns must hold a
                        ' value.
                        list.Add(String.Join("|", Enumerable.Range(0, r.FieldCount).Select(Function(i) CStr(r(i)))))
                    End While
                End Using
            End Using
        End Using
        Return list.ToArray()
    End Function

    ''' <summary>
    ''' The count is passed in because the window has two grids with separate binding sources.
    ''' </summary>
    Private Shared Function Listed(ByVal grid As FlexCell.Grid, ByVal count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(r) grid.Cell(r, 1).Text).ToArray()
    End Function

    ''' <summary>
    ''' Puts the nth text into the control named TextBox n, in order; 18 texts fill TextBox1 to
    ''' TextBox18.
    ''' </summary>
    Private Shared Sub Fill(ByVal f As Form, ByVal texts As IEnumerable(Of String))
        Dim i As Integer = 1
        For Each t As String In texts
            f.Controls("TextBox" & i).Text = t
            i += 1
        Next
    End Sub

    Private Sub AssertLists(ByVal grid As FlexCell.Grid, ByVal count As TextBox, ByVal sql As String, ByVal word As String)
        Dim names As String() = Rows(sql)
        ' With an empty result the list check would compare nothing.
        Assert.NotEmpty(names)
        ' Five matching rows, for example, require the box to read "5 Matches".
        Assert.Equal(names.Length & " " & word, count.Text)
        Assert.Equal(names, Listed(grid, names.Length))
    End Sub

    <Fact>
    Public Sub BrowseListsBothTablesByNameWithCounts()
        Dim w As Minerals = Window()
        ' Grid1 and TextBox20 show the physical table RFMinerals, Grid2 and TextBox21 the Optical
        ' table, both in the query's name order.
        AssertLists(w.Grid1, w.TextBox20, "SELECT [Mineral Name] FROM RFMinerals ORDER BY 1", "Records")
        AssertLists(w.Grid2, w.TextBox21, "SELECT [Mineral Name] FROM Optical ORDER BY 1", "Records")
        Assert.True(w.Grid1.Column(1).Visible)
        Assert.False(w.Grid1.Column(2).Visible)
    End Sub

    <Fact>
    Public Sub PhysicalFindListsMatches()
        Dim w As Minerals = Window()
        w.Button3.PerformClick()
        ' TextBox5 is the Color field, fifth in the order the pattern test checks.
        Physical.TextBox5.Text = "green"
        Physical.Button1.PerformClick()
        AssertLists(w.Grid1, w.TextBox20, "SELECT [Mineral Name] FROM RFMinerals WHERE Color LIKE '%green%' ORDER BY 1", "Matches")
        ' Strictly fewer rows than the table shows the filter was applied.
        Assert.True(w.BindingSource1.Count < Rows("SELECT ID FROM RFMinerals").Length)
    End Sub

    <Fact>
    Public Sub PhysicalFindWithoutMatchesSaysSoAndListsEveryRecord()
        Dim w As Minerals = Window()
        w.Button3.PerformClick()
        Physical.TextBox1.Text = "zzz"
        ' TextBox1 is the name field; a name no row holds raises one box, and the full list comes
        ' back counted as Records.
        Assert.Equal({NoMatches}, CloseBoxesDuring(Sub() Physical.Button1.PerformClick()))
        AssertLists(w.Grid1, w.TextBox20, "SELECT [Mineral Name] FROM RFMinerals ORDER BY 1", "Records")
    End Sub

    <Fact>
    Public Sub OpticalFindListsMatches()
        Dim w As Minerals = Window()
        ' The optical query opens from the second tab's Button8.
        w.TabControl1.SelectedIndex = 1
        w.Button8.PerformClick()
        Optical.TextBox5.Text = "green"
        Optical.Button1.PerformClick()
        AssertLists(w.Grid2, w.TextBox21, "SELECT [Mineral Name] FROM Optical WHERE Color LIKE '%green%' ORDER BY 1", "Matches")
        Assert.True(w.BindingSource2.Count < Rows("SELECT ID FROM Optical").Length)
    End Sub

    <Fact>
    Public Sub OpticalFindWithoutMatchesSaysSoAndListsEveryRecord()
        Dim w As Minerals = Window()
        w.TabControl1.SelectedIndex = 1
        w.Button8.PerformClick()
        Optical.TextBox1.Text = "zzz"
        Assert.Equal({NoMatches}, CloseBoxesDuring(Sub() Optical.Button1.PerformClick()))
        AssertLists(w.Grid2, w.TextBox21, "SELECT [Mineral Name] FROM Optical ORDER BY 1", "Records")
    End Sub

    <Fact>
    Public Sub UpdateRewritesTheSelectedRecordOnly()
        ' The same order as TextBox1 to TextBox18, ending with ID, so the row read back joins to
        ' exactly the typed values.
        Const Columns As String = "[Mineral Name], Formula, [Crystal System], MinGroup, Color, Opacity, Lustre, Cleavages, Fracture, Streak, Habit, Other, Comments, SGLow, SGHigh, HardnessLow, HardnessHigh, ID"
        Dim w As Minerals = Window()
        ' Focusing row 2 makes its record the one Update rewrites; its name is kept to look for it
        ' afterwards.
        w.Grid1.Cell(2, 1).SetFocus()
        Dim selected As String = w.Grid1.Cell(2, 1).Text
        ' A snapshot of every other row, compared later to show Update changed nothing else.
        Dim others As String() = Rows("SELECT * FROM RFMinerals WHERE [Mineral Name] <> '" & selected & "' ORDER BY ID")
        Dim typed As String() = Enumerable.Range(1, 18).Select(Function(i) "New value " & i).ToArray()
        w.Button3.PerformClick()
        Fill(Physical, typed)

        ' Button4 is Update, and it must raise no box.
        Assert.Empty(CloseBoxesDuring(Sub() Physical.Button4.PerformClick()))

        ' The new ID "New value 18" finds the rewritten row, which must hold all 18 typed values;
        ' the old name must then be gone.
        Assert.Equal({String.Join("|", typed)}, Rows("SELECT " & Columns & " FROM RFMinerals WHERE ID = 'New value 18'"))
        Assert.Empty(Rows("SELECT ID FROM RFMinerals WHERE [Mineral Name] = '" & selected & "'"))
        ' Every row but the rewritten one matches the snapshot exactly, in ID order.
        Assert.Equal(others, Rows("SELECT * FROM RFMinerals WHERE ID <> 'New value 18' ORDER BY ID"))
        AssertLists(w.Grid1, w.TextBox20, "SELECT [Mineral Name] FROM RFMinerals ORDER BY 1", "Records")
    End Sub

    ' The rules the searches rest on.

    <Fact>
    Public Sub FindTurnsEachFieldIntoItsContainsPattern()
        Dim w As Minerals = Window()
        w.Button3.PerformClick()
        ' With p1 to p18 typed and the 18th, ID, emptied, each field becomes its text inside %
        ' signs and the empty one a bare %, e.g. "p5" gives SearchColor "%p5%".
        Fill(Physical, Enumerable.Range(1, 18).Select(Function(i) "p" & i))
        Physical.TextBox18.Text = ""
        CloseBoxesDuring(Sub() Physical.Button1.PerformClick())
        Assert.Equal(Enumerable.Range(1, 17).Select(Function(i) "%p" & i & "%").Concat({"%"}),
                     {SearchMineral, SearchFormula, SearchSystem, SearchGroup, SearchColor, SearchOpacity, SearchLustre, SearchCleavage, SearchFracture,
                      SearchStreak, SearchHabit, SearchOther, SearchComments, SearchSGLow, SearchSGHigh, SearchHLow, SearchHHigh, SearchID})

        w.TabControl1.SelectedIndex = 1
        w.Button8.PerformClick()
        ' The optical query has 22 fields; its 22nd, ID, is emptied and must become %.
        Fill(Optical, Enumerable.Range(1, 22).Select(Function(i) "o" & i))
        Optical.TextBox22.Text = ""
        CloseBoxesDuring(Sub() Optical.Button1.PerformClick())
        Assert.Equal(Enumerable.Range(1, 21).Select(Function(i) "%o" & i & "%").Concat({"%"}),
                     {SearchMineral, SearchFormula, SearchSystem, SearchGroup, SearchColor, SearchForm, SearchRelief, SearchBire, SearchSign, SearchOrien,
                      SearchTwinn, SearchPleo, SearchCleav, SearchExtinc, SearchAlt, SearchFeatures, SearchOccurr, Searchn1, Searchn2, Searchn3, Search2V, SearchID})
    End Sub

    <Fact>
    Public Sub FindTakesAQuoteAsText()
        Dim w As Minerals = Window()
        w.TabControl1.SelectedIndex = 1
        w.Button8.PerformClick()
        ' TextBox14 feeds SearchExtinc, the 14th optical field.
        Optical.TextBox14.Text = "bird's"
        Assert.Empty(CloseBoxesDuring(Sub() Optical.Button1.PerformClick()))
        ' The expected query doubles the quote inside its literal, the SQL way to keep ' as text;
        ' no error box may appear.
        AssertLists(w.Grid2, w.TextBox21, "SELECT [Mineral Name] FROM Optical WHERE Extinction LIKE '%bird''s%' ORDER BY 1", "Matches")
    End Sub

    <Fact>
    Public Sub NewQueryClearsTheFieldsAndCancelHidesTheWindow()
        Dim w As Minerals = Window()
        w.Button3.PerformClick()
        Fill(Physical, {"a", "b"})
        ' Button2, New Query, must empty every text box; Button3, Cancel, must leave the form
        ' hidden.
        Physical.Button2.PerformClick()
        Assert.All(Physical.Controls.OfType(Of TextBox)(), Sub(t) Assert.Equal("", t.Text))
        Physical.Button3.PerformClick()
        Assert.False(Physical.Visible)
    End Sub

    <Fact>
    Public Sub WrapCutsAWordLongerThanALineAndLosesNothing()
        ' Three lines: a 90-letter word, an 84-letter word before "Zinc ore", and a short word
        ' followed by two long ones.
        Dim text As String = New String("h"c, 90) & " end" & vbCrLf & New String("a"c, 84) & " Zinc ore" & vbCrLf & "b " & New String("c"c, 40) & " " & New String("d"c, 50)
        ' Expected cuts: 90 h give 86, then the last 4 with " end"; the a-line breaks after its
        ' space, keeping "Zinc ore" whole; joining each pair gives back the input line.
        Assert.Equal({New String("h"c, 86), "hhhh end", New String("a"c, 84) & " ", "Zinc ore", "b " & New String("c"c, 40) & " ", New String("d"c, 50)}, WrappedLines(AddressOf Rfminnet.Module1.SetupForPrint, text))
    End Sub
End Class
