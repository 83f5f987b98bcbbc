Imports Minnet
Imports Mono.Data.Sqlite

''' <summary>What 004's window hands on to the grid and the data layer: File > Print prints the
''' listed rows to the printer stand-in, and Save Changes writes an edited row back.</summary>
Public Class P004_PrintAndSaveTests
    Implements IDisposable

    Private ReadOnly Db As String = UseCopyOf("004_Minnet", "minerals")

    Private Function Window() As mineralsdb
        Dim w As mineralsdb = Minnet.My.MyProject.Forms.mineralsdb
        w.Show()
        Pump()
        Return w
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Minnet.My.MyProject.Forms.mineralsdb = Nothing
        Pump()
    End Sub

    <Fact>
    Public Sub PrintAfterPageSetupPutsTheShownCellsOnThePage()
        Dim w As mineralsdb = Window()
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
        Dim pyrite As DataRow = w.MineralsDataSet.Minerals.Select("[Mineral Name] = 'Pyrite'")(0)
        pyrite("Formula") = "FeS2 (cubic)"
        w.SaveChangesToolStripMenuItem.PerformClick()
        Using c As New SqliteConnection("Data Source=" & Db)
            c.Open()
            Using read As New SqliteCommand("SELECT [Formula] FROM [Minerals] WHERE [Mineral Name] = @name", c)
                read.Parameters.AddWithValue("@name", "Pyrite")
                Assert.Equal("FeS2 (cubic)", CStr(read.ExecuteScalar()))
                read.Parameters("@name").Value = "Galena"
                Assert.Equal("PbS", CStr(read.ExecuteScalar()))
            End Using
        End Using
    End Sub

End Class
