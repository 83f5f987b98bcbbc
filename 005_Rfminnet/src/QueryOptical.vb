Public Class QueryOptical
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any error here or inside Query2 jumps straight to the end with no message.
        On Error GoTo FindEnd

        ' The Search fields are shared state read by Query2, so all of them must be set before the
        ' call below.
        SearchMineral = TextBox1.Text
        SearchFormula = TextBox2.Text
        SearchSystem = TextBox3.Text
        SearchGroup = TextBox4.Text
        SearchColor = TextBox5.Text
        SearchForm = TextBox6.Text
        SearchRelief = TextBox7.Text
        SearchBire = TextBox8.Text
        SearchSign = TextBox9.Text
        SearchOrien = TextBox10.Text
        SearchTwinn = TextBox11.Text
        SearchPleo = TextBox12.Text
        SearchCleav = TextBox13.Text
        SearchExtinc = TextBox14.Text
        SearchAlt = TextBox15.Text
        SearchFeatures = TextBox16.Text
        SearchOccurr = TextBox17.Text
        Searchn1 = TextBox18.Text
        Searchn2 = TextBox19.Text
        Searchn3 = TextBox20.Text
        Search2V = TextBox21.Text
        SearchID = TextBox22.Text

        ' An empty field becomes "%" so it matches any value. Otherwise the text is wrapped for a
        ' contains match, e.g. "green" becomes "%green%".
        If SearchMineral = "" Then SearchMineral = "%" Else SearchMineral = "%" & SearchMineral & "%"
        If SearchFormula = "" Then SearchFormula = "%" Else SearchFormula = "%" & SearchFormula & "%"
        If SearchSystem = "" Then SearchSystem = "%" Else SearchSystem = "%" & SearchSystem & "%"
        If SearchGroup = "" Then SearchGroup = "%" Else SearchGroup = "%" & SearchGroup & "%"
        If SearchColor = "" Then SearchColor = "%" Else SearchColor = "%" & SearchColor & "%"
        If SearchForm = "" Then SearchForm = "%" Else SearchForm = "%" & SearchForm & "%"
        If SearchRelief = "" Then SearchRelief = "%" Else SearchRelief = "%" & SearchRelief & "%"
        If SearchBire = "" Then SearchBire = "%" Else SearchBire = "%" & SearchBire & "%"
        If SearchSign = "" Then SearchSign = "%" Else SearchSign = "%" & SearchSign & "%"
        If SearchOrien = "" Then SearchOrien = "%" Else SearchOrien = "%" & SearchOrien & "%"
        If SearchTwinn = "" Then SearchTwinn = "%" Else SearchTwinn = "%" & SearchTwinn & "%"
        If SearchPleo = "" Then SearchPleo = "%" Else SearchPleo = "%" & SearchPleo & "%"
        If SearchCleav = "" Then SearchCleav = "%" Else SearchCleav = "%" & SearchCleav & "%"
        If SearchExtinc = "" Then SearchExtinc = "%" Else SearchExtinc = "%" & SearchExtinc & "%"
        If SearchAlt = "" Then SearchAlt = "%" Else SearchAlt = "%" & SearchAlt & "%"
        If SearchFeatures = "" Then SearchFeatures = "%" Else SearchFeatures = "%" & SearchFeatures & "%"
        If SearchOccurr = "" Then SearchOccurr = "%" Else SearchOccurr = "%" & SearchOccurr & "%"
        If Searchn1 = "" Then Searchn1 = "%" Else Searchn1 = "%" & Searchn1 & "%"
        If Searchn2 = "" Then Searchn2 = "%" Else Searchn2 = "%" & Searchn2 & "%"
        If Searchn3 = "" Then Searchn3 = "%" Else Searchn3 = "%" & Searchn3 & "%"
        If Search2V = "" Then Search2V = "%" Else Search2V = "%" & Search2V & "%"
        If SearchID = "" Then SearchID = "%" Else SearchID = "%" & SearchID & "%"

        ' Query2 takes no arguments and reads the Search fields set above.
        Call Query2()
FindEnd:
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
End Class
