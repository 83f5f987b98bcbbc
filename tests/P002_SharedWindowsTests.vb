Imports WRDBNet

''' <summary>The shared windows as 002's Rocks window opens them: the image buttons show the
''' record's picture in ShowPicture, and Help > About names this program.</summary>
Public Class P002_SharedWindowsTests
    Implements IDisposable

    Private ReadOnly Db As String = UseCopyOf("002_WRDBNet", "petrographic")

    Private Function Window() As Rocks
        Dim w As Rocks = WRDBNet.My.MyProject.Forms.Rocks
        w.Show()
        Pump()
        Return w
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        WRDBNet.My.MyProject.Forms.ShowPicture = Nothing
        WRDBNet.My.MyProject.Forms.AboutBox1 = Nothing
        WRDBNet.My.MyProject.Forms.Rocks = Nothing
        Pump()
    End Sub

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
