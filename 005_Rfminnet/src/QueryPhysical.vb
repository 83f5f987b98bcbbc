Public Class QueryPhysical
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any error here or inside Query1 jumps straight to the end with no message.
        On Error GoTo FindEnd

        ' The Search fields are shared state read by Query1, so all of them must be set before the
        ' call below.
        Call ReadFields()

        ' An empty field becomes "%" so it matches any value. Otherwise the text is wrapped for a
        ' contains match, e.g. "green" becomes "%green%".
        If SearchMineral = "" Then SearchMineral = "%" Else SearchMineral = "%" & SearchMineral & "%"
        If SearchFormula = "" Then SearchFormula = "%" Else SearchFormula = "%" & SearchFormula & "%"
        If SearchSystem = "" Then SearchSystem = "%" Else SearchSystem = "%" & SearchSystem & "%"
        If SearchGroup = "" Then SearchGroup = "%" Else SearchGroup = "%" & SearchGroup & "%"
        If SearchColor = "" Then SearchColor = "%" Else SearchColor = "%" & SearchColor & "%"
        If SearchOpacity = "" Then SearchOpacity = "%" Else SearchOpacity = "%" & SearchOpacity & "%"
        If SearchLustre = "" Then SearchLustre = "%" Else SearchLustre = "%" & SearchLustre & "%"
        If SearchCleavage = "" Then SearchCleavage = "%" Else SearchCleavage = "%" & SearchCleavage & "%"
        If SearchFracture = "" Then SearchFracture = "%" Else SearchFracture = "%" & SearchFracture & "%"
        If SearchStreak = "" Then SearchStreak = "%" Else SearchStreak = "%" & SearchStreak & "%"
        If SearchHabit = "" Then SearchHabit = "%" Else SearchHabit = "%" & SearchHabit & "%"
        If SearchOther = "" Then SearchOther = "%" Else SearchOther = "%" & SearchOther & "%"
        If SearchComments = "" Then SearchComments = "%" Else SearchComments = "%" & SearchComments & "%"
        If SearchSGLow = "" Then SearchSGLow = "%" Else SearchSGLow = "%" & SearchSGLow & "%"
        If SearchSGHigh = "" Then SearchSGHigh = "%" Else SearchSGHigh = "%" & SearchSGHigh & "%"
        If SearchHLow = "" Then SearchHLow = "%" Else SearchHLow = "%" & SearchHLow & "%"
        If SearchHHigh = "" Then SearchHHigh = "%" Else SearchHHigh = "%" & SearchHHigh & "%"
        If SearchID = "" Then SearchID = "%" Else SearchID = "%" & SearchID & "%"

        ' Query1 takes no arguments and reads the Search fields set above.
        Call Query1()
FindEnd:
    End Sub

    ''' <summary>
    ''' Copies each field's text, as typed, into the Search field that Query1 and Update1 read.
    ''' </summary>
    Private Sub ReadFields()
        SearchMineral = TextBox1.Text
        SearchFormula = TextBox2.Text
        SearchSystem = TextBox3.Text
        SearchGroup = TextBox4.Text
        SearchColor = TextBox5.Text
        SearchOpacity = TextBox6.Text
        SearchLustre = TextBox7.Text
        SearchCleavage = TextBox8.Text
        SearchFracture = TextBox9.Text
        SearchStreak = TextBox10.Text
        SearchHabit = TextBox11.Text
        SearchOther = TextBox12.Text
        SearchComments = TextBox13.Text
        SearchSGLow = TextBox14.Text
        SearchSGHigh = TextBox15.Text
        SearchHLow = TextBox16.Text
        SearchHHigh = TextBox17.Text
        SearchID = TextBox18.Text
    End Sub

    ''' <summary>
    ''' Clears only what is shown on the form. The shared Search fields keep their old patterns
    ''' until Find is pressed again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For Each Box As Control In Me.Controls
            If TypeOf Box Is TextBox Then Box.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Hiding keeps this instance alive, so the criteria entered are still there the next time the
    ''' window is shown.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Overwrites the record selected in Grid1 with the fields as typed (no wildcards), then
    ''' Update1 lists every record again.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error GoTo UpdateError

        ' Column 1 is the Mineral Name. Update1 matches it with Like, so a name holding % or _
        ' would also pick other records.
        UpdateMineral = Minerals.Grid1.Cell(Minerals.Grid1.ActiveCell.Row, 1).Text
        Call ReadFields()
        Call Update1()
        Exit Sub
UpdateError:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error updating data")
    End Sub
End Class
