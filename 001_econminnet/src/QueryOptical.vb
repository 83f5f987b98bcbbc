''' <summary>
''' Reflected-light query window: Find copies its nineteen text boxes into the Search variables
''' shared with the rest of the program, turns each into a LIKE pattern, and then calls Query2. The
''' order inside Find matters, because Query2 can only see what was assigned before the call. New
''' Query blanks the boxes without touching the Search variables. Cancel only hides the window, so
''' the typed criteria survive until it is shown again.
''' </summary>
Public Class QueryOptical
    'Find
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any runtime error in this handler jumps to Err at the end, so the click ends silently,
        ' and Query2 is not called if the failure comes before it.
        On Error GoTo Err

        ' The Search fields are shared with the other query window, so every one that Query2 reads
        ' is set here on each Find.
        SearchComm = TextBox1.Text
        SearchMineral = TextBox2.Text
        SearchFormula = TextBox3.Text
        SearchColor = TextBox4.Text
        SearchPleo = TextBox5.Text
        SearchAnis = TextBox6.Text
        SearchIR = TextBox7.Text
        SearchRf1 = TextBox8.Text
        SearchRf2 = TextBox9.Text
        SearchColInd = TextBox10.Text
        SearchVHN = TextBox11.Text
        SearchPolH = TextBox12.Text
        SearchForm = TextBox13.Text
        SearchCleav = TextBox14.Text
        SearchFeat = TextBox15.Text
        SearchModel = TextBox16.Text
        SearchID = TextBox17.Text
        SearchAlt = TextBox18.Text
        SearchAss = TextBox19.Text

        ' An empty field becomes "%" so it matches any value; any text is wrapped for a contains match.
        If SearchComm = "" Then SearchComm = "%" Else SearchComm = "%" & SearchComm & "%"
        If SearchMineral = "" Then SearchMineral = "%" Else SearchMineral = "%" & SearchMineral & "%"
        If SearchFormula = "" Then SearchFormula = "%" Else SearchFormula = "%" & SearchFormula & "%"
        If SearchColor = "" Then SearchColor = "%" Else SearchColor = "%" & SearchColor & "%"
        If SearchPleo = "" Then SearchPleo = "%" Else SearchPleo = "%" & SearchPleo & "%"
        If SearchAnis = "" Then SearchAnis = "%" Else SearchAnis = "%" & SearchAnis & "%"
        If SearchIR = "" Then SearchIR = "%" Else SearchIR = "%" & SearchIR & "%"
        If SearchRf1 = "" Then SearchRf1 = "%" Else SearchRf1 = "%" & SearchRf1 & "%"
        If SearchRf2 = "" Then SearchRf2 = "%" Else SearchRf2 = "%" & SearchRf2 & "%"
        If SearchColInd = "" Then SearchColInd = "%" Else SearchColInd = "%" & SearchColInd & "%"
        If SearchVHN = "" Then SearchVHN = "%" Else SearchVHN = "%" & SearchVHN & "%"
        If SearchPolH = "" Then SearchPolH = "%" Else SearchPolH = "%" & SearchPolH & "%"
        If SearchForm = "" Then SearchForm = "%" Else SearchForm = "%" & SearchForm & "%"
        If SearchCleav = "" Then SearchCleav = "%" Else SearchCleav = "%" & SearchCleav & "%"
        If SearchFeat = "" Then SearchFeat = "%" Else SearchFeat = "%" & SearchFeat & "%"
        If SearchModel = "" Then SearchModel = "%" Else SearchModel = "%" & SearchModel & "%"
        If SearchID = "" Then SearchID = "%" Else SearchID = "%" & SearchID & "%"
        If SearchAlt = "" Then SearchAlt = "%" Else SearchAlt = "%" & SearchAlt & "%"
        If SearchAss = "" Then SearchAss = "%" Else SearchAss = "%" & SearchAss & "%"

        ' Runs only once every pattern above is in place, since Query2 is called with no
        ' arguments.
        Call Query2()
Err:
    End Sub

    'New Query: clears the fields
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only the boxes are cleared. The Search variables keep the last patterns until the next
        ' Find overwrites them.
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
        TextBox19.Text = ""
    End Sub

    'Cancel
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Hide keeps this form instance alive, so the criteria stay in the boxes when the window
        ' is shown again.
        Me.Hide()
    End Sub
End Class
