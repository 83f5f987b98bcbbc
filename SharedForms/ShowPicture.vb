''' <summary>
''' Shows the picture that Module1.MinPict1 names, from the application folder beside the
''' database. The callers set MinPict1 and LoadImage1 (or LoadImage2) and then call Show, which
''' may find the window already open.
''' </summary>
Public Class ShowPicture

    ' The callers only ever open the window through Show, and Show on a window that is already open
    ' raises no event, so Show itself reads the picture while a flag is set, and clears the flags.
    Public Shadows Sub Show()
        If LoadImage1 Or LoadImage2 Then
            LoadImage1 = False
            LoadImage2 = False
            LoadPicture()
        End If
        MyBase.Show()
        Me.Activate()
    End Sub

    ' An empty name or a missing or unreadable file leaves the window empty, with no message.
    Private Sub LoadPicture()
        Dim fileName As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, MinPict1)
        PictureBox1.ImageLocation = Nothing
        PictureBox1.Image = Nothing
        If MinPict1 = "" OrElse Not System.IO.File.Exists(fileName) Then Exit Sub
        Try
            PictureBox1.Load(fileName)
        Catch ex As Exception
        End Try
    End Sub

    ' Prints the picture centred in the page margins, shrunk to fit them when it is larger.
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim img As Image = PictureBox1.Image
        ' The page unit is a hundredth of an inch. A picture stored without a resolution reads
        ' 0 dpi; it is taken as 96 dpi, as Windows does.
        Dim w As Single = img.Width * 100.0F / If(img.HorizontalResolution > 0, img.HorizontalResolution, 96)
        Dim h As Single = img.Height * 100.0F / If(img.VerticalResolution > 0, img.VerticalResolution, 96)
        Dim scale As Single = Math.Min(1.0F, Math.Min(e.MarginBounds.Width / w, e.MarginBounds.Height / h))
        Dim picture_bounds As New RectangleF(0, 0, w * scale, h * scale)
        CenterPictureInMargins(e.Graphics, picture_bounds, e.MarginBounds)
        e.Graphics.DrawImage(img, picture_bounds)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If PictureBox1.Image IsNot Nothing Then PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
