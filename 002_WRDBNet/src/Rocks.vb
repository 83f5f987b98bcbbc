''' <summary>
''' A Windows form that loads igneous rock records from the petrographic database into a grid and
''' shows the selected record's fields in text boxes. Grid1_RowColChange copies the current row's
''' cells into those boxes. The print, copy, link and picture handlers then read from the boxes, so
''' they always act on the last selected row. The True/False menu items switch the grid between
''' locked browsing and editing, and Save Changes writes back only while editing is on.
''' BindingSource1 sits between the data table and the grid, so a reset or search can swap or filter
''' the rows without rebinding the grid.
''' </summary>
Public Class Rocks

    Private Sub Rocks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while connecting or filling shows the error text and ends the whole
        ' application, because the form has nothing to show without the table.
        On Error GoTo HandleErr
        Dim MyConn As System.Data.OleDb.OleDbConnection
        Dim selectCommand As System.Data.OleDb.OleDbCommand
        Dim SelectQuery As String
        'Sets up an instance for post-2000 MS Acess dBases
        MyConn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\petrographic.accdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Jet OLEDB:System Database=|DataDirectory|\System.mdw;")
        selectCommand = New OleDb.OleDbCommand
        SelectQuery = ""
        selectCommand.Connection = MyConn
        ' The connection is opened by hand here and closed only after Fill, so the fill runs on
        ' this already open connection.
        selectCommand.Connection.Open()
        SelectQuery = "SELECT * FROM [Igneous Rocks]Order By [Rock Name] ASC"
        selectCommand.CommandText = SelectQuery
        dataad = New System.Data.OleDb.OleDbDataAdapter(SelectQuery, MyConn)
        ' Set the SelectCommand property of our data adaptor and Fill the Dataset.
        Igneous_RocksTableAdapter.Adapter.SelectCommand = selectCommand
        ' The adapter's select command was just replaced with the ordered query, so Fill loads
        ' every row of the table into the typed dataset sorted by Rock Name.
        Igneous_RocksTableAdapter.Fill(Me.PetrographicDataSet.Igneous_Rocks)
        BindingSource1.DataSource = Me.PetrographicDataSet.Igneous_Rocks
        Me.Grid1.DataSource = BindingSource1
        selectCommand.Connection.Close()

        Me.Grid1.DataSource = BindingSource1
        ' Only the name column stays visible. For example, with Cols = 13 the loop hides columns 1
        ' to 12 and centres their row 0 cells, and then column 1 is shown again at 300 wide.
        Me.Grid1.Column(1).Width = 300
        For x As Integer = 1 To Me.Grid1.Cols - 1
            Me.Grid1.Column(x).Visible = False
            Me.Grid1.Cell(0, x).Alignment = FlexCell.AlignmentEnum.CenterCenter
        Next
        Me.Grid1.Column(1).Visible = True
        ' The bound list is a DataView because the source is a DataTable, and sorting the view
        ' keeps rows ordered after later edits or filters, not just after the first load.
        CType(Me.BindingSource1.List, DataView).Sort = "[Rock Name]"
        Me.Grid1.Refresh()
        ' The form starts in browse mode, with the menu ticks matching a locked grid and no focus
        ' rectangle.
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True
        Grid1.LeftCol = 1
        Me.Grid1.Cell(1, 1).SetFocus()
        ' Shows the bound row count, for example "57 Records" when the table holds 57 rows.
        Me.TextBox20.Text = Me.BindingSource1.Count & " Records"
        Exit Sub
HandleErr:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error")
        Application.Exit()

    End Sub

    Private Sub PrintSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSetupToolStripMenuItem.Click
        ' The dialog edits a copy of the document's default page settings, and those settings are
        ' kept only when the user confirms with OK.
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        Me.PageSetupDialog1.PageSettings = Me.PrintDocument1.DefaultPageSettings
        If (Me.PageSetupDialog1.ShowDialog() = DialogResult.OK) Then
            Me.PrintDocument1.DefaultPageSettings = Me.PageSetupDialog1.PageSettings
        End If
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        ' A standard controller is set before each preview so that pages are drawn without a
        ' progress dialog.
        Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' Mono's print dialog and preview keep the controller they wrap
        Me.PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' Mono's print dialog and preview keep the controller they wrap
        If (Me.PrintDialog1.ShowDialog() = DialogResult.OK) Then
            ' The printer chosen in the dialog is copied onto the document before Print, so the
            ' PrintPage handler below draws onto that printer.
            Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
            Me.PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        On Error GoTo HandleErr
        ' The labels are built from the text boxes filled by Grid1_RowColChange, so the printout
        ' shows whichever row was selected last.
        NameText = "Rock Name: " & TextBox1.Text & " "
        IDText = "ID#: " & TextBox19.Text & " "
        GroupText = "Group: " & TextBox2.Text & " "
        FamilyText = "Family: " & TextBox3.Text & " "
        OccurText = "Occurrence: " & TextBox4.Text & " "
        TextureText = "Texture: " & TextBox5.Text & " "
        StructureText = "Structure: " & TextBox6.Text
        CompText = "Composition: " & TextBox7.Text & " "
        DescText = "Comments: " & TextBox8.Text & " "
        Dim LinkText As String = "Link: " & TextBox11.Text & " "
        Dim Text1 As String
        Dim Font1 As New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point)
        Dim titleWidth As Single = e.Graphics.MeasureString("Petrographic Description", Font1).Width
        ' The title is centred on the paper width. For example, on paper 850 units wide with a
        ' title 300 units wide, x = 425 - 150 = 275.
        e.Graphics.DrawString("Petrographic Description", Font1, Brushes.Black, Me.PrintDocument1.DefaultPageSettings.PaperSize.Width / 2 - titleWidth / 2, 100)

        Dim Font2 As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point)

        ' Fields are separated by blank lines, except Comments and Link, which sit on consecutive
        ' lines.
        Text1 = NameText & vbCrLf & vbCrLf & IDText & vbCrLf & vbCrLf & GroupText & vbCrLf & vbCrLf & FamilyText & vbCrLf & vbCrLf & OccurText & vbCrLf & vbCrLf & _
                TextureText & vbCrLf & vbCrLf & StructureText & vbCrLf & vbCrLf & CompText & vbCrLf & vbCrLf & DescText & vbCrLf & LinkText & vbCrLf
        RichTextBox1.Text = Text1
        ' The wrapped text is read back from the file TextWrap1 after this call. FileMode.Open
        ' throws if that file is missing, which jumps to the end of the method and leaves only the
        ' title on the page.
        SetupForPrint(RichTextBox1, "TextWrap1")


        Dim mysfile As New System.IO.FileStream("TextWrap1", System.IO.FileMode.Open)
        Dim SR As New System.IO.StreamReader(mysfile)
        Dim text5 As String
        Dim ctext1 As String

        ctext1 = ""
        ' Each line read back is joined with CRLF, so the rebuilt text keeps its line breaks and
        ' ends with a trailing break.
        Do While SR.EndOfStream = False
            text5 = SR.ReadLine
            ctext1 = ctext1 & text5 & vbCrLf
        Loop
        SR.Close()
        mysfile.Close()
        ' All body text is drawn in one call at a fixed offset, and HasMorePages is never set, so
        ' each print job is one page long.
        e.Graphics.DrawString(ctext1, Font2, Brushes.Black, 100, 150)
HandleErr:

    End Sub

    ''' <summary>
    ''' Grid columns map to boxes in a fixed order that the print, copy, picture and link handlers
    ''' depend on. Changing the table's column order means changing this map.
    ''' </summary>
    Private Sub Grid1_RowColChange(ByVal sender As Object, ByVal e As FlexCell.Grid.RowColChangeEventArgs) Handles Grid1.RowColChange
        TextBox1.Text = Grid1.Cell(e.Row, 1).Text
        TextBox2.Text = Grid1.Cell(e.Row, 2).Text
        TextBox3.Text = Grid1.Cell(e.Row, 3).Text
        ' The Occurrence box takes column 7, while Texture, Structure and Composition take columns
        ' 4 to 6.
        TextBox4.Text = Grid1.Cell(e.Row, 7).Text 'Change to column 7
        TextBox5.Text = Grid1.Cell(e.Row, 4).Text
        TextBox6.Text = Grid1.Cell(e.Row, 5).Text
        TextBox7.Text = Grid1.Cell(e.Row, 6).Text
        TextBox8.Text = Grid1.Cell(e.Row, 8).Text
        TextBox9.Text = Grid1.Cell(e.Row, 10).Text
        TextBox10.Text = Grid1.Cell(e.Row, 11).Text
        ' The ID box is filled from column 9 and is printed second, straight after the name.
        TextBox19.Text = Grid1.Cell(e.Row, 9).Text
        TextBox11.Text = Grid1.Cell(e.Row, 12).Text


    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        On Error GoTo HandleErr
        Dim strPath As String = My.Application.Info.DirectoryPath
        ' The help file must sit in the executable's directory. Any failure is swallowed, and only
        ' the cursor is reset.
        Help.ShowHelp(Me, strPath & "\geolbases.chm")
        Exit Sub
HandleErr:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub InternetHomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetHomeToolStripMenuItem.Click
        On Error GoTo HandleErr
        Dim MyProcess2 As New System.Diagnostics.Process
        MyProcess2.StartInfo.UseShellExecute = True
        MyProcess2.StartInfo.FileName = "https://www.rockdb-home.example"
        ' Only the FileName of the Process object is used, because the launch itself goes through
        ' OpenWithShell.
        OpenWithShell(MyProcess2.StartInfo.FileName)
        Exit Sub
HandleErr:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub WebUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebUpdateToolStripMenuItem.Click
        ' The update and About forms are opened modeless, so this form stays usable while they are
        ' open.
        WebUpdate.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()

    End Sub

    Private Sub TrueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Makes the same switch to edit mode as TrueToolStripMenuItem_Click_1.
        FalseToolStripMenuItem.Checked = False
        TrueToolStripMenuItem.Checked = True
        Grid1.DisplayFocusRect = True
        Grid1.Locked = False
    End Sub

    Private Sub FalseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True
    End Sub

    Private Sub SaveChangesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo HandleError

        ' Saving happens only in edit mode. In browse mode the click does nothing.
        If TrueToolStripMenuItem.Checked = True Then
            ' The main table is saved first. If the binding source holds a different DataTable,
            ' that table is saved with the same adapter, and the main table is then refilled to
            ' pick up those rows. A non-table source fails the cast and ends in the error message.
            Me.Igneous_RocksTableAdapter.Update(PetrographicDataSet.Igneous_Rocks)
            ' After a search the grid shows the search's own table, whose edits are saved too.
            If BindingSource1.DataSource IsNot PetrographicDataSet.Igneous_Rocks Then Me.Igneous_RocksTableAdapter.Update(CType(BindingSource1.DataSource, DataTable)) : Me.Igneous_RocksTableAdapter.Fill(PetrographicDataSet.Igneous_Rocks)
        End If
        Exit Sub
HandleError:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error updating data")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' Mono's print dialog and preview keep the controller they wrap
        If (Me.PrintDialog1.ShowDialog() = DialogResult.OK) Then
            Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
            Me.PrintDocument1.Print()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Any open grid edit is committed before the source is swapped, so a pending change is not
        ' dropped.
        Me.Grid1.EndCurrentEdit()
        Me.BindingSource1.DataSource = Me.PetrographicDataSet.Igneous_Rocks
        Me.BindingSource1.EndEdit()
        ' The wildcard filter replaces any earlier filter on the binding source, which brings the
        ' full record list back.
        Me.BindingSource1.Filter = "[Rock Name] Like '*'"
        Me.BindingSource1.EndEdit()

        ' The grid is rebound, so the column hiding, width and sort from the load are applied
        ' again.
        Me.Grid1.Column(1).Width = 300
        For x As Integer = 1 To Me.Grid1.Cols - 1
            Me.Grid1.Column(x).Visible = False
            Me.Grid1.Cell(0, x).Alignment = FlexCell.AlignmentEnum.CenterCenter
        Next
        Me.Grid1.Column(1).Visible = True
        CType(Me.BindingSource1.List, DataView).Sort = "[Rock Name]"
        Me.Grid1.Refresh()
        ' The count is taken after the filter, so it shows the rows now visible.
        Me.TextBox20.Text = Me.BindingSource1.Count & " Records"
        Me.Grid1.Refresh()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        QueryPetro.Show()
    End Sub

    Private Sub CopyRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyRecordToolStripMenuItem.Click
        On Error GoTo HandleErr

        ' The same record text as the printout is built here, without the wrapping step.
        NameText = "Rock Name: " & TextBox1.Text & " "
        IDText = "ID#: " & TextBox19.Text & " "
        GroupText = "Group: " & TextBox2.Text & " "
        FamilyText = "Family: " & TextBox3.Text & " "
        OccurText = "Occurrence: " & TextBox4.Text & " "
        TextureText = "Texture: " & TextBox5.Text & " "
        StructureText = "Structure: " & TextBox6.Text
        CompText = "Composition: " & TextBox7.Text & " "
        DescText = "Comments: " & TextBox8.Text & " "
        Dim LinkText As String = "Link: " & TextBox11.Text & " "

        TexttoPrint = NameText & vbCrLf & vbCrLf & IDText & vbCrLf & vbCrLf & GroupText & vbCrLf & vbCrLf & FamilyText & vbCrLf & vbCrLf & OccurText & vbCrLf & vbCrLf & _
                TextureText & vbCrLf & vbCrLf & StructureText & vbCrLf & vbCrLf & CompText & vbCrLf & vbCrLf & DescText & vbCrLf & LinkText & vbCrLf
        ' The text is never empty because the labels are always present. Errors, such as a busy
        ' clipboard, end the method silently.
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(TexttoPrint)

        Exit Sub
HandleErr:
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo HandleError
        ' The picture path comes from TextBox9, which is grid column 10. The shared values are set
        ' before the form is shown, so they are in place when it opens.
        MinPict1 = TextBox9.Text
        LoadImage1 = True
        ShowPicture.Show()
HandleError:

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The second picture uses TextBox10, which is grid column 11, and sets its own flag.
        MinPict1 = TextBox10.Text
        LoadImage2 = True
        ShowPicture.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Ends the application, not just this form.
        Application.Exit()

    End Sub

    Private Sub TrueToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueToolStripMenuItem.Click
        ' Switches to edit mode: the menu ticks swap, the focus rectangle shows and the grid
        ' accepts edits.
        FalseToolStripMenuItem.Checked = False
        TrueToolStripMenuItem.Checked = True
        Grid1.DisplayFocusRect = True
        Grid1.Locked = False
    End Sub

    Private Sub FalseToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FalseToolStripMenuItem.Click
        ' Switches back to browse mode: the grid is locked, so edits and saving stop until edit
        ' mode is chosen again.
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True
    End Sub

    Private Sub SaveChangesToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChangesToolStripMenuItem.Click
        On Error GoTo HandleError

        ' Uses the same save logic as SaveChangesToolStripMenuItem_Click, wired here to the Save
        ' Changes menu item.
        If TrueToolStripMenuItem.Checked = True Then
            Me.Igneous_RocksTableAdapter.Update(PetrographicDataSet.Igneous_Rocks)
            ' After a search the grid shows the search's own table, whose edits are saved too.
            If BindingSource1.DataSource IsNot PetrographicDataSet.Igneous_Rocks Then Me.Igneous_RocksTableAdapter.Update(CType(BindingSource1.DataSource, DataTable)) : Me.Igneous_RocksTableAdapter.Fill(PetrographicDataSet.Igneous_Rocks)
        End If
        Exit Sub
HandleError:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error updating data")
    End Sub

    Private Sub EditDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditDatabaseToolStripMenuItem.Click
        On Error GoTo HandleErr
        Dim strPath As String = My.Application.Info.DirectoryPath
        Dim MyProcess2 As New System.Diagnostics.Process
        MyProcess2.StartInfo.UseShellExecute = True
        ' Opens the database file from the executable's directory with its associated program.
        ' Changes made there show up here only after the form loads the table again.
        MyProcess2.StartInfo.FileName = System.IO.Path.Combine(strPath, "petrographic.accdb")
        OpenWithShell(MyProcess2.StartInfo.FileName)
        Exit Sub
HandleErr:
        Cursor.Current = Cursors.Default
    End Sub


    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        GetLicenseInfo()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        On Error GoTo HandleErr
        Dim MyProcess2 As New System.Diagnostics.Process
        MyProcess2.StartInfo.UseShellExecute = True
        ' Opens an external mineral reference site. Launch errors are ignored, apart from
        ' resetting the cursor.
        MyProcess2.StartInfo.FileName = "http://www.mindat.org"
        OpenWithShell(MyProcess2.StartInfo.FileName)
        Exit Sub
HandleErr:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        On Error GoTo HandleErr
        Dim MyProcess2 As New System.Diagnostics.Process
        MyProcess2.StartInfo.UseShellExecute = True
        ' Opens another external mineral reference site, with the same quiet error handling.
        MyProcess2.StartInfo.FileName = "http://www.rruff.info"
        OpenWithShell(MyProcess2.StartInfo.FileName)
        Exit Sub
HandleErr:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        On Error GoTo HandleErr
        Dim MyProcess2 As New System.Diagnostics.Process
        MyProcess2.StartInfo.UseShellExecute = True
        ' Opens a third external reference site, again ignoring launch errors.
        MyProcess2.StartInfo.FileName = "http://www.webmineral.com"
        OpenWithShell(MyProcess2.StartInfo.FileName)
        Exit Sub
HandleErr:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        On Error GoTo HandleErr
        Dim MyProcess2 As New System.Diagnostics.Process
        MyProcess2.StartInfo.UseShellExecute = True
        ' The list is looked up next to the executable, not in the current directory.
        MyProcess2.StartInfo.FileName = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "IMA_Master_List.pdf")
        OpenWithShell(MyProcess2.StartInfo.FileName)
        Exit Sub
HandleErr:
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub

    Private Sub TextBox11_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.DoubleClick
        On Error GoTo HandleErr
        Dim MyProcess2 As New System.Diagnostics.Process
        MyProcess2.StartInfo.UseShellExecute = True
        ' Because TextBox11 is editable, this launches whatever it currently holds. An empty value
        ' is handed on too, and the opener then fails without a message.
        MyProcess2.StartInfo.FileName = TextBox11.Text
        OpenWithShell(MyProcess2.StartInfo.FileName)
        Exit Sub
HandleErr:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub TextBox11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.Enter

    End Sub
End Class
