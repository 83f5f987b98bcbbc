' Searches two tables of a password-protected Access database of economic minerals and shows the
' results on the Minerals form; it also writes RichTextBox text to a wrapped text file, centers a
' picture within print margins and checks the program's license at startup. Callers first set the
' public Search fields, then call Query1 (EconMin2 table) or Query2 (Optical table). Each query
' builds a LIKE filter from those fields, passes it to GetData or GetData2 to fill a fresh
' DataTable bound to a BindingSource, and reloads the whole table if no row matches. The other
' public fields are settings that the forms share through this module.
Imports System.IO
Imports System
Imports System.Data
Imports System.Globalization
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports LogicNP.CryptoLicensing

Module Module1
    Public TexttoPrint As String
    Public NameText As Object
    Public GroupText As Object
    Public FamilyText As Object
    Public TextureText As Object
    Public StructureText As Object
    Public CompText As Object
    Public OccurText As Object
    Public DescText As Object
    Public FindFirst As Integer
    Public FindAll As Integer
    ''' <summary>
    ''' Query1 stores its search command here and replaces this adapter in the no-match path;
    ''' GetData declares a local adapter of the same name that shadows it.
    ''' </summary>
    Public dataad As New System.Data.OleDb.OleDbDataAdapter
    Public dataad3 As New System.Data.OleDb.OleDbDataAdapter
    Public DBPath As Object
    Public SearchRockName As String
    Public SearchGroup As String
    Public SearchFamily As String
    Public SearchTexture As String
    Public SearchStructure As String
    ''' <summary>
    ''' SearchMin1 to SearchMin3 are not read by either query here; the shown queries take their
    ''' filters from SearchComm onward.
    ''' </summary>
    Public SearchMin1 As String
    Public SearchMin2 As String
    Public SearchMin3 As String
    Public SearchOccur As String
    Public SearchComments As String
    Public LastDate As Date
    Public StartDate As Boolean
    Public Pword1 As String
    Public dbasePath As String
    Public dBasePath2 As String
    Public SearchComm As Object
    Public SearchUse As Object
    Public SearchMineral As Object
    Public SearchFormula As Object
    Public SearchSystem As Object
    Public SearchColor As Object
    Public SearchOpacity As Object
    Public SearchLustre As Object
    Public SearchStreak As Object
    Public SearchSGLow As Object
    Public SearchSGHigh As Object
    Public SearchCleavage As Object
    Public SearchFracture As Object
    Public SearchHabit As Object
    Public SearchOther As Object
    Public SearchModel As Object
    Public SearchHLow As Object
    Public SearchHHigh As Object
    Public SearchID As Object
    Public SearchIR As Object
    Public LoadImage1 As Boolean
    Public LoadImage2 As Boolean
    Public LoadImage3 As Boolean
    Public LoadImage4 As Boolean
    Public SearchPleo As Object
    Public SearchAnis As Object
    Public SearchRf1 As Object
    Public SearchRf2 As Object
    Public SearchColInd As Object
    Public SearchVHN As Object
    Public SearchPolH As Object
    Public SearchCleav As Object
    Public SearchForm As Object
    Public SearchAlt As Object
    Public SearchAss As Object
    Public SearchFeat As Object
    Public CurrMin As String
    Public Dbase2 As String
    Public OLE1Enabled As Boolean
    Public OLE2Enabled As Boolean
    Public Proj1 As String
    Public MinPict1 As String
    Public PapWidth3 As String
    Public PapHeight3 As String
    Public Cancel1 As Boolean
    Public Orient2 As Integer
    Public NumCopies As Integer
    Public PapSize3 As Integer
    Public PapSizeDesc As String
    Public LicenseCode1 As String


    ''' <summary>
    ''' Moves the drawing origin so that picture_bounds ends up centered inside margin_bounds; later
    ''' drawing in picture coordinates lands centered. Example: margins at left 50 with width 700
    ''' and a picture at left 0 with width 500 give dx = 50 - 0 + (700 - 500) / 2 = 150.
    ''' </summary>
    Sub CenterPictureInMargins( _
       ByVal gr As Graphics, _
       ByVal picture_bounds As RectangleF, _
       ByVal margin_bounds As RectangleF)

        ' Reset the transform.
        gr.ResetTransform()

        ' Translate to center the bounds in the Graphics object.
        Dim dx As Single = _
            margin_bounds.Left - picture_bounds.Left + _
            (margin_bounds.Width - picture_bounds.Width) / 2
        Dim dy As Single = _
            margin_bounds.Top - picture_bounds.Top + _
            (margin_bounds.Height - picture_bounds.Height) / 2


        gr.TranslateTransform(dx, dy)
    End Sub

    Sub SetupForPrint(ByVal currentText As RichTextBox, ByVal filename As String)
        ' printCounter is the index of the first character not yet written to the file.
        Dim printThis As String, lnBrk As Integer, charCount As Integer, printCounter As Integer = 0

        ' Opening the writer this way overwrites any existing file at that path.
        Dim objWriter As New System.IO.StreamWriter(filename)
        Const maxCount As Integer = 86
        charCount = maxCount

        Do While printCounter < currentText.Text.Length
            ' With no further break the text's end is taken as the break, so a long last
            ' paragraph is wrapped too, and the short-line branch then writes the rest and stops.
            lnBrk = currentText.Text.IndexOf(vbCrLf, printCounter)
            If lnBrk = -1 Then lnBrk = currentText.Text.Length
            ' Only a paragraph of 86 or more characters is broken into lines; shorter ones are
            ' written unchanged.
            If (lnBrk - printCounter) >= maxCount Then
                ' Cuts chunks while a whole 86-character window still fits before the break; the
                ' shorter tail is written after the loop.
                Do While (charCount + printCounter) <= lnBrk
                    ' Backs off from the 86th character to the last space in the window, so every
                    ' written chunk ends on a space. A window with no space is cut at the full
                    ' width.
                    Do Until (currentText.Text.Substring(printCounter + charCount - 1, 1) = " ")
                        charCount -= 1
                        If charCount = 0 Then charCount = maxCount : Exit Do
                    Loop
                    printThis = currentText.Text.Substring(printCounter, charCount)
                    objWriter.Write(printThis + vbCrLf)
                    ' The chunk holds its trailing space (or is a full-width cut), so the next start
                    ' moves on by its length.
                    ' Example: a last space at offset 79 gives an 80-character chunk, and the
                    ' next start moves 80 further on.
                    printCounter += charCount
                    charCount = maxCount
                Loop
                ' The tail is written without a line end of its own. Moving past only the CR
                ' leaves the LF as the first character of the next piece, so that piece supplies
                ' the line break.
                printThis = currentText.Text.Substring(printCounter, lnBrk - printCounter)
                objWriter.Write(printThis)
                printCounter = lnBrk + 1

            Else
                ' With no line break left, the rest of the text is written in one piece and the
                ' loop ends.
                If lnBrk = currentText.Text.Length Then
                    printThis = currentText.Text.Substring(printCounter, currentText.Text.Length - printCounter)
                    objWriter.Write(printThis)
                    Exit Do
                End If
                printThis = currentText.Text.Substring(printCounter, lnBrk - printCounter)
                printCounter = lnBrk + 1
                objWriter.Write(printThis)
            End If

        Loop
        objWriter.Close()
    End Sub

    ' Doubles single quotes so a search term stays inside its SQL string literal
    Private Function EscapeSql(ByVal value As Object) As String
        ' Concatenating with "" turns Nothing into an empty pattern. Example: O'Brien becomes
        ' O''Brien.
        Return Replace("" & value, "'", "''")
    End Function

    ''' <summary>
    ''' Every condition is joined with And, so a row must match all the patterns at once. A blank
    ''' search term is still compared against its column rather than skipped.
    ''' </summary>
    Public Sub Query1()

        '--- Search Query1

        Dim conn As New _
        System.Data.OleDb.OleDbConnection(
        "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\econmin.accdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim cmd As New System.Data.OleDb.OleDbCommand
        Dim SQL As New String("")

        'Open Connection
        cmd.CommandType = CommandType.Text
        cmd.Connection = conn
        ' Each term goes through EscapeSql, so a quote typed into a search field cannot close its
        ' string literal early.
        SQL = "SELECT * FROM [EconMin2]" &
        "Where [Ore] Like '" & EscapeSql(SearchComm) & "'" &
        "And [Uses] Like '" & EscapeSql(SearchUse) & "' And [Mineral Name] Like '" & EscapeSql(SearchMineral) & "'" &
        "And [Formula] Like '" & EscapeSql(SearchFormula) & "'" &
        "And [Crystal System] Like '" & EscapeSql(SearchSystem) & "'" &
        "And [Color] Like '" & EscapeSql(SearchColor) & "' And Opacity Like '" & EscapeSql(SearchOpacity) & "' And Lustre Like '" & EscapeSql(SearchLustre) & "'" &
       "And [Cleavages] Like '" & EscapeSql(SearchCleavage) & "'" &
       "And [Fracture] Like '" & EscapeSql(SearchFracture) & "'" &
        "And [Streak] Like '" & EscapeSql(SearchStreak) & "'" &
        "And [Habit] Like '" & EscapeSql(SearchHabit) & "'" &
        "And [Model] Like '" & EscapeSql(SearchModel) & "'" &
       "And [SGLow] Like '" & EscapeSql(SearchSGLow) & "'" &
       "And [SGHigh] Like '" & EscapeSql(SearchSGHigh) & "'" &
       "And [HardnessLow] Like '" & EscapeSql(SearchHLow) & "'" &
       "And [HardnessHigh] Like '" & EscapeSql(SearchHHigh) & "'" &
       "And [ID] Like '" & EscapeSql(SearchID) & "'" &
       "Order By [Mineral Name] ASC"

        cmd.CommandText = SQL

        dataad.SelectCommand = cmd

        'Open dataset and Fill DataGrid
        GetData(SQL)

        ' GetData has just bound the search result, so this count is the number of matching rows.
        If Minerals.BindingSource1.Count = 0 Then
            MsgBox("No Matches, Try Entering Different Search Terms", MsgBoxStyle.Information, "No Matches")

            Minerals.BindingSource1.EndEdit()
            Dim SQLAll As String

            'Setup Recordset
            SQLAll = "SELECT * FROM [EconMin2]" &
           "Order By [Mineral Name] ASC"

            cmd.CommandText = SQLAll


            ' Swaps in a new module-level adapter for the whole table; the fill below goes through
            ' the form's table adapter instead.
            dataad = New System.Data.OleDb.OleDbDataAdapter(SQLAll, conn)

            ' cmd now holds SQLAll, so giving it to the table adapter makes Fill load every row of
            ' EconMin2 in name order.
            Minerals.EconMin2TableAdapter.Adapter.SelectCommand = cmd

            Minerals.EconMin2TableAdapter.Fill(Minerals.EconminDataSet.EconMin2)

            Minerals.BindingSource1.DataSource = Minerals.EconminDataSet.EconMin2

            Minerals.Grid1.DataSource = Minerals.BindingSource1
            ' The label says Records for the full reload and Matches for a search result, so the
            ' user can tell which one the grid shows.
            Minerals.TextBox20.Text = Minerals.BindingSource1.Count & " Records"

        Else
            Minerals.TextBox20.Text = Minerals.BindingSource1.Count & " Matches"

        End If

        Minerals.Grid1.Column(3).Width = 300
        ' Hides every column from 1 up and left-aligns the cell in row 0 of each; column 3,
        ' re-shown below at width 300, is the only one left visible.
        For i As Integer = 1 To (Minerals.Grid1.Cols - 1)
            Minerals.Grid1.Column(i).Visible = False
            Minerals.Grid1.Cell(0, i).Alignment = FlexCell.AlignmentEnum.LeftMiddle

        Next i
        Minerals.Grid1.Column(3).Visible = True
        ' The BindingSource is bound to a DataTable, so its List is a DataView, and sorting that
        ' view orders the grid by mineral name whichever path ran.
        CType(Minerals.BindingSource1.List, DataView).Sort = "[Mineral Name]"

        Minerals.Grid1.Refresh()

        'Close connection
        cmd.Connection.Close()

    End Sub
    ''' <summary>
    ''' Works like Query1 but searches the Optical table with its own fields. It fills through
    ''' GetData2 and BindingSource2, shows Grid2 and TextBox21, and leaves only column 2 visible.
    ''' </summary>
    Public Sub Query2()

        '--- Search Query2

        Dim conn As New _
        System.Data.OleDb.OleDbConnection(
        "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\econmin.accdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim cmd As New System.Data.OleDb.OleDbCommand
        Dim SQL As New String("")

        'Open Connection
        cmd.CommandType = CommandType.Text
        cmd.Connection = conn
        ' Shares SearchComm, SearchMineral, SearchFormula, SearchColor, SearchModel and SearchID
        ' with Query1; the remaining fields are used only by this query.
        SQL = "SELECT * FROM [Optical]" &
        "Where [Ore] Like '" & EscapeSql(SearchComm) & "'" &
       "And [Mineral Name] Like '" & EscapeSql(SearchMineral) & "'" &
        "And [Formula] Like '" & EscapeSql(SearchFormula) & "'" &
        "And [Color] Like '" & EscapeSql(SearchColor) & "'" &
        "And [Pleochroism] Like '" & EscapeSql(SearchPleo) & "'" &
        "And [Anisotropy] Like '" & EscapeSql(SearchAnis) & "'" &
        "And[IR] Like '" & EscapeSql(SearchIR) & "'" &
        "And [RF546] Like '" & EscapeSql(SearchRf1) & "'" &
        "And [RF589] Like '" & EscapeSql(SearchRf2) & "'" &
        "And [ColorIndex] Like '" & EscapeSql(SearchColInd) & "'" &
        "And [VHN] Like '" & EscapeSql(SearchVHN) & "'" &
       "And [PolHardness] Like '" & EscapeSql(SearchPolH) & "'" &
       "And [Form] Like '" & EscapeSql(SearchForm) & "'" &
        "And [Cleavage] Like '" & EscapeSql(SearchCleav) & "'" &
        "And [Features] Like '" & EscapeSql(SearchFeat) & "'" &
        "And [Model] Like '" & EscapeSql(SearchModel) & "'" &
       "And [ID] Like '" & EscapeSql(SearchID) & "'" &
       "And [Alteration] Like '" & EscapeSql(SearchAlt) & "'" &
       "And [Assoc] Like '" & EscapeSql(SearchAss) & "'" &
      "Order By [Mineral Name] ASC"

        cmd.CommandText = SQL

        dataad3.SelectCommand = cmd

        'Open dataset and Fill DataGrid
        GetData2(SQL)

        If Minerals.BindingSource2.Count = 0 Then
            MsgBox("No Matches, Try Entering Different Search Terms", MsgBoxStyle.Information, "No Matches")

            Minerals.BindingSource2.EndEdit()
            Dim SQLAll As String

            'Setup Recordset
            SQLAll = "SELECT * FROM [Optical]" &
           "Order By [Mineral Name] ASC"

            cmd.CommandText = SQLAll


            dataad3 = New System.Data.OleDb.OleDbDataAdapter(SQLAll, conn)

            ' As in Query1, cmd now carries SQLAll, so this Fill reloads the entire Optical table.
            Minerals.OpticalTableAdapter.Adapter.SelectCommand = cmd

            Minerals.OpticalTableAdapter.Fill(Minerals.EconminDataSet.Optical)

            Minerals.BindingSource2.DataSource = Minerals.EconminDataSet.Optical

            Minerals.Grid2.DataSource = Minerals.BindingSource2
            Minerals.TextBox21.Text = Minerals.BindingSource2.Count & " Records"

        Else
            Minerals.TextBox21.Text = Minerals.BindingSource2.Count & " Matches"
        End If

        Minerals.Grid2.Column(2).Width = 300
        For i As Integer = 1 To (Minerals.Grid2.Cols - 1)
            Minerals.Grid2.Column(i).Visible = False
            Minerals.Grid2.Cell(0, i).Alignment = FlexCell.AlignmentEnum.LeftMiddle
        Next i
        Minerals.Grid2.Column(2).Visible = True
        CType(Minerals.BindingSource2.List, DataView).Sort = "[Mineral Name]"
        Minerals.Grid2.Refresh()

        'Close connection
        cmd.Connection.Close()


    End Sub

    ' Open dataset
    Public Sub GetData(ByVal selectCommand As String)

        ' Any failure jumps to the message below and ends the sub before BindingSource1 is
        ' rebound, so it keeps whatever it showed before.
        On Error GoTo Err_GetData

        Dim conn As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\econmin.accdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        Dim dataad As New OleDbDataAdapter
        dataad = New OleDbDataAdapter(selectCommand, conn)

        ' The builder derives insert, update and delete commands from the select; this sub only
        ' calls Fill.
        Dim commandBuilder As New OleDbCommandBuilder(dataad)

        Dim table As New DataTable()

        ' Setting the invariant culture fixes how the table compares and sorts strings, regardless
        ' of the user's regional settings.
        table.Locale = CultureInfo.InvariantCulture
        dataad.Fill(table)

        ' Binding a new DataTable replaces the previous result, so each call shows only the rows
        ' of its own select.
        Minerals.BindingSource1.DataSource = table

        ' Sets widths and mixed-case masks on columns 1 to 4 and sorts the view by mineral name;
        ' Query1 then hides the columns it does not want.
        With Minerals.Grid1

            .Column(1).Width = 200
            .Column(2).Width = 350
            .Column(3).Width = 100
            .Column(4).Width = 50

            CType(Minerals.BindingSource1.List, DataView).Sort = "[Mineral Name]"
            .Column(1).Mask = FlexCell.MaskEnum.TextMixedCase
            .Column(2).Mask = FlexCell.MaskEnum.TextMixedCase
            .Column(3).Mask = FlexCell.MaskEnum.TextMixedCase
            .Column(4).Mask = FlexCell.MaskEnum.TextMixedCase
            .Column(1).Width = 200
            .Column(2).Width = 350
            .Column(3).Width = 100
            .Column(4).Width = 50

            CType(Minerals.BindingSource1.List, DataView).Sort = "[Mineral Name]"
            .Column(1).Mask = FlexCell.MaskEnum.TextMixedCase
            .Column(2).Mask = FlexCell.MaskEnum.TextMixedCase
            .Column(3).Mask = FlexCell.MaskEnum.TextMixedCase
            .Column(4).Mask = FlexCell.MaskEnum.TextMixedCase
        End With
        Minerals.Grid1.Refresh()

        Exit Sub
Err_GetData:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error getting data")
    End Sub

    ''' <summary>
    ''' Loads the stored license, storing one built from LicenseCode1 when none can be loaded. It
    ''' then shows the evaluation dialog and ends the whole process when that dialog reports the
    ''' license as no longer usable.
    ''' </summary>
    Sub GetLicenseInfo()
        ' This is where you can place your Public Key string
        ' (this is used to validate the local license file)
        Dim publicKey As String = "<<public key>>"

        ' Create the CryptoLicense class
        Dim lic As CryptoLicense = New CryptoLicense("<<license code>>", publicKey)
        Dim serialnum As String
        ' Find your Local Machine Code
        Dim lmc As CryptoLicense = New CryptoLicense()
        ' A separate license object, created without a code, supplies the machine code; it appears
        ' in the expiry message so the user can quote it.
        serialnum = lmc.GetLocalMachineCodeAsString()

        ' Set the StorageMode
        lic.StorageMode = CType(2, LicenseStorageMode)

        ' LicenseCode1 must be set before this call, since its value is what gets saved when no
        ' license loads.
        If lic.Load() = False Then
            lic.LicenseCode = LicenseCode1
            lic.Save()   ' Stores the license on the local machine             
        End If

        ' The first time this program runs on the user's PC, the license does not exist.
        ' This call handles that situation.
        If lic.ShowEvaluationInfoDialog("Geolbases 2.0", "http://www.mineralsoft.example/order.htm") = False Then
            ' Shutdown the app
            Dim tmp As String
            ' The message includes serialnum, the code identifying this machine, for the user to
            ' send on when buying a key.
            tmp = "Your evaluation has expired, Purchase a License Key and Email Serial Number: (" & serialnum & ") to support@mineralsoft.example to get your purchased license key"
            Expired1.TextBox1.Text = tmp
            Expired1.ShowDialog()

            ' Application.Exit asks the forms to close, and End then stops the process at once, so
            ' no code after this point runs.
            Application.Exit()
            End

        End If


        If lic.IsEvaluationLicense() = True Then
            ' Display for evaluation
        Else
            ' Still under evaluation license or valid license

        End If

        ' Reached only when the license check passed; the license object is released once the
        ' check is done.
        lic.Dispose()
    End Sub

    ' Open dataset
    Public Sub GetData2(ByVal selectCommand As String)

        ' On failure the message is shown and BindingSource2 keeps its previous data, so Query2's
        ' count still reflects the earlier rows.
        On Error GoTo Err_GetData

        Dim conn As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\econmin.accdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        Dim dataad As New OleDbDataAdapter
        dataad = New OleDbDataAdapter(selectCommand, conn)

        Dim commandBuilder As New OleDbCommandBuilder(dataad)

        Dim table As New DataTable()

        table.Locale = CultureInfo.InvariantCulture
        dataad.Fill(table)

        Minerals.BindingSource2.DataSource = table


        Exit Sub
Err_GetData:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error getting data")
    End Sub

End Module
