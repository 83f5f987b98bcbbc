Public Class Minerals

    ' *****  Physical Minerals Grid ******
    Private Sub Minerals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while loading shows the error text and ends the application, so the form
        ' never opens half filled.
        On Error GoTo Err

        'conect to Access database
        Dim AccessConnection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\rfminerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>")
        'Create Command
        Dim AccessCommand As New System.Data.OleDb.OleDbCommand
        'delcare SQL statement
        Dim strSQL As New String("")
        AccessCommand.Connection = AccessConnection
        'SQL statement
        strSQL = "SELECT * FROM [RFMinerals]Order By [Mineral Name] ASC"
        AccessCommand.CommandText = strSQL
        'Fill RFMinerals Grid
        RFMineralsTableAdapter1.Adapter.SelectCommand = AccessCommand  'Define the RFMinerals SelectCommand
        Me.RFMineralsTableAdapter1.Fill(Me.RfmineralsDataSet1.RFMinerals) 'Fill the table
        BindingSource1.DataSource = Me.RfmineralsDataSet1.RFMinerals
        Grid1.DataSource = BindingSource1

        ' Column 0 is the row-number column, so the loop starts at 1, hides every data column and
        ' left-aligns its header cell in row 0. Only the name column (1) is shown again.
        Grid1.Column(1).Width = 300
        For X As Integer = 1 To Grid1.Cols - 1
            Grid1.Column(X).Visible = False : Grid1.Cell(0, X).Alignment = FlexCell.AlignmentEnum.LeftMiddle
        Next
        Grid1.Column(1).Visible = True
        CType(BindingSource1.List, DataView).Sort = "[Mineral Name]"

        Grid1.Refresh()

        ' Record count
        TextBox20.Text = BindingSource1.Count & " Records"

        ' *****  Optical Minerals Grid *******
        ' The Optical adapter gets a command of its own, so the RFMinerals adapter keeps its text.
        Dim OpticalCommand As New System.Data.OleDb.OleDbCommand
        OpticalCommand.Connection = AccessConnection
        strSQL = "SELECT * FROM [Optical]Order By [Mineral Name] ASC"
        OpticalCommand.CommandText = strSQL
        'Fill Optical Grid
        OpticalTableAdapter.Adapter.SelectCommand = OpticalCommand  'Define the Optical SelectCommand
        Me.OpticalTableAdapter.Fill(RfmineralsDataSet1.Optical) 'Fill the table
        BindingSource2.DataSource = RfmineralsDataSet1.Optical
        Grid2.DataSource = BindingSource2

        Grid2.Column(1).Width = 300
        For X As Integer = 1 To Grid2.Cols - 1
            Grid2.Column(X).Visible = False : Grid2.Cell(0, X).Alignment = FlexCell.AlignmentEnum.LeftMiddle
        Next
        Grid2.Column(1).Visible = True
        CType(BindingSource2.List, DataView).Sort = "[Mineral Name]"

        Grid2.Refresh()
        ' Record count
        TextBox21.Text = BindingSource2.Count & " Records"

        ' Grid features
        Grid1.DisplayFocusRect = False
        Grid1.Locked = True
        ' Selecting row 1 makes a record current for the physical window's Update. This assumes at
        ' least one record, since row 0 is the header.
        Grid1.Cell(1, 1).SetFocus()

        Grid2.DisplayFocusRect = False
        Grid2.Locked = True
        Grid2.Cell(1, 1).SetFocus()
        ' This Exit Sub keeps a normal load from falling into the error handler below.
        Exit Sub
Err:
        MsgBox(Err.Description, , "Error") : Application.Exit()
    End Sub

    'query physical minerals
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        QueryPhysical.Show()
    End Sub

    'query optical minerals
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        QueryOptical.Show()
    End Sub
End Class
