''' <summary>
''' Physical-property query window: Find copies its eighteen text boxes into the shared Search
''' variables, turns each into a LIKE pattern, and calls Query1. Query1 is called with no arguments,
''' so the assignments must all happen before it. Range bounds such as specific gravity and hardness
''' are treated exactly like the text fields. New Query clears only the boxes, and Cancel only hides
''' the window.
''' </summary>
Public Class QueryPhysical
    'Find
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A runtime error anywhere below jumps straight to Err, ending the click without a
        ' message, and Query1 is skipped if the error comes before it.
        On Error GoTo Err

        ' The Search fields are shared with the other query window, so every one that Query1 reads
        ' is set here on each Find.
        SearchComm = TextBox1.Text
        SearchUse = TextBox2.Text
        SearchMineral = TextBox3.Text
        SearchFormula = TextBox4.Text
        SearchSystem = TextBox5.Text
        SearchColor = TextBox6.Text
        SearchOpacity = TextBox7.Text
        SearchLustre = TextBox8.Text
        SearchCleavage = TextBox9.Text
        SearchFracture = TextBox10.Text
        SearchStreak = TextBox11.Text
        SearchHabit = TextBox12.Text
        SearchModel = TextBox13.Text
        SearchSGLow = TextBox14.Text
        SearchSGHigh = TextBox15.Text
        SearchHLow = TextBox16.Text
        SearchHHigh = TextBox17.Text
        SearchID = TextBox18.Text

        ' An empty field becomes "%" so it matches any value; any text is wrapped for a contains match.
        If SearchComm = "" Then SearchComm = "%" Else SearchComm = "%" & SearchComm & "%"
        If SearchUse = "" Then SearchUse = "%" Else SearchUse = "%" & SearchUse & "%"
        If SearchMineral = "" Then SearchMineral = "%" Else SearchMineral = "%" & SearchMineral & "%"
        If SearchFormula = "" Then SearchFormula = "%" Else SearchFormula = "%" & SearchFormula & "%"
        If SearchSystem = "" Then SearchSystem = "%" Else SearchSystem = "%" & SearchSystem & "%"
        If SearchColor = "" Then SearchColor = "%" Else SearchColor = "%" & SearchColor & "%"
        If SearchOpacity = "" Then SearchOpacity = "%" Else SearchOpacity = "%" & SearchOpacity & "%"
        If SearchLustre = "" Then SearchLustre = "%" Else SearchLustre = "%" & SearchLustre & "%"
        If SearchCleavage = "" Then SearchCleavage = "%" Else SearchCleavage = "%" & SearchCleavage & "%"
        If SearchFracture = "" Then SearchFracture = "%" Else SearchFracture = "%" & SearchFracture & "%"
        If SearchStreak = "" Then SearchStreak = "%" Else SearchStreak = "%" & SearchStreak & "%"
        If SearchHabit = "" Then SearchHabit = "%" Else SearchHabit = "%" & SearchHabit & "%"
        If SearchModel = "" Then SearchModel = "%" Else SearchModel = "%" & SearchModel & "%"
        ' The numeric bounds get the same contains pattern: a low SG of "2" becomes "%2%", which
        ' as a LIKE pattern matches any text with a 2 in it, such as "12" or "2.5", not a numeric
        ' minimum.
        If SearchSGLow = "" Then SearchSGLow = "%" Else SearchSGLow = "%" & SearchSGLow & "%"
        If SearchSGHigh = "" Then SearchSGHigh = "%" Else SearchSGHigh = "%" & SearchSGHigh & "%"
        If SearchHLow = "" Then SearchHLow = "%" Else SearchHLow = "%" & SearchHLow & "%"
        If SearchHHigh = "" Then SearchHHigh = "%" Else SearchHHigh = "%" & SearchHHigh & "%"
        If SearchID = "" Then SearchID = "%" Else SearchID = "%" & SearchID & "%"

        ' Only reached after all eighteen patterns are built, since Query1 takes nothing but the
        ' shared state.
        Call Query1()
Err:
    End Sub

    'New Query: clears the fields
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The Search variables are left as they were. The next Find replaces every one that this
        ' window sets.
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        TextBox12.Text = ""
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""
        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox18.Text = ""
    End Sub

    'Cancel
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The form is hidden, not closed, so this instance and its box contents are reused the
        ' next time it is shown.
        Me.Hide()
    End Sub
End Class
