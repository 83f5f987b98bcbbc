''' <summary>
''' Shows two tables from an Access database, EconMin2 (physical properties) and Optical, each in
''' its own FlexCell grid on the Physical and Optical tabs, and copies the selected grid row into
''' read-out text boxes. Load fills both tables through their TableAdapters using one shared OleDb
''' command, shows only the mineral-name column, sorts by name and locks both grids. Paired
''' True/False menu items switch each grid between locked and editable, and the save handlers write
''' changes back only while the matching True item is checked. Print, preview and clipboard copy
''' build a labeled text record from the boxes of whichever tab is selected. Other handlers open
''' help, pictures, the database file and web pages.
''' </summary>
Public Class Minerals

    ' *****  Physical Minerals Grid ******
    Private Sub Minerals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error raised anywhere in loading jumps to Err, which shows the message and then
        ' exits the whole application, so no later step of Load runs after a failure.
        On Error GoTo Err

        'conect to Access database
        Dim AccessConnection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\econmin.accdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Jet OLEDB:System Database=|DataDirectory|\System.mdw;")
        'Create Command
        Dim AccessCommand As New System.Data.OleDb.OleDbCommand
        'delcare SQL statement
        Dim strSQL As New String("")
        ' Open connection
        AccessCommand.Connection = AccessConnection
        ' The connection is opened before the EconMin2 fill, so that Fill runs on an already open
        ' connection, which a DataAdapter leaves open until the Close further down.
        AccessCommand.Connection.Open()
        'SQL statement
        strSQL = "SELECT * FROM [EconMin2]Order By [Mineral Name] ASC"
        ' This one command object becomes the select command of both TableAdapters below, so each
        ' Fill runs whatever CommandText the command holds at the moment of that Fill.
        AccessCommand.CommandText = strSQL 'CommandTextenre is set to the SQL string
        'Fill EconMin2 Grid
        dataad = New System.Data.OleDb.OleDbDataAdapter(strSQL, AccessConnection) 'creates a  DataAdapter
        ' Replacing the adapter's select command with AccessCommand makes this Fill run the
        ' EconMin2 query set just above, sorted by Mineral Name.
        EconMin2TableAdapter.Adapter.SelectCommand = AccessCommand  'Define the EconMin2 SelectCommand
        Me.EconMin2TableAdapter.Fill(Me.EconminDataSet.EconMin2) 'Fill the table
        ' Grid1 binds through BindingSource1 rather than directly to the table, so the Filter and
        ' Sort later set on BindingSource1 change what Grid1 shows.
        BindingSource1.DataSource = Me.EconminDataSet.EconMin2
        Grid1.DataSource = BindingSource1

        ' Close connection
        AccessCommand.Connection.Close()
        Grid1.DataSource = BindingSource1

        ' Only the name column stays visible: column 3 is widened to 300, the loop hides columns 1
        ' through Cols-1 and left-aligns their header cells in row 0, and column 3 is then shown
        ' again. Column 0 is outside the loop. With Cols = 24 the loop runs X = 1 to 23.
        Grid1.Column(3).Width = 300
        For X As Integer = 1 To Grid1.Cols - 1
            Grid1.Column(X).Visible = False : Grid1.Cell(0, X).Alignment = FlexCell.AlignmentEnum.LeftMiddle
        Next
        Grid1.Column(3).Visible = True
        ' BindingSource.List is a DataView when the source is a DataTable, which makes this cast
        ' work; the column is named in brackets because its name contains a space.
        CType(BindingSource1.List, DataView).Sort = "[Mineral Name]" 'mineralname

        ' The redraw follows the sort, and the count shown next is BindingSource1.Count, so a view
        ' with 250 rows gives the text 250 Records.
        Grid1.Refresh()

        ' Record count
        TextBox20.Text = BindingSource1.Count & " Records"

        ' *****  Optical Minerals Grid *******  
        strSQL = "SELECT * FROM [Optical]Order By [Mineral Name] ASC"
        ' Changing the text of the shared command also changes what EconMin2TableAdapter's select
        ' runs: from here on both adapters select from Optical.
        AccessCommand.CommandText = strSQL 'CommandTextenre is set to the SQL string
        'Fill Optical Grid
        dataad3 = New System.Data.OleDb.OleDbDataAdapter(strSQL, AccessConnection) 'creates a  DataAdapter
        OpticalTableAdapter.Adapter.SelectCommand = AccessCommand  'Define the Optical SelectCommand
        ' The connection was closed above, so the adapter opens it for this Fill and closes it
        ' again afterwards, as a DataAdapter does with a closed connection.
        Me.OpticalTableAdapter.Fill(EconminDataSet.Optical) 'Fill the table
        BindingSource2.DataSource = EconminDataSet.Optical
        Grid2.DataSource = BindingSource2

        ' Close connection
        AccessCommand.Connection.Close()
        ' Grid2's name column is column 2, so the same hide-all-then-show layout keeps column 2
        ' visible here and widens it to 300.
        Grid2.Column(2).Width = 300
        For X As Integer = 1 To Grid2.Cols - 1
            Grid2.Column(X).Visible = False : Grid2.Cell(0, X).Alignment = FlexCell.AlignmentEnum.LeftMiddle
        Next
        Grid2.Column(2).Visible = True
        CType(BindingSource2.List, DataView).Sort = "[Mineral Name]" 'mineralname

        ' Record count for the Optical tab comes from BindingSource2 the same way as for the
        ' Physical tab.
        Grid2.Refresh()
        ' Record count
        TextBox21.Text = BindingSource2.Count & " Records"

        ' Set menu items
        FalseToolStripMenuItem.Checked = True
        ' Both grids start in view-only mode: the False items are checked and
        ' TrueToolStripMenuItem (Optical) and TrueToolStripMenuItem1 (Physical) are cleared. These
        ' two True items are what the save handlers test before writing anything.
        TrueToolStripMenuItem.Checked = False
        FalseToolStripMenuItem1.Checked = True
        TrueToolStripMenuItem1.Checked = False

        ' Grid features
        Grid1.DisplayFocusRect = False
        ' Locked blocks cell editing until an edit item is chosen; LeftCol scrolls the grid so
        ' column 3 is the first one shown, and focus goes to row 1, the first data row below
        ' header row 0.
        Grid1.Locked = True
        Grid1.LeftCol = 3
        Grid1.Cell(1, 3).SetFocus()

        ' Grid2 gets the same start: no focus rectangle, locked, scrolled and focused on row 1.
        Grid2.DisplayFocusRect = False
        Grid2.Locked = True
        Grid2.LeftCol = 3
        Grid2.Cell(1, 3).SetFocus()
        Exit Sub
Err:
        ' The message box waits until it is dismissed; Application.Exit then closes every open
        ' form.
        MsgBox(Err.Description, , "Error") : Application.Exit()
    End Sub

    'disable physical edit
    Private Sub FalseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FalseToolStripMenuItem1.Checked = True
        TrueToolStripMenuItem1.Checked = False
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True
    End Sub

    'view only physicals
    Private Sub FalseToolStripMenuItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True
    End Sub

    'enable physical edit
    Private Sub TrueToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FalseToolStripMenuItem1.Checked = False
        TrueToolStripMenuItem1.Checked = True
        Grid1.DisplayFocusRect = True
        Grid1.Locked = False
    End Sub

    'edit physical
    Private Sub TrueToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FalseToolStripMenuItem.Checked = False
        TrueToolStripMenuItem.Checked = True
        Grid1.DisplayFocusRect = True
        Grid1.Locked = False
    End Sub

    Private Sub Grid1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.Load

    End Sub

    ' Populate Physical Fields
    Private Sub Grid1_RowColChange(ByVal sender As Object, ByVal e As FlexCell.Grid.RowColChangeEventArgs) Handles Grid1.RowColChange
        ' This handler reads cells up to column 23, so the copy runs only when the grid has more
        ' than 22 columns; otherwise the boxes keep the values of the previous row.
        If Grid1.Cols > 22 Then
            ' The mapping is not in column order: TextBox1 gets column 3 (printed as Name),
            ' TextBox2 column 1 (printed as Commodities), and the other boxes take the columns
            ' listed on each line.
            TextBox1.Text = Grid1.Cell(e.Row, 3).Text : TextBox2.Text = Grid1.Cell(e.Row, 1).Text : TextBox3.Text = Grid1.Cell(e.Row, 4).Text : TextBox4.Text = Grid1.Cell(e.Row, 5).Text
            TextBox5.Text = Grid1.Cell(e.Row, 6).Text : TextBox6.Text = Grid1.Cell(e.Row, 7).Text : TextBox7.Text = Grid1.Cell(e.Row, 8).Text : TextBox8.Text = Grid1.Cell(e.Row, 9).Text
            ' Column 10 goes to TextBox12 and column 11 to TextBox11; print and copy label
            ' TextBox12 as Hardness Low and TextBox11 as Hardness High.
            TextBox9.Text = Grid1.Cell(e.Row, 12).Text : TextBox10.Text = Grid1.Cell(e.Row, 13).Text : TextBox11.Text = Grid1.Cell(e.Row, 11).Text : TextBox12.Text = Grid1.Cell(e.Row, 10).Text
            TextBox13.Text = Grid1.Cell(e.Row, 14).Text : TextBox14.Text = Grid1.Cell(e.Row, 15).Text : TextBox15.Text = Grid1.Cell(e.Row, 16).Text : TextBox16.Text = Grid1.Cell(e.Row, 17).Text
            ' TextBox17 takes column 2 and prints as Uses; TextBox19 takes column 20 and prints as
            ' ID. Column 19 is not copied to any box.
            TextBox17.Text = Grid1.Cell(e.Row, 2).Text : TextBox18.Text = Grid1.Cell(e.Row, 18).Text : TextBox19.Text = Grid1.Cell(e.Row, 20).Text
            ' Columns 21 and 22 are passed as MinPict1 by Button1 and Button2; column 23 fills the
            ' Link box, which is opened on double-click.
            TextBox42.Text = Grid1.Cell(e.Row, 21).Text
            TextBox43.Text = Grid1.Cell(e.Row, 22).Text
            TextBox46.Text = Grid1.Cell(e.Row, 23).Text
        End If
    End Sub

    'Display CHM File
    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' If showing help fails, for example because the file is missing, the handler only resets
        ' the cursor and returns without a message.
        On Error GoTo Err1
        Dim strStartupPath As String = My.Application.Info.DirectoryPath
        ' The help file is looked for in the folder of the running executable.
        Help.ShowHelp(Me, strStartupPath & "\geolbases.chm")
        Exit Sub
Err1:
        Cursor.Current = Cursors.Default
    End Sub

    'get web update
    Private Sub GetWebUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetWebUpdateToolStripMenuItem.Click
        WebUpdate.Show()
    End Sub

    'show about box
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    'query physical minerals
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        QueryPhysical.Show()
    End Sub

    'page setup
    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        ' Page settings are written back to PrintDocument1 only on OK, so Cancel leaves them
        ' unchanged; preview and printing both use PrintDocument1, so the choice applies to both.
        With PageSetupDialog1
            .Document = PrintDocument1
            .PageSettings = PrintDocument1.DefaultPageSettings ' PageSettings
            If PageSetupDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            End If
        End With
    End Sub

    'print preview
    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        ' Printer Preview
        PrintPreviewDialog1.Document = PrintDocument1
        ' Preview raises the same PrintPage handler as printing, so it shows the record of the
        ' currently selected tab.
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ' print routine
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Printer settings
        PrintDialog1.Document = PrintDocument1
        ' The chosen printer is applied only on OK; Print then raises PrintPage, which decides
        ' from the selected tab what to draw.
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub

    ' utility to wrap text before printing
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Any error, such as a missing TextWrap1 file, jumps to the end and leaves the page as
        ' drawn so far, without a message.
        On Error GoTo Err
        Dim StringToPrint As String
        ' Only the tab captions Physical and Optical are handled; any other caption draws nothing,
        ' and the job ends with one empty page.
        Select Case TabControl1.SelectedTab.Text
            Case "Physical"
                Dim MineralName As String = "Name: " & TextBox1.Text
                Dim MineralID As String = "ID: " & TextBox19.Text
                Dim MineralFormula As String = "Formula: " & TextBox3.Text
                Dim MineralXtalSystem As String = "Crystal System: " & TextBox4.Text
                ' Each label carries its text box value; some labels end with a space and some do
                ' not, which only changes trailing whitespace on that line.
                Dim MineralClr As String = "Color: " & TextBox5.Text & " "
                Dim MineralOpacity As String = "Opacity: " & TextBox6.Text
                Dim MineralLustre As String = "Lustre: " & TextBox7.Text & " "
                Dim MineralStreak As String = "Streak: " & TextBox8.Text & " "
                Dim MineralSGLo As String = "SG Low: " & TextBox9.Text & " "
                Dim MineralSGHi As String = "SG High: " & TextBox10.Text & " "
                Dim MineralHdLo As String = "Hardness Low: " & TextBox12.Text & " "
                Dim MineralHdHi As String = "Hardness High: " & TextBox11.Text & " "
                Dim MineralClg As String = "Cleavage: " & TextBox13.Text & " "
                Dim MineralDirTR As String = "Direction: " & TextBox14.Text & " "
                Dim MineralFrac As String = "Fracture: " & TextBox15.Text & " "
                Dim MineralHabit As String = "Habit: " & TextBox16.Text & " "
                Dim MineralUses As String = "Uses: " & TextBox17.Text & " "
                Dim MinModel As String = "Model: " & TextBox18.Text & " "
                Dim MinComm As String = "Commodities: " & TextBox2.Text & " "
                Dim MinURL As String = "Link: " & TextBox46.Text & " "
                Dim PrintFont As New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point)
                Dim xCenter As SizeF = e.Graphics.MeasureString("Mineral Description - Physical Properties", PrintFont)
                ' The title is centered by starting it at half the paper width minus half its
                ' measured width; with a paper width of 850 and a title width of 400 it starts at
                ' x = 225, at y = 100.
                e.Graphics.DrawString("Mineral Description - Physical Properties", PrintFont, Brushes.Black, PrintDocument1.DefaultPageSettings.PaperSize.Width / 2 - xCenter.Width / 2, 100)
                Dim TextFont As Font = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point)
                ' Each field is followed by a blank line except Model, which is followed directly
                ' by Link on the next line.
                StringToPrint = MineralName & vbCrLf & vbCrLf & MineralID & vbCrLf & vbCrLf & MinComm & vbCrLf & vbCrLf & MineralFormula & vbCrLf & vbCrLf & MineralXtalSystem & vbCrLf & _
                vbCrLf & MineralClr & vbCrLf & vbCrLf & MineralOpacity & vbCrLf & vbCrLf & MineralLustre & vbCrLf & vbCrLf & MineralStreak & vbCrLf & vbCrLf & MineralSGLo & vbCrLf & vbCrLf & MineralSGHi & vbCrLf & vbCrLf & MineralHdLo & vbCrLf & vbCrLf & MineralHdHi & vbCrLf & vbCrLf & MineralClg & vbCrLf & vbCrLf & MineralDirTR & vbCrLf & vbCrLf & MineralFrac & vbCrLf & vbCrLf & MineralHabit & vbCrLf & vbCrLf & MineralUses & vbCrLf & vbCrLf & MinModel & vbCrLf & MinURL & vbCrLf
                ' The record passes through RichTextBox1 and SetupForPrint, and the text drawn is
                ' what is read back from the file TextWrap1, not StringToPrint itself.
                RichTextBox1.Text = StringToPrint
                SetupForPrint(RichTextBox1, "TextWrap1")
                ' Read a Unicode file.
                Dim UniStream As New System.IO.FileStream("TextWrap1", IO.FileMode.Open)
                ' The file is opened by a relative name, so it is looked for in the current
                ' working directory; FileMode.Open raises an error if it does not exist.
                Dim UniReader As New System.IO.StreamReader(UniStream)
                ' Operator to read to the end of the file.
                Dim StrTmp As String
                Dim StrUni As String = ""
                ' Each line read is rejoined with vbCrLf, so the drawn text keeps the file's line
                ' breaks and ends with a line break.
                Do While UniReader.EndOfStream = False
                    StrTmp = UniReader.ReadLine()
                    StrUni = StrUni & StrTmp & vbCrLf
                Loop
                ' Close file
                UniReader.Close()
                ' The reader and the stream are both closed before drawing, so the file is not
                ' held open after this page.
                UniStream.Close()
                ' Print
                e.Graphics.DrawString(StrUni, TextFont, Brushes.Black, 100, 150)
            ' The Optical case uses the Optical tab's boxes; in its output Distinguishing Features
            ' comes before Associated Minerals.
            Case "Optical" ' ****** optical ******
                Dim MineralName As String = "Mineral Name: " & TextBox40.Text & " "
                Dim MineralComm As String = "Commodity: " & TextBox39.Text & " "
                Dim MineralID As String = "ID #: " & TextBox22.Text & " "
                Dim MineralFormula As String = "Formula: " & TextBox38.Text & " "
                Dim MineralXtalSystem As String = "Crystal System: " & TextBox37.Text & " "
                Dim MineralColor As String = "Color: " & TextBox36.Text & " "
                Dim MineralPleochroism As String = "Pleochroism: " & TextBox35.Text & " "
                Dim MineralAnisotropy As String = "Anisotropy: " & TextBox34.Text & " "
                Dim MineralInternalReflections As String = "Internal Reflections: " & TextBox33.Text & " "
                Dim MineralReflectance546nm As String = "Reflection 546nm: " & TextBox32.Text & " "
                Dim MineralReflectance589nm As String = "Reflection 589nm: " & TextBox31.Text & " "
                Dim MineralColorIndex As String = "Color Index (QC): " & TextBox30.Text & " "
                Dim MineralVickersHardness As String = "Vickers Hardness: " & TextBox29.Text & " "
                Dim MineralPolishingHardness As String = "Polishing Hardness: " & TextBox41.Text & " "
                Dim MineralCleavage As String = "Cleavage: " & TextBox28.Text & " "
                Dim MineralForm As String = "Form: " & TextBox27.Text & " "
                Dim MineralAlteration As String = "Alteration: " & TextBox26.Text & " "
                Dim MineralAssociatedMinerals As String = "Associated Minerals: " & TextBox25.Text & " "
                Dim MineralDistinguishingFeatures As String = "Distinguishing Features: " & TextBox24.Text & " "
                Dim OptMineralModel As String = "Model: " & TextBox23.Text & " "
                Dim PrintFont As New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point)
                Dim xCenter As SizeF = e.Graphics.MeasureString("Mineral Description - Optical Properties", PrintFont)
                ' The Optical title is centered with the same half-width formula as the Physical
                ' title.
                e.Graphics.DrawString("Mineral Description - Optical Properties", PrintFont, Brushes.Black, PrintDocument1.DefaultPageSettings.PaperSize.Width / 2 - xCenter.Width / 2, 100)
                Dim TextFont As Font = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point)
                StringToPrint = MineralName & vbCrLf & vbCrLf & MineralID & vbCrLf & vbCrLf & MineralComm & vbCrLf & vbCrLf & MineralFormula & vbCrLf & vbCrLf & MineralXtalSystem & vbCrLf & _
                vbCrLf & MineralColor & vbCrLf & vbCrLf & MineralPleochroism & vbCrLf & vbCrLf & MineralAnisotropy & vbCrLf & vbCrLf & MineralInternalReflections & vbCrLf & _
                vbCrLf & MineralReflectance546nm & vbCrLf & vbCrLf & MineralReflectance589nm & vbCrLf & vbCrLf & MineralColorIndex & vbCrLf & vbCrLf & MineralVickersHardness & vbCrLf & _
                vbCrLf & MineralPolishingHardness & vbCrLf & vbCrLf & MineralCleavage & vbCrLf & vbCrLf & MineralForm & vbCrLf & vbCrLf & MineralAlteration & vbCrLf & vbCrLf & MineralDistinguishingFeatures & vbCrLf & _
                vbCrLf & MineralAssociatedMinerals & vbCrLf & vbCrLf & OptMineralModel & vbCrLf
                RichTextBox1.Text = StringToPrint
                ' The Optical body goes through the same TextWrap1 round trip, and the same
                ' rejoining rules, as the Physical body.
                SetupForPrint(RichTextBox1, "TextWrap1")
                ' Read a Unicode file.
                Dim UniStream As New System.IO.FileStream("TextWrap1", IO.FileMode.Open)
                Dim UniReader As New System.IO.StreamReader(UniStream)
                ' Operator to read to the end of the file.
                Dim StrTmp As String
                Dim StrUni As String = ""
                Do While UniReader.EndOfStream = False
                    StrTmp = UniReader.ReadLine()
                    StrUni = StrUni & StrTmp & vbCrLf
                Loop
                ' Close file
                UniReader.Close()
                UniStream.Close()
                ' Print
                e.Graphics.DrawString(StrUni, TextFont, Brushes.Black, 100, 150)
        End Select
        ' One page is printed per job: the whole body is drawn in a single DrawString call at x =
        ' 100, y = 150, and no further page is requested.
        e.HasMorePages = False
Err:
    End Sub

    ' print text
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Printer settings
        PrintDialog1.Document = PrintDocument1
        ' Prints whichever tab is selected, exactly as the Print menu item does.
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub

    'Refresh Physical Minerals Grid
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Commits any cell still being edited in Grid1 before the binding source is reset.
        Grid1.EndCurrentEdit()
        ' EconMin2 is restored as the source, whatever table BindingSource1 held before this
        ' click.
        BindingSource1.DataSource = EconminDataSet.EconMin2
        BindingSource1.EndEdit()
        ' The pattern '%' matches any name, so this replaces any narrower filter left on the
        ' binding source.
        BindingSource1.Filter = "[Mineral Name] Like '%'"
        BindingSource1.EndEdit()

        ' The layout and sort from Load are applied again to the rebound view: only column 3 is
        ' shown, at width 300, sorted by Mineral Name.
        Grid1.Column(3).Width = 300
        For X As Integer = 1 To Grid1.Cols - 1
            Grid1.Column(X).Visible = False : Grid1.Cell(0, X).Alignment = FlexCell.AlignmentEnum.LeftMiddle
        Next
        Grid1.Column(3).Visible = True
        CType(BindingSource1.List, DataView).Sort = "[Mineral Name]" 'mineralname
        Grid1.Refresh()
        TextBox20.Text = BindingSource1.Count & " Records"
        Grid1.Refresh()
    End Sub

    Private Sub Grid2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid2.Load

    End Sub

    ' Optical Minerals Grid Populate ******
    Private Sub Grid2_RowColChange(ByVal sender As Object, ByVal e As FlexCell.Grid.RowColChangeEventArgs) Handles Grid2.RowColChange
        ' TextBox40 gets column 2, the visible name column, and TextBox39 gets column 1, which
        ' prints as Commodity.
        TextBox40.Text = Grid2.Cell(e.Row, 2).Text : TextBox39.Text = Grid2.Cell(e.Row, 1).Text : TextBox38.Text = Grid2.Cell(e.Row, 3).Text : TextBox37.Text = Grid2.Cell(e.Row, 4).Text : TextBox36.Text = Grid2.Cell(e.Row, 5).Text
        TextBox35.Text = Grid2.Cell(e.Row, 6).Text : TextBox34.Text = Grid2.Cell(e.Row, 7).Text : TextBox33.Text = Grid2.Cell(e.Row, 8).Text : TextBox32.Text = Grid2.Cell(e.Row, 9).Text : TextBox31.Text = Grid2.Cell(e.Row, 10).Text
        ' TextBox41 takes column 13 and prints as Polishing Hardness; TextBox26 takes column 19,
        ' out of order with its neighbours.
        TextBox30.Text = Grid2.Cell(e.Row, 11).Text : TextBox29.Text = Grid2.Cell(e.Row, 12).Text : TextBox41.Text = Grid2.Cell(e.Row, 13).Text : TextBox28.Text = Grid2.Cell(e.Row, 14).Text : TextBox27.Text = Grid2.Cell(e.Row, 15).Text : TextBox26.Text = Grid2.Cell(e.Row, 19).Text
        ' TextBox25 takes column 20, TextBox24 column 16 and TextBox23 column 17; TextBox22 takes
        ' column 18 and prints as ID #.
        TextBox25.Text = Grid2.Cell(e.Row, 20).Text : TextBox24.Text = Grid2.Cell(e.Row, 16).Text : TextBox23.Text = Grid2.Cell(e.Row, 17).Text : TextBox22.Text = Grid2.Cell(e.Row, 18).Text
        ' Columns 21 and 22 fill TextBox44 and TextBox45, whose values Button10 and Button9 pass
        ' on as MinPict1.
        TextBox44.Text = Grid2.Cell(e.Row, 21).Text
        TextBox45.Text = Grid2.Cell(e.Row, 22).Text
    End Sub

    'query optical minerals
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        QueryOptical.Show()
    End Sub

    'refresh optical mineral grid
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Commits any cell still being edited in Grid2 before BindingSource2 is pointed back at
        ' the full Optical table.
        Grid2.EndCurrentEdit()
        BindingSource2.DataSource = EconminDataSet.Optical
        BindingSource2.EndEdit()
        ' The pattern '%' matches any name, so this replaces any narrower filter left by a query.
        BindingSource2.Filter = "[Mineral Name] Like '%'"

        BindingSource2.EndEdit()
        ' The name column (column 2) is the only visible column again, and the view is re-sorted
        ' by Mineral Name.
        Grid2.Column(2).Width = 300
        For X As Integer = 1 To Grid2.Cols - 1
            Grid2.Column(X).Visible = False : Grid2.Cell(0, X).Alignment = FlexCell.AlignmentEnum.LeftMiddle
        Next
        Grid2.Column(2).Visible = True
        CType(BindingSource2.List, DataView).Sort = "[Mineral Name]" 'mineralname
        Grid2.Refresh()
        TextBox21.Text = BindingSource2.Count & " Records"
        Grid2.Refresh()
    End Sub

    'Exit
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Exits without calling any Update, so only edits already saved through the save items
        ' reach the database.
        Application.Exit()
    End Sub

    'go to home page
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' open the default browser
        On Error GoTo Err
        ' The Process object only carries the address in StartInfo.FileName; it is never started
        ' here, and OpenWithShell receives that string.
        Dim newProc As New System.Diagnostics.Process()
        newProc.StartInfo.UseShellExecute = True
        newProc.StartInfo.FileName = "https://www.mineral-home.example"
        OpenWithShell(newProc.StartInfo.FileName)
        Exit Sub
Err:
        ' Any failure while opening only resets the cursor; no message is shown.
        Cursor.Current = Cursors.Default
    End Sub

    'save optical changes
    Private Sub SaveChangesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo Err
        ' Writes Optical only while the Optical edit item is checked; any error ends the handler
        ' without a message.
        If TrueToolStripMenuItem.Checked = True Then
            OpticalTableAdapter.Update(EconminDataSet.Optical)
        End If
Err:
    End Sub

    'save physical changes
    Private Sub SaveChangesToolStripMenuItem1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo Err
        ' Writes EconMin2 only while the Physical edit item is checked; any error ends the handler
        ' without a message.
        If TrueToolStripMenuItem1.Checked = True Then
            EconMin2TableAdapter.Update(EconminDataSet.EconMin2)
        End If
Err:
    End Sub

    ' print optical record
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Printer settings
        PrintDialog1.Document = PrintDocument1
        ' Prints whichever tab is selected; the choice does not depend on which print button is
        ' clicked.
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub

    'copy record to clipboard
    Private Sub CopyRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyRecordToolStripMenuItem.Click
        On Error GoTo Err
        Dim StringToCopy As String
        ' Builds the same labeled text as printing from the selected tab's boxes, but places it
        ' directly on the clipboard without the TextWrap1 round trip.
        Select Case TabControl1.SelectedTab.Text
            Case "Physical"
                Dim MineralName As String = "Name: " & TextBox1.Text
                Dim MineralID As String = "ID: " & TextBox19.Text
                Dim MineralFormula As String = "Formula: " & TextBox3.Text
                Dim MineralXtalSystem As String = "Crystal System: " & TextBox4.Text
                Dim MineralClr As String = "Color: " & TextBox5.Text & " "
                Dim MineralOpacity As String = "Opacity: " & TextBox6.Text
                Dim MineralLustre As String = "Lustre: " & TextBox7.Text & " "
                Dim MineralStreak As String = "Streak: " & TextBox8.Text & " "
                Dim MineralSGLo As String = "SG Low: " & TextBox9.Text & " "
                Dim MineralSGHi As String = "SG High: " & TextBox10.Text & " "
                Dim MineralHdLo As String = "Hardness Low: " & TextBox12.Text & " "
                Dim MineralHdHi As String = "Hardness High: " & TextBox11.Text & " "
                Dim MineralClg As String = "Cleavage: " & TextBox13.Text & " "
                Dim MineralDirTR As String = "Direction: " & TextBox14.Text & " "
                Dim MineralFrac As String = "Fracture: " & TextBox15.Text & " "
                Dim MineralHabit As String = "Habit: " & TextBox16.Text & " "
                Dim MineralUses As String = "Uses: " & TextBox17.Text & " "
                Dim MinModel As String = "Model: " & TextBox18.Text & " "
                Dim MinComm As String = "Commodities: " & TextBox2.Text & " "
                Dim MinURL As String = "Link: " & TextBox46.Text & " "
                ' As in the printed record, Model is followed by a single line break before Link,
                ' and every other field by a blank line.
                StringToCopy = MineralName & vbCrLf & vbCrLf & MineralID & vbCrLf & vbCrLf & MinComm & vbCrLf & vbCrLf & MineralFormula & vbCrLf & vbCrLf & MineralXtalSystem & vbCrLf & _
                vbCrLf & MineralClr & vbCrLf & vbCrLf & MineralOpacity & vbCrLf & vbCrLf & MineralLustre & vbCrLf & vbCrLf & MineralStreak & vbCrLf & vbCrLf & MineralSGLo & vbCrLf & vbCrLf & MineralSGHi & vbCrLf & vbCrLf & MineralHdLo & vbCrLf & vbCrLf & MineralHdHi & vbCrLf & vbCrLf & MineralClg & vbCrLf & vbCrLf & MineralDirTR & vbCrLf & vbCrLf & MineralFrac & vbCrLf & vbCrLf & MineralHabit & vbCrLf & vbCrLf & MineralUses & vbCrLf & vbCrLf & MinModel & vbCrLf & MinURL & vbCrLf
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText(StringToCopy)
            Case "Optical" ' ****** optical ******
                Dim MineralName As String = "Mineral Name: " & TextBox40.Text & " "
                Dim MineralComm As String = "Commodity: " & TextBox39.Text & " "
                Dim MineralID As String = "ID #: " & TextBox22.Text & " "
                Dim MineralFormula As String = "Formula: " & TextBox38.Text & " "
                Dim MineralXtalSystem As String = "Crystal System: " & TextBox37.Text & " "
                Dim MineralColor As String = "Color: " & TextBox36.Text & " "
                Dim MineralPleochroism As String = "Pleochroism: " & TextBox35.Text & " "
                Dim MineralAnisotropy As String = "Anisotropy: " & TextBox34.Text & " "
                Dim MineralInternalReflections As String = "Internal Reflections: " & TextBox33.Text & " "
                Dim MineralReflectance546nm As String = "Reflection 546nm: " & TextBox32.Text & " "
                Dim MineralReflectance589nm As String = "Reflection 589nm: " & TextBox31.Text & " "
                Dim MineralColorIndex As String = "Color Index (QC): " & TextBox30.Text & " "
                Dim MineralVickersHardness As String = "Vickers Hardness: " & TextBox29.Text & " "
                Dim MineralPolishingHardness As String = "Polishing Hardness: " & TextBox41.Text & " "
                Dim MineralCleavage As String = "Cleavage: " & TextBox28.Text & " "
                Dim MineralForm As String = "Form: " & TextBox27.Text & " "
                Dim MineralAlteration As String = "Alteration: " & TextBox26.Text & " "
                Dim MineralAssociatedMinerals As String = "Associated Minerals: " & TextBox25.Text & " "
                Dim MineralDistinguishingFeatures As String = "Distinguishing Features: " & TextBox24.Text & " "
                Dim OptMineralModel As String = "Model: " & TextBox23.Text & " "
                ' The field order matches the printed Optical record.
                StringToCopy = MineralName & vbCrLf & vbCrLf & MineralID & vbCrLf & vbCrLf & MineralComm & vbCrLf & vbCrLf & MineralFormula & vbCrLf & vbCrLf & MineralXtalSystem & vbCrLf & _
                vbCrLf & MineralColor & vbCrLf & vbCrLf & MineralPleochroism & vbCrLf & vbCrLf & MineralAnisotropy & vbCrLf & vbCrLf & MineralInternalReflections & vbCrLf & _
                vbCrLf & MineralReflectance546nm & vbCrLf & vbCrLf & MineralReflectance589nm & vbCrLf & vbCrLf & MineralColorIndex & vbCrLf & vbCrLf & MineralVickersHardness & vbCrLf & _
                vbCrLf & MineralPolishingHardness & vbCrLf & vbCrLf & MineralCleavage & vbCrLf & vbCrLf & MineralForm & vbCrLf & vbCrLf & MineralAlteration & vbCrLf & vbCrLf & MineralDistinguishingFeatures & vbCrLf & _
                vbCrLf & MineralAssociatedMinerals & vbCrLf & vbCrLf & OptMineralModel & vbCrLf
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText(StringToCopy)
        End Select
Err:
    End Sub

    'display pictures
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        On Error GoTo Error1
        ' The picture path comes from TextBox44 (Grid2 column 21); MinPict1 and LoadImage1 are set
        ' before ShowPicture.Show is called.
        MinPict1 = TextBox44.Text : LoadImage1 = True : ShowPicture.Show()
Error1:
    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        On Error GoTo Error1
        ' Same as Button10, but with TextBox45, filled from Grid2 column 22.
        MinPict1 = TextBox45.Text : LoadImage1 = True : ShowPicture.Show()
Error1:
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo Error1
        ' Same picture flow for the Physical tab, using TextBox42, filled from Grid1 column 21.
        MinPict1 = TextBox42.Text : LoadImage1 = True : ShowPicture.Show()
Error1:
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo Error1
        ' Same picture flow, using TextBox43, filled from Grid1 column 22.
        MinPict1 = TextBox43.Text : LoadImage1 = True : ShowPicture.Show()
Error1:
    End Sub

    'edit physical
    Private Sub TrueToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueToolStripMenuItem1.Click
        ' The Physical True item sets the Physical check items, TrueToolStripMenuItem1 and
        ' FalseToolStripMenuItem1, which the Physical Save handler reads.
        FalseToolStripMenuItem1.Checked = False
        TrueToolStripMenuItem1.Checked = True
        ' Showing the focus rectangle and unlocking Grid1 allows its cells to be edited;
        ' FalseToolStripMenuItem1 reverses both.
        Grid1.DisplayFocusRect = True
        Grid1.Locked = False
    End Sub

    'view only physicals
    Private Sub FalseToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FalseToolStripMenuItem1.Click
        ' Returns Grid1 to view-only, and clearing TrueToolStripMenuItem1 makes the Physical save
        ' item do nothing.
        FalseToolStripMenuItem1.Checked = True
        TrueToolStripMenuItem1.Checked = False
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True
    End Sub

    'edit optical
    Private Sub TrueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueToolStripMenuItem.Click
        ' TrueToolStripMenuItem is the Optical edit item: it unlocks Grid2 and is the item the
        ' Optical save handler checks.
        FalseToolStripMenuItem.Checked = False
        TrueToolStripMenuItem.Checked = True
        Grid2.DisplayFocusRect = True
        Grid2.Locked = False
    End Sub

    'view only optical
    Private Sub FalseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FalseToolStripMenuItem.Click
        ' Locks Grid2 again, and clearing TrueToolStripMenuItem makes the Optical save item do
        ' nothing.
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        Grid2.DisplayFocusRect = False
        Grid2.Locked = True
    End Sub

    'save changes physical
    Private Sub SaveChangesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChangesToolStripMenuItem1.Click
        On Error GoTo Err
        ' Saves only while TrueToolStripMenuItem1 is checked. The Physical edit toggles set this
        ' item.
        If TrueToolStripMenuItem1.Checked = True Then
            ' If Update fails, the error is shown and the rows keep their pending changes in the
            ' DataSet.
            EconMin2TableAdapter.Update(EconminDataSet.EconMin2)
            ' After a search the grid shows the search's own table: its edits are saved too, and
            ' EconMin2 is refilled so that Refresh shows them. Load left this adapter's select on
            ' the Optical query (both adapters share its command), so the refill selects EconMin2
            ' first, as Query1 does when nothing matches.
            If BindingSource1.DataSource IsNot EconminDataSet.EconMin2 Then
                ' The search table's changed rows are written through the same adapter commands
                ' that save EconMin2.
                EconMin2TableAdapter.Update(CType(BindingSource1.DataSource, DataTable))
                ' The new select command uses the adapter's existing connection, so the refill
                ' reads EconMin2 even though the shared command still holds the Optical query.
                EconMin2TableAdapter.Adapter.SelectCommand = New System.Data.OleDb.OleDbCommand("SELECT * FROM [EconMin2]Order By [Mineral Name] ASC", EconMin2TableAdapter.Adapter.SelectCommand.Connection)
                ' Refilling EconMin2 lets a later Refresh, which rebinds to EconMin2, show the
                ' rows just saved from the search table.
                EconMin2TableAdapter.Fill(EconminDataSet.EconMin2)
            End If
        End If
        Exit Sub
Err:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error updating data")
    End Sub

    'save changes optical
    Private Sub SaveChangesToolStripMenuItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChangesToolStripMenuItem.Click
        On Error GoTo Err
        ' Saves only while Optical edit is checked. Errors are shown and the edits stay pending
        ' in the DataSet.
        If TrueToolStripMenuItem.Checked = True Then
            ' The main table is written first, then any search table. The refill reuses this
            ' adapter's current select, which Load set to the Optical query.
            OpticalTableAdapter.Update(EconminDataSet.Optical)
            ' After a search the grid shows the search's own table: its edits are saved too, and
            ' Optical is refilled so that Refresh shows them.
            If BindingSource2.DataSource IsNot EconminDataSet.Optical Then OpticalTableAdapter.Update(CType(BindingSource2.DataSource, DataTable)) : OpticalTableAdapter.Fill(EconminDataSet.Optical)
        End If
        Exit Sub
Err:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error updating data")
    End Sub

    'edit econmin.accdb database
    Private Sub EditDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditDatabaseToolStripMenuItem.Click
        ' Any failure while opening the database only resets the cursor; no message is shown.
        On Error GoTo Err
        Dim strStartupPath As String = My.Application.Info.DirectoryPath
        Dim newProc As New System.Diagnostics.Process()
        newProc.StartInfo.UseShellExecute = True
        ' The full path of econmin.accdb in the application folder is passed to OpenWithShell.
        newProc.StartInfo.FileName = System.IO.Path.Combine(strStartupPath, "econmin.accdb")
        OpenWithShell(newProc.StartInfo.FileName)
        Exit Sub
Err:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        GetLicenseInfo()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' open the default browser
        On Error GoTo Err
        ' Same pattern as the home page item, passing a different fixed web address to
        ' OpenWithShell.
        Dim newProc As New System.Diagnostics.Process()
        newProc.StartInfo.UseShellExecute = True
        newProc.StartInfo.FileName = "http://www.mindat.org"
        OpenWithShell(newProc.StartInfo.FileName)
        Exit Sub
Err:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' open the default browser
        On Error GoTo Err
        ' Same pattern, with another fixed web address.
        Dim newProc As New System.Diagnostics.Process()
        newProc.StartInfo.UseShellExecute = True
        newProc.StartInfo.FileName = "http://www.rruff.info"
        OpenWithShell(newProc.StartInfo.FileName)
        Exit Sub
Err:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' open the default browser
        On Error GoTo Err
        ' Same pattern, with another fixed web address.
        Dim newProc As New System.Diagnostics.Process()
        newProc.StartInfo.UseShellExecute = True
        newProc.StartInfo.FileName = "http://www.webmineral.com"
        OpenWithShell(newProc.StartInfo.FileName)
        Exit Sub
Err:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        On Error GoTo Err
        Dim newProc As New System.Diagnostics.Process()
        newProc.StartInfo.UseShellExecute = True
        ' The list is opened from the application folder, as the help file and the database are.
        newProc.StartInfo.FileName = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "IMA_Master_List.pdf")
        OpenWithShell(newProc.StartInfo.FileName)
        Exit Sub
Err:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged

    End Sub

    Private Sub TextBox46_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox46.DoubleClick
        On Error GoTo Err
        Dim newProc As New System.Diagnostics.Process()
        newProc.StartInfo.UseShellExecute = True
        ' Opens whatever text the Link box holds, filled from Grid1 column 23; if opening raises
        ' an error, the handler only resets the cursor.
        newProc.StartInfo.FileName = TextBox46.Text
        OpenWithShell(newProc.StartInfo.FileName)
        Exit Sub
Err:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged

    End Sub

    Private Sub TextBox46_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox46.Enter

    End Sub

End Class
