''' <summary>
''' The form shows mineral records in a grid bound through BindingSource1 and filters them on the
''' mineral name using Searchterm4 when it loads. It also offers printing, print preview, an
''' editable or locked mode and saving, and it opens a file or address from the grid. Locked and
''' editable mode are set together: the True and False menu items' checked flags, Grid1.Locked and
''' whether BindingNavigator1 is enabled. Save Changes reads the True item's checked flag, so it
''' writes back only in editable mode. A double-click takes the text of column 4, shortens it and
''' passes it to OpenWithShell.
''' </summary>
Public Class Info
    Private Sub Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Fill the dataset
        Me.MineralsTableAdapter.Fill(Me.XrayDataSet.Minerals)
        ' The grid shows XrayDataSet through BindingSource1, and Save Changes writes it back;
        ' XrddbDataSet is filled separately.
        XrayTableAdapter.Fill(XrddbDataSet.xray)
        MineralsTableAdapter1.Fill(XrddbDataSet.Minerals)

        'Set up the filter
        Grid1.DataSource = BindingSource1
        ' Columns 1 to 4 get fixed widths, and column 4 is the one the double-click handler reads.
        Grid1.Column(1).Width = 150
        Grid1.Column(2).Width = 300
        Grid1.Column(3).Width = 100
        Grid1.Column(4).Width = 300
        ' Wraps the term in % so the filter matches it anywhere in the name; the result is written
        ' back into Searchterm4. Inside, a quote is doubled and *, %, [ and ] are each put in
        ' brackets, so the filter takes them as plain letters.
        Searchterm4 = "%" + Replace(System.Text.RegularExpressions.Regex.Replace(Searchterm4, "[\[\]*%]", "[$0]"), "'", "''") + "%"
        BindingSource1.EndEdit()
        ' Worked example: a term qu'a*z becomes %qu''a[*]z%, so the filter reads [Mineral Name]
        ' Like '%qu''a[*]z%' and matches any name containing that text.
        BindingSource1.Filter = "[Mineral Name] Like '" + Searchterm4 + "'"
        BindingSource1.EndEdit()
        ' When nothing matches, the filter is reset to a lone %, which matches any name, so the
        ' label counts Records instead of Matches.
        If BindingSource1.Count = 0 Then
            MsgBox("No Matches", MsgBoxStyle.Information, "No Information")
            BindingSource1.EndEdit()
            BindingSource1.Filter = "[Mineral Name] Like '%'"
            BindingSource1.EndEdit()
            Label4.Text = BindingSource1.Count & " Records"
        Else
            Label4.Text = BindingSource1.Count & " Matches"
        End If
        ' Loading ends in the locked state, like the False item, but this leaves the navigator
        ' enabled while the False item disables it.
        BindingNavigator1.Enabled = True
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        Grid1.Locked = True
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            If Not Grid1 Is Nothing Then
                ' The grid is printed only when the page setup dialog returns OK, so cancelling
                ' prints nothing.
                If Grid1.ShowPageSetupDialog() = Windows.Forms.DialogResult.OK Then
                    Grid1.Print()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Try
            If Not Grid1 Is Nothing Then
                ' The preview always uses these fixed settings: half-unit margins, grid lines,
                ' centring, landscape and 100% zoom. They replace whatever was last set for these
                ' properties.
                Grid1.PageSetup.BottomMargin = 0.5
                Grid1.PageSetup.TopMargin = 0.5
                Grid1.PageSetup.LeftMargin = 0.5
                Grid1.PageSetup.RightMargin = 0.5
                Grid1.PageSetup.PrintGridLines = True
                Grid1.PageSetup.CenterHorizontally = True
                Grid1.PageSetup.CenterVertically = True
                Grid1.PageSetup.Landscape = True
                Grid1.PageSetup.Zoom = 100
                Grid1.PrintPreview()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            If Not Grid1 Is Nothing Then
                ' The dialog's result is not checked here, and nothing is printed.
                Grid1.ShowPageSetupDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        BindingSource1.EndEdit()
        ' This is the same reset as the no-match path in Info_Load, and it clears any search
        ' filter.
        BindingSource1.Filter = "[Mineral Name] Like '%'"
        BindingSource1.EndEdit()
        Label4.Text = BindingSource1.Count & " Records"
    End Sub

    Private Sub TrueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueToolStripMenuItem.Click
        BindingNavigator1.Enabled = True
        FalseToolStripMenuItem.Checked = False
        TrueToolStripMenuItem.Checked = True
        ' Editable mode unlocks the grid and enables the navigator, and it is the only state in
        ' which Save Changes writes.
        Grid1.Locked = False
    End Sub

    Private Sub FalseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FalseToolStripMenuItem.Click
        BindingNavigator1.Enabled = False
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        Grid1.Locked = True
    End Sub

    Private Sub SaveChangesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChangesToolStripMenuItem.Click
        ' An error from the update is shown in a message; nothing is saved unless True is
        ' checked.
        On Error GoTo 1
        If TrueToolStripMenuItem.Checked = True Then
            ' MineralsTableAdapter writes XrayDataSet, the dataset behind the grid, so edits made
            ' in the unlocked grid are what gets saved.
            Me.MineralsTableAdapter.Update(XrayDataSet)
        End If
        Exit Sub
1:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error updating data")
    End Sub

    Private Sub EditDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditDatabaseToolStripMenuItem.Click
        On Error GoTo 1
        ' The database file is looked for in the folder of the running application.
        Dim executablePath As String = My.Application.Info.DirectoryPath
        Dim proc As New Process
        proc.StartInfo.UseShellExecute = True
        proc.StartInfo.FileName = System.IO.Path.Combine(executablePath, "xrddb.accdb")
        OpenWithShell(proc.StartInfo.FileName)
        Exit Sub
1:
        ' On any error, the cursor is reset and no message is shown.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Grid1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Load

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick

        On Error GoTo 1
        Dim proc As New Process
        Dim articlelink() As String
        ' Only double-clicks on column 4 do anything, and any other column returns at once.
        If Grid1.ActiveCell.Col <> 4 Then Exit Sub
        articlelink = Grid1.ActiveCell.Text.Split("(")
        ' Worked example: cell text Abc-def (ghi) splits at the ( to give "Abc-def ", then at the
        ' - to give Abc. Text with neither character passes through whole.
        articlelink = articlelink(0).Split("-")
        proc.StartInfo.UseShellExecute = True
        ' The result is lower-cased before it is handed to OpenWithShell.
        proc.StartInfo.FileName = LCase(articlelink(0))
        OpenWithShell(proc.StartInfo.FileName)
        Exit Sub
1:
        Cursor.Current = Cursors.Default
    End Sub
End Class
