Public Class mineralsdb

    Private Sub mineralsdb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error GoTo err_I1
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim selectSQL As String

        'database has been converted to 2007 .accdb format
        cn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\minerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;Jet OLEDB:System Database=|DataDirectory|\System.mdw;")
        cmd = New OleDb.OleDbCommand
        'Create a connection to open the database.
        selectSQL = New String("")
        cmd.Connection = cn
        ' The connection is opened here and closed below, because an adapter Fill leaves an
        ' already open connection open.
        cmd.Connection.Open()

        ' The closing bracket ends the table name, so no space is needed before Order By; the same
        ' holds in the search queries.
        selectSQL = "SELECT * FROM [Minerals]Order By [Mineral Name] ASC"
        cmd.CommandText = selectSQL
        dataad = New OleDb.OleDbDataAdapter(selectSQL, cn)
        ' This replaces the adapter's select command with the ordered query. With ClearBeforeFill
        ' set in the designer, Fill empties the table first instead of appending.
        MineralsTableAdapter.Adapter.SelectCommand = cmd
        MineralsTableAdapter.Fill(MineralsDataSet.Minerals)

        BindingSource1.DataSource = MineralsDataSet.Minerals
        Grid1.DataSource = BindingSource1
        cmd.Connection.Close()
        Grid1.DataSource = BindingSource1
        Grid1.Column(1).Width = 200
        Grid1.Column(2).Width = 350
        Grid1.Column(3).Width = 100
        ' Column 5 holds the reference text that Grid1_DoubleClick reads.
        Grid1.Column(5).Width = 350
        ' Sort names the column as the DataTable spells it, so renaming the column in the database
        ' breaks this line and the matching ones below.
        CType(BindingSource1.List, DataView).Sort = "[Mineral Name]"
        Grid1.Column(4).Width = 50
        Grid1.Column(1).Mask = FlexCell.MaskEnum.None
        Grid1.Column(2).Mask = FlexCell.MaskEnum.None
        Grid1.Column(3).Mask = FlexCell.MaskEnum.None
        Grid1.Column(4).Mask = FlexCell.MaskEnum.None
        Grid1.Refresh()

        'set combo box values
        ComboBox1.Text = "Mineral Name"

        'now display amount of records
        Label3.Text = BindingSource1.Count & " Records"
        'enable edit bindings after click on false in menu strip
        BindingNavigator1.Enabled = True
        ' The form starts read-only: False checked, grid locked. This matches the designer's
        ' default check state.
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False

        'playing with flexcel grids
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True
        Exit Sub
' Any failure while loading shows the message and ends the application, because the form is
' unusable without data.
err_I1:
        MsgBox(Err.Description, , "Error")
        Application.Exit()
    End Sub
    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        On Error GoTo err_B1
        Dim dDir As String = My.Application.Info.DirectoryPath
        Help.ShowHelp(Me, dDir & "\geolbases.chm")
        Exit Sub
' A missing help file is dropped here without a message; only the cursor is reset.
err_B1:
        Cursor.Current = Cursors.Default

    End Sub
    Private Sub GetWebUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetWebUpdateToolStripMenuItem.Click
        WebUpdate.Show()
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

#Region "Printing"
    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        Try
            If Not (Grid1 Is Nothing) Then
                Grid1.ShowPageSetupDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        Try
            If Not (Grid1 Is Nothing) Then
                'Page Setup Enhancement Begin
                ''new framework 4.0 FC complex printing
                Grid1.PageSetup.BottomMargin = 0.5F
                ' Preview always overwrites the margins, centering, orientation and zoom, so
                ' choices made in Page Setup do not survive a preview.
                Grid1.PageSetup.TopMargin = 0.5F
                Grid1.PageSetup.LeftMargin = 0.5F
                Grid1.PageSetup.RightMargin = 0.5F
                Grid1.PageSetup.PrintGridLines = True
                Grid1.PageSetup.CenterHorizontally = True
                Grid1.PageSetup.CenterVertically = True
                Grid1.PageSetup.Landscape = True
                Grid1.PageSetup.Zoom = 100
                Grid1.PrintPreview()
                'Page Setup Enhancement End
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            'Page Setup Enhancement Begin
            ''new FC 4.0 style printing
            If Not (Grid1 Is Nothing) Then
                ' Printing happens only when the Page Setup dialog returns OK; Cancel prints
                ' nothing.
                If (Grid1.ShowPageSetupDialog() = System.Windows.Forms.DialogResult.OK) Then
                    Grid1.Print()
                End If
            End If
            'Page Setup Enhancement End
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
#End Region

    Private Sub TrueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueToolStripMenuItem.Click
        'enable edit button for menu system
        BindingNavigator1.Enabled = True
        ' True and False must stay mutually exclusive, because SaveChanges tests only
        ' TrueToolStripMenuItem.Checked.
        FalseToolStripMenuItem.Checked = False
        TrueToolStripMenuItem.Checked = True
        'playing with flexcel grids
        Grid1.DisplayFocusRect = True
        Grid1.Locked = False

    End Sub

    Private Sub FalseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FalseToolStripMenuItem.Click

        BindingNavigator1.Enabled = False
        FalseToolStripMenuItem.Checked = True
        TrueToolStripMenuItem.Checked = False
        'playing with flexcel grids
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True

    End Sub
    Private Sub SaveChangesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChangesToolStripMenuItem.Click
        On Error GoTo err_I
        'Save Changes
        If TrueToolStripMenuItem.Checked Then
            ' Updates are written only while editing is switched on. Any error is shown by the
            ' handler below.
            MineralsTableAdapter.Update(MineralsDataSet.Minerals)
            ' A search shows its own table (see populateDataGrid); its edits are written too, and
            ' the dataset's table is filled again so that Refresh shows what was saved.
            If BindingSource1.DataSource IsNot MineralsDataSet.Minerals Then MineralsTableAdapter.Update(CType(BindingSource1.DataSource, DataTable)) : MineralsTableAdapter.Fill(MineralsDataSet.Minerals)
        End If
        Exit Sub
err_I:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error updating data")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'search routine
        Dim selField As String
        selField = ComboBox1.Text
        Dim search As String = TextBox1.Text
        ' The term is wrapped in % wildcards for Like, and single quotes are doubled to keep the
        ' SQL literal closed, so O'Brien becomes '%O''Brien%'.
        search = "%" & search.Replace("'", "''") & "%"
        Dim cn As OleDb.OleDbConnection
        Dim selectCommand As OleDb.OleDbCommand
        Dim selectSQL As String
        'database has been converted to 2007 .accdb format
        cn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\minerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
        selectCommand = New OleDb.OleDbCommand
        'Create a connection to open the database.
        selectSQL = New String("")
        selectCommand.CommandType = CommandType.Text

        selectCommand.Connection = cn
        ' Only these four combo texts build a query. Any other typed text leaves selectSQL empty,
        ' so populateDataGrid reports an error and the grid keeps its previous rows.
        If selField = "Formula" Then
            selectSQL = "SELECT * FROM [Minerals]Where [Formula] Like '" & search & "'Order By [Mineral Name] ASC"
        ElseIf selField = "Mineral Name" Then
            selectSQL = "SELECT * FROM [Minerals]Where [Mineral Name] Like '" & search & "'Order By [Mineral Name] ASC"
        ElseIf selField = "Crystal System" Then
            selectSQL = "SELECT * FROM [Minerals]Where [Crystal System] Like '" & search & "'Order By [Mineral Name] ASC"
        ElseIf selField = "ID" Then
            selectSQL = "SELECT * FROM [Minerals]Where [ID] Like '" & search & "'Order By [Mineral Name] ASC"
        End If

        selectCommand.CommandText = selectSQL
        dataad.SelectCommand = selectCommand
        ' populateDataGrid binds BindingSource1 to a new DataTable, so MineralsDataSet.Minerals
        ' still holds the full list for Refresh to restore.
        Call populateDataGrid(selectSQL)

        'test if query returned any values
        If BindingSource1.Count = 0 Then
            MsgBox("No Matches, Try Entering Different Search Terms", MsgBoxStyle.Information, "No Matches")
            BindingSource1.EndEdit()
            'We must refresh the grid also to clear it
            selectSQL = "SELECT * FROM [Minerals]Order By [Mineral Name] ASC"
            'set the database command to read all records
            selectCommand.CommandText = selectSQL
            dataad = New OleDb.OleDbDataAdapter(selectSQL, cn)
            MineralsTableAdapter.Adapter.SelectCommand = selectCommand
            MineralsTableAdapter.Fill(MineralsDataSet.Minerals)
            BindingSource1.DataSource = MineralsDataSet.Minerals
            Grid1.DataSource = BindingSource1
            selectCommand.Connection.Close()
            'end of new code
            Label3.Text = (BindingSource1.Count) & " Records"
        Else
            'lable3 shows number of records retrieved
            Label3.Text = (BindingSource1.Count) & " Matches"
        End If
        Grid1.DataSource = BindingSource1
        Grid1.Column(1).Width = 200
        Grid1.Column(2).Width = 350
        Grid1.Column(3).Width = 100
        Grid1.Column(4).Width = 50
        CType(BindingSource1.List, DataView).Sort = "[Mineral Name]"
        Grid1.Column(1).Mask = FlexCell.MaskEnum.None
        Grid1.Column(2).Mask = FlexCell.MaskEnum.None
        Grid1.Column(3).Mask = FlexCell.MaskEnum.None
        Grid1.Column(4).Mask = FlexCell.MaskEnum.None
        Grid1.Refresh()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'button2 refreshes screen data after search to inital state 
        'note BindingSource1.DataSource = MineralsDataSet.Minerals refreshes screen data to inital state
        Grid1.EndCurrentEdit()
        ' Rebinding to the dataset undoes a search, because searches replace only BindingSource1's
        ' DataSource and leave MineralsDataSet.Minerals as loaded.
        BindingSource1.DataSource = MineralsDataSet.Minerals
        BindingSource1.EndEdit()
        'also sets filter to "*" new filter reset for grid
        BindingSource1.Filter = "[Mineral Name] Like '*'"
        BindingSource1.EndEdit()
        'reset widths of columns
        Grid1.Column(1).Width = 200
        Grid1.Column(2).Width = 350
        Grid1.Column(3).Width = 100
        Grid1.Column(4).Width = 50
        CType(BindingSource1.List, DataView).Sort = "[Mineral Name]"
        Grid1.Column(1).Mask = FlexCell.MaskEnum.None
        Grid1.Column(2).Mask = FlexCell.MaskEnum.None
        Grid1.Column(3).Mask = FlexCell.MaskEnum.None
        Grid1.Column(4).Mask = FlexCell.MaskEnum.None
        Grid1.Refresh()

        Label3.Text = (BindingSource1.Count) & " Records"
    End Sub
    Private Sub populateDataGrid(ByVal selectSQL As String)
        Try
            'Create your connection string.
            Dim ConnectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\minerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
            'declare your variables
            Dim adapter As New OleDb.OleDbDataAdapter
            'Set your adapter equal to a new adapter which takes in your select statement and your connection string.
            adapter = New OleDb.OleDbDataAdapter(selectSQL, ConnectionString)

            Dim commandBuilder As New OleDb.OleDbCommandBuilder(adapter)
            Dim table As New DataTable()
            'set your datatable local equal to the invariant culture.  This will stop your database values from giving you unwanted results
            table.Locale = System.Globalization.CultureInfo.InvariantCulture
            'fill your adapter with the values send from the select statement and capture them in the table.
            adapter.Fill(table)
            'set your binding source's datasource to the datatable.  
            BindingSource1.DataSource = table

        Catch ex As Exception
            ' On failure, BindingSource1 keeps its old DataSource, so the caller's count check
            ' sees the previous rows.
            MsgBox(ex.Message, , "Error getting data")
        End Try
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'can only work with browser if the default browser has been set on machine .( internet explorer, Firefox, Google)
        On Error GoTo err_B1
        Dim proc As New System.Diagnostics.Process()
        ' UseShellExecute lets the system's default browser handle the address. When no browser is
        ' associated, the error goes to err_B1.
        proc.StartInfo.UseShellExecute = True
        proc.StartInfo.FileName = "https://www.mineral-homepage.example"
        OpenWithShell(proc.StartInfo.FileName)
        Exit Sub
err_B1:
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub EditDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditDatabaseToolStripMenuItem.Click
        On Error GoTo err_B2
        Dim dDir As String = My.Application.Info.DirectoryPath
        Dim proc As New System.Diagnostics.Process()
        proc.StartInfo.UseShellExecute = True
        ' The shell opens the database file with whatever program is associated with .accdb.
        proc.StartInfo.FileName = System.IO.Path.Combine(dDir, "minerals.accdb")
        OpenWithShell(proc.StartInfo.FileName)
        Exit Sub

err_B2:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        GetLicenseInfo()
    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        'updated for mindat.org changes in their website
        On Error GoTo err_010
        Dim proc As New System.Diagnostics.Process()
        proc.StartInfo.UseShellExecute = True
        proc.StartInfo.FileName = "http://www.mindat.org"
        OpenWithShell(proc.StartInfo.FileName)
        Exit Sub

err_010:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        On Error GoTo err_B1
        Dim proc As New System.Diagnostics.Process()
        proc.StartInfo.UseShellExecute = True
        proc.StartInfo.FileName = "http://www.rruff.info"
        OpenWithShell(proc.StartInfo.FileName)
        Exit Sub
err_B1:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        On Error GoTo err_B1
        Dim proc As New System.Diagnostics.Process()
        proc.StartInfo.UseShellExecute = True
        proc.StartInfo.FileName = "http://www.webmineral.com"
        OpenWithShell(proc.StartInfo.FileName)
        Exit Sub
err_B1:
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub IMAListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        On Error GoTo err_B1
        Dim proc As New System.Diagnostics.Process()
        proc.StartInfo.UseShellExecute = True
        ' The list is opened from the application's folder, as the help file and database are.
        proc.StartInfo.FileName = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "IMA_Master_List.pdf")
        OpenWithShell(proc.StartInfo.FileName)
        Exit Sub
err_B1:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Grid1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.Load
    End Sub
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        On Error GoTo err_02
        Dim proc As New System.Diagnostics.Process()

        ' Only double clicks in column 5, the reference column, open anything; other columns
        ' return without starting a process.
        If Grid1.ActiveCell.Col <> 5 Then Exit Sub
        'make sure people see the url click here has been entered
        'first parse reference column so user can double click on cell
        Dim strReference As String
        Dim strParts() As String
        strReference = Grid1.ActiveCell.Text

        strParts = Split(strReference, "(")
        'now go to first part of find rruff web address
        strReference = strParts(0)
        strParts = Split(strReference, "-")
        'open new process internet
        proc.StartInfo.UseShellExecute = True
        'incase there are many lower is needed
        proc.StartInfo.FileName = LCase(strParts(0))

        OpenWithShell(proc.StartInfo.FileName)
        Exit Sub
' An empty cell or a failed launch lands here; the error is dropped and only the cursor is reset.
err_02:
        Cursor.Current = Cursors.Default
    End Sub

End Class
