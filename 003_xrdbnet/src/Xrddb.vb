' Shows an X-ray table from a password-protected Access database in a FlexCell grid, and searches
' it by the D1, D2 and D3 columns or by Mineral Name. On load the typed table adapter fills
' XrddbDataSet.xray, and BindingSource1 feeds that table to Grid1. A search instead binds a fresh
' DataTable from connectDbA, while Button2 or an empty result binds the typed table again. After
' each rebinding the same column widths, masks, decimals and Mineral Name sort are applied again,
' and Label4 shows the row count. Menu handlers print or preview the grid, switch between a locked
' view and an editable view, and open help, the database file, the license check and outside
' pages.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports FlexCell

Public Class Xrddb

    Private Sub Xrddb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any failure while loading, such as the database not opening, shows its message and then
        ' closes the whole application instead of leaving an empty form.
        On Error GoTo errhand
        Dim connection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\xrddb.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD")


        Dim cmd As New OleDb.OleDbCommand
        Dim query As New String("")
        Dim query4 As String


        cmd.Connection = connection

        cmd.Connection.Open()
        query4 = "SELECT * FROM [XRAY]Order By [Mineral Name] ASC"  ' change name if u want to

        cmd.CommandText = query4

        ' dataad is the shared module field. It is created here before any search can run, because
        ' Button1_Click sets its SelectCommand and would fail if it were still Nothing.
        dataad = New OleDbDataAdapter(query4, connection)


        ' The table adapter runs the sorted SELECT through cmd. Its connection is already open, so
        ' Fill uses it as found and leaves it open until the Close below.
        XrayTableAdapter.Adapter.SelectCommand = cmd
        XrayTableAdapter.Fill(XrddbDataSet.xray)
        BindingSource1.DataSource = XrddbDataSet.xray
        Grid1.DataSource = BindingSource1


        cmd.Connection.Close()
        ' The same widths, masks and decimals are set again in Button1_Click and Button2_Click. A
        ' change here needs the same change there, or the grid will look different after a search
        ' or a reset.
        Grid1.Column(8).Visible = False
        Grid1.Column(1).Width = 50
        Grid1.Column(2).Width = 50
        Grid1.Column(3).Width = 50
        Grid1.Column(4).Width = 50
        Grid1.Column(5).Width = 50
        Grid1.Column(6).Width = 50
        Grid1.Column(7).Width = 160

        ' Sorting the bound DataView overrides the SQL Order By for display, so rows are listed by
        ' Mineral Name. The cast holds because a BindingSource over a DataTable exposes a DataView
        ' as its List.
        CType(BindingSource1.List, DataView).Sort = "[Mineral Name]"
        Grid1.Column(1).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(2).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(3).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(4).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(5).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(6).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(7).Mask = FlexCell.MaskEnum.TextMixedCase
        Grid1.Column(8).Mask = FlexCell.MaskEnum.TextMixedCase

        Grid1.Column(1).DecimalLength = 3
        Grid1.Column(2).DecimalLength = 2
        Grid1.Column(3).DecimalLength = 3
        Grid1.Column(4).DecimalLength = 2
        Grid1.Column(5).DecimalLength = 3
        Grid1.Column(6).DecimalLength = 2

        Grid1.Refresh()
        ' These are the tolerances offered. Button1_Click parses the chosen text with the
        ' invariant culture, so any new entry must use a point as the decimal separator.
        ComboBox3.Items.Add("0.00")
        ComboBox3.Items.Add("0.001")
        ComboBox3.Items.Add("0.005")
        ComboBox3.Items.Add("0.01")
        ComboBox3.Items.Add("0.02")
        ' Each entry must match exactly one of the texts that Button1_Click compares against,
        ' including case and commas. Otherwise no query is built for it.
        ComboBox2.Items.Add("d1,d2,d3")
        ComboBox2.Items.Add("d1,d2")
        ComboBox2.Items.Add("d1")
        ComboBox2.Items.Add("d2")
        ComboBox2.Items.Add("d3")
        ComboBox2.Items.Add("Mineral Name")
        ComboBox2.Text = "d1"
        ComboBox3.Text = "0.005"

        ' The count follows BindingSource1, so it equals the number of rows the grid shows.
        Label4.Text = BindingSource1.Count & " " & "Records"

        BindingNavigator1.Enabled = True
        ' The form starts in the locked view, the same one FalseToolStripMenuItem_Click sets: the
        ' grid is locked and has no focus rectangle.
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True

        Exit Sub

errhand: MsgBox(Err.Description, _
           MsgBoxStyle.OkOnly, "Error")
        Application.Exit()

    End Sub


    ''' <summary>
    ''' The printer is chosen in the page setup dialog. Cancelling that dialog prints nothing, and
    ''' any grid error is shown as a critical message.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            If Not Grid1 Is Nothing Then
                'select a printer
                Dim result = Grid1.ShowPageSetupDialog
                'print
                If result = DialogResult.OK Then
                    Grid1.Print()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub


    ''' <summary>
    ''' Opens a print preview with fixed settings: 0.5 margins on all sides, centred both ways,
    ''' landscape at 100 zoom, with grid lines. These settings overwrite the same properties the
    ''' page setup dialog sets.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Try
            If Not Grid1 Is Nothing Then
                'set the margins
                Grid1.PageSetup.BottomMargin = 0.5
                Grid1.PageSetup.TopMargin = 0.5
                Grid1.PageSetup.LeftMargin = 0.5
                Grid1.PageSetup.RightMargin = 0.5

                'print grid lines
                Grid1.PageSetup.PrintGridLines = True

                Grid1.PageSetup.CenterHorizontally = True
                Grid1.PageSetup.CenterVertically = True

                'set landscape orientation
                Grid1.PageSetup.Landscape = True

                'set 100% zoom
                Grid1.PageSetup.Zoom = 100


                Grid1.PrintPreview()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Only shows the page setup dialog; nothing is printed here.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            If Not Grid1 Is Nothing Then
                Grid1.ShowPageSetupDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Runs a search from TextBox1, either as a number matched within ComboBox3's tolerance against
    ''' the d columns named in ComboBox2, or as part of a Mineral Name. Matches are bound through
    ''' connectDbA; when there are none, the full table is restored.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo errhand
        Dim c As String
        Dim rangeA As Single
        Dim rangeB As Single
        Dim rangeC As Single
        ' The tolerance is read with a point as the decimal separator, as Val reads the search
        ' text, whatever the locale.
        rangeC = Single.Parse(ComboBox3.Text(), System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture)
        c = TextBox1.Text

        ' Val reads only the leading number and gives 0 when there is none. Example: text 2.000
        ' with tolerance 0.005 gives the range 1.995 to 2.005, both ends included. The bounds go
        ' into the SQL with a point too.
        rangeA = CSng(Val(c)) - rangeC
        rangeB = CSng(Val(c)) + rangeC
        Dim d As String
        Dim b As String
        d = rangeA.ToString(System.Globalization.CultureInfo.InvariantCulture)
        b = rangeB.ToString(System.Globalization.CultureInfo.InvariantCulture)

        Dim connection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\xrddb.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD")


        Dim cmd As New OleDb.OleDbCommand
        Dim query As New String("")
        Dim query4 As String


        cmd.CommandType = CommandType.Text
        cmd.Connection = connection
        Dim selct As String

        If ComboBox2.Text = "d1" Then
            selct = "SELECT * FROM [XRAY]" & "Where [D1] >= " & d & " And [D1] <= " & b & " Order By [D1] ASC"

        ElseIf ComboBox2.Text = "d1,d2,d3" Then
            ' In SQL, And binds before Or. Each And pair therefore forms one column's range, and a
            ' row matches when any listed column falls inside it. Rows are still ordered by D1.
            selct = "SELECT * FROM [XRAY]" & "Where [D1] >= " & d & " And [D1] <= " & b & " Or [D2] >= " & d & " And [D2] <= " & b & " Or [D3] >= " & d & " And [D3] <= " & b & " Order By [D1] ASC"

        ElseIf ComboBox2.Text = "d1,d2" Then
            selct = "SELECT * FROM [XRAY]" & "Where [D1] >= " & d & " And [D1] <= " & b & " Or [D2] >= " & d & " And [D2] <= " & b & " Order By [D1] ASC"
        ElseIf ComboBox2.Text = "d2" Then
            selct = "SELECT * FROM [XRAY]" & "Where [D2] >= " & d & " And [D2] <= " & b & " Order By [D2] ASC"
        ElseIf ComboBox2.Text = "d3" Then
            selct = "SELECT * FROM [XRAY]" & "Where [D3] >= " & d & " And [D3] <= " & b & " Order By [D3] ASC"
        ElseIf ComboBox2.Text = "Mineral Name" Then
            ' Quotes are doubled so an apostrophe stays inside the SQL literal. The % on both
            ' sides matches the text anywhere in the name, so quartz gives Like '%quartz%'. The
            ' numeric range worked out above is not used on this path.
            c = "%" & Replace(TextBox1.Text, "'", "''") & "%"
            selct = "SELECT * FROM [XRAY]" & "Where [Mineral Name] Like '" & c & "'" & "Order By [Mineral Name] ASC"
        End If

        cmd.CommandText = selct
        dataad.SelectCommand = cmd

        ' connectDbA binds BindingSource1 to a new table that holds only the matches. If it fails,
        ' it shows its own message and the previous rows stay bound, so the count below is of
        ' those rows.
        connectDbA(selct)
        If BindingSource1.Count = 0 Then
            MsgBox("No Matches, Try Entering Different Search Terms", MsgBoxStyle.Information, "No Matches")


            ' With no match, the typed table is filled again with every row, sorted by Mineral
            ' Name, and bound back, so the grid is not left empty. Fill opens cmd's closed
            ' connection itself and closes it again.
            BindingSource1.EndEdit()
            query4 = "SELECT * FROM [XRAY]Order By [Mineral Name] ASC"  ' change name if u want to
            cmd.CommandText = query4
            dataad = New OleDbDataAdapter(query4, connection)

            XrayTableAdapter.Adapter.SelectCommand = cmd
            XrayTableAdapter.Fill(XrddbDataSet.xray)
            BindingSource1.DataSource = XrddbDataSet.xray
            Grid1.DataSource = BindingSource1
            Label4.Text = BindingSource1.Count & " " & "Records"

        Else
            BindingSource1.EndEdit()
            ' The label says Matches here and Records for the full table, which tells the user
            ' whether a search is in effect.
            Label4.Text = BindingSource1.Count & " " & "Matches"

        End If
        Grid1.Column(8).Visible = False
        Grid1.Column(1).Width = 50
        Grid1.Column(2).Width = 50
        Grid1.Column(3).Width = 50
        Grid1.Column(4).Width = 50
        Grid1.Column(5).Width = 50
        Grid1.Column(6).Width = 50
        Grid1.Column(7).Width = 160

        ' The sort is applied to the new view as well, so results show by Mineral Name rather than
        ' by the d column named in the SQL Order By.
        CType(BindingSource1.List, DataView).Sort = "[Mineral Name]"
        Grid1.Column(1).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(2).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(3).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(4).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(5).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(6).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(7).Mask = FlexCell.MaskEnum.TextMixedCase
        Grid1.Column(8).Mask = FlexCell.MaskEnum.TextMixedCase

        Grid1.Column(1).DecimalLength = 3
        Grid1.Column(2).DecimalLength = 2
        Grid1.Column(3).DecimalLength = 3
        Grid1.Column(4).DecimalLength = 2
        Grid1.Column(5).DecimalLength = 3
        Grid1.Column(6).DecimalLength = 2

        Grid1.Refresh()
        cmd.Connection.Close()
        Exit Sub

' Any error ends the search here with its message, including a tolerance that is not a number.
errhand: MsgBox(Err.Description, _
           MsgBoxStyle.OkOnly, "Error")

    End Sub

    ''' <summary>
    ''' Fills a new DataTable from a SQL Server command, waiting up to 240 seconds, and makes it the
    ''' DataSource of a local BindingSource. On a fill error it shows the message and returns before
    ''' binding.
    ''' </summary>
    Public Sub GetBindingSource(ByVal cmd As SqlCommand)
        Dim bs As New BindingSource
        Dim da As New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        cmd.CommandTimeout = 240 ' in seconds

        Try
            'handle errors that can come when filling datatable e.g network error or SQL timeout
            da.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Error receiving data")
            Exit Sub
        End Try

        'The binding source will be filled with data
        bs.DataSource = dt

        'The binding source may now be bound to a control e.g grid
    End Sub
    ''' <summary>
    ''' Leaves conn open whatever its state. A closed connection is opened; any other state is
    ''' closed first and then opened, so an open connection is reset.
    ''' </summary>
    Public Sub HandleConnection(ByVal conn As SqlConnection)
        With conn
            Select Case .State
                Case ConnectionState.Closed
                    .Open()
                Case ConnectionState.Open
                    .Close()
                    .Open()
                Case Else
                    .Close()
                    .Open()
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Reads the named entry from the application configuration's connection strings. When the name
    ''' is null or empty, it reads the XRayConn1 entry instead.
    ''' </summary>
    Public Sub GetConnectionString(ByVal conName As String)
        Dim strConnection As New String("")


        'Read the connection string from the configuration file
        If Not String.IsNullOrEmpty(conName) Then
            strConnection = System.Configuration.ConfigurationManager.ConnectionStrings(conName).ConnectionString
        Else
            'use a default
            strConnection = System.Configuration.ConfigurationManager.ConnectionStrings("XRayConn1").ConnectionString
        End If
    End Sub


    ''' <summary>
    ''' Rebinds to the typed dataset's table, so results held only in the table from connectDbA are
    ''' dropped. The Like '*' filter hides rows whose Mineral Name is null.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Commits any cell edit in the grid before its source changes.
        Grid1.EndCurrentEdit()
        BindingSource1.DataSource = XrddbDataSet.xray
        BindingSource1.EndEdit()
        BindingSource1.Filter = "[Mineral Name] Like '*'"
        BindingSource1.EndEdit()

        Grid1.Column(8).Visible = False
        Grid1.Column(1).Width = 50
        Grid1.Column(2).Width = 50
        Grid1.Column(3).Width = 50
        Grid1.Column(4).Width = 50
        Grid1.Column(5).Width = 50
        Grid1.Column(6).Width = 50
        Grid1.Column(7).Width = 160

        CType(BindingSource1.List, DataView).Sort = "[Mineral Name]"
        Grid1.Column(1).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(2).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(3).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(4).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(5).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(6).Mask = FlexCell.MaskEnum.Numeric
        Grid1.Column(7).Mask = FlexCell.MaskEnum.TextMixedCase
        Grid1.Column(8).Mask = FlexCell.MaskEnum.TextMixedCase

        Grid1.Column(1).DecimalLength = 3
        Grid1.Column(2).DecimalLength = 2
        Grid1.Column(3).DecimalLength = 3
        Grid1.Column(4).DecimalLength = 2
        Grid1.Column(5).DecimalLength = 3
        Grid1.Column(6).DecimalLength = 2

        Grid1.Refresh()
        ' The count is taken after the filter, so rows with a null Mineral Name are not counted.
        Label4.Text = BindingSource1.Count & " " & "Records"

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Takes the text in column 7 of the active row and keeps its first six characters, so
        ' Hematite becomes Hemati. Mid returns the whole text when it is shorter. The term is
        ' placed in the module field Searchterm4 before Info is shown.
        Searchterm4 = Grid1.Cell(Grid1.ActiveCell.Row, 7).Text
        Searchterm4 = Mid(Searchterm4, 1, 6)
        ' An open Info is closed, so a fresh one loads for the new term.
        Info.Close()
        Info.Show()
    End Sub

    ''' <summary>
    ''' Locked view: the navigator is disabled, there is no focus rectangle and the grid is locked.
    ''' The two menu items are kept as a checked pair.
    ''' </summary>
    Private Sub FalseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FalseToolStripMenuItem.Click
        BindingNavigator1.Enabled = False
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True
    End Sub

    ''' <summary>
    ''' Editable view, the reverse of FalseToolStripMenuItem_Click, with the check marks swapped.
    ''' </summary>
    Private Sub TrueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueToolStripMenuItem.Click
        BindingNavigator1.Enabled = True
        FalseToolStripMenuItem.Checked = False
        TrueToolStripMenuItem.Checked = True
        Grid1.DisplayFocusRect = True
        Grid1.Locked = False

    End Sub

    Private Sub SaveChangesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChangesToolStripMenuItem.Click
        On Error GoTo errhand

        If TrueToolStripMenuItem.Checked Then
            Exit Sub
        End If
errhand:

    End Sub

    ''' <summary>
    ''' Opens geolbases.chm from the executable's folder. A failure shows no message; the handler
    ''' only resets the cursor.
    ''' </summary>
    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        Dim executablePath As String
        On Error GoTo errhand
        executablePath = My.Application.Info.DirectoryPath
        Help.ShowHelp(Me, executablePath & "\geolbases.chm")

        Exit Sub
errhand:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub GetUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetUpdateToolStripMenuItem.Click
        WebUpdate.Show()
    End Sub
    ''' <summary>
    ''' Runs query on its own adapter, which opens and closes a connection from the string during
    ''' Fill. The rows go into a new DataTable, which is then bound to BindingSource1. The typed
    ''' dataset table is left untouched, and that is the table Button2_Click and the no-match path
    ''' bind back to.
    ''' </summary>
    Private Sub connectDbA(ByVal query As String)
        Try
            Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\xrddb.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
            Dim da As New System.Data.OleDb.OleDbDataAdapter()
            da = New OleDbDataAdapter(query, connectionString)
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            Dim dt As New DataTable()
            ' With the invariant locale, string comparisons for sorting and filtering this table
            ' do not depend on the user's regional settings.
            dt.Locale = System.Globalization.CultureInfo.InvariantCulture

            da.Fill(dt)

            BindingSource1.DataSource = dt

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Error getting data")

        End Try
    End Sub

    ''' <summary>
    ''' Passes the path of xrddb.accdb in the executable's folder to OpenWithShell; the Process
    ''' object only carries the file name. Errors show no message; the handler only resets the
    ''' cursor.
    ''' </summary>
    Private Sub EditDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditDatabaseToolStripMenuItem.Click
        Dim executablePath As String
        On Error GoTo errhand
        executablePath = My.Application.Info.DirectoryPath

        Dim MyProcess As New Process()
        With MyProcess.StartInfo
            .UseShellExecute = True
            .FileName = System.IO.Path.Combine(executablePath, "xrddb.accdb")
        End With
        OpenWithShell(MyProcess.StartInfo.FileName)

        Exit Sub
errhand:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' Runs the license check in Module1 again. It reads license data from the registry and
        ' shows a message when the software is not activated.
        GetLicenseInfo()
    End Sub


    ''' <summary>
    ''' This handler and the next two each pass one fixed web address to OpenWithShell. On failure
    ''' they show no message and only reset the cursor.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Dim MyProcess As New Process()
        On Error GoTo errhand

        MyProcess.StartInfo.UseShellExecute = True
        MyProcess.StartInfo.FileName = "http://www.mindat.org"
        OpenWithShell(MyProcess.StartInfo.FileName)

        Exit Sub
errhand:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Dim MyProcess As New Process()
        On Error GoTo errhand

        MyProcess.StartInfo.UseShellExecute = True
        MyProcess.StartInfo.FileName = "http://www.rruff.info"
        OpenWithShell(MyProcess.StartInfo.FileName)

        Exit Sub
errhand:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Dim MyProcess As New Process()
        On Error GoTo errhand

        MyProcess.StartInfo.UseShellExecute = True
        MyProcess.StartInfo.FileName = "http://www.webmineral.com"
        OpenWithShell(MyProcess.StartInfo.FileName)

        Exit Sub
errhand:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Dim MyProcess As New Process()
        On Error GoTo errhand

        MyProcess.StartInfo.UseShellExecute = True
        ' The list is looked for in the executable's folder, as help and the database are.
        MyProcess.StartInfo.FileName = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "IMA_Master_List.pdf")
        OpenWithShell(MyProcess.StartInfo.FileName)

        Exit Sub
errhand:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub


End Class
