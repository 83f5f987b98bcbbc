Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Data.OleDb

Imports System.IO
Imports LogicNP.CryptoLicensing
Module Module1

    ''' <summary>
    ''' These are replaced by new adapters when a search finds nothing.
    ''' </summary>
    Public dataad As New OleDb.OleDbDataAdapter
    Public dataad3 As New OleDb.OleDbDataAdapter
    Public TexttoPrint, NameText, GroupText, FamilyText, TextureText As String
    Public StructureText, CompText, OccurText, DescText As String
    Public FindFirst, FindAll As Integer
    Public DBPath As Object
    Public TextRockname As String
    Public TextGroup As String
    Public TextFamily As String
    Public TextStructure As String
    Public TextTexture As String
    Public TextMin1 As String
    Public TextMin2 As String
    Public TextMin3 As String
    Public TextOccur As String
    Public TextComments As String
    ''' <summary>
    ''' These Search* strings are the shared inputs to Query1, Query2 and Update1. For a search
    ''' each one is a Like pattern; Update1 writes them as typed.
    ''' </summary>
    Public SearchOre As String
    Public SearchUse As String
    Public SearchMineral As String
    Public SearchFormula As String
    Public SearchSystem As String
    Public SearchColor As String
    Public SearchOpacity As String
    Public SearchLustre As String
    Public SearchStreak As String
    Public SearchSGLow As String
    Public SearchSGHigh As String
    Public SearchCleavage As String
    Public SearchDirection As String
    Public SearchFracture As String
    Public SearchHabit As String
    Public SearchOther As String
    Public SearchModel As String
    Public SearchHHigh As String
    Public SearchHLow As String
    Public SearchComments As String
    Public SearchGroup As String
    ''' <summary>
    ''' This is a Like pattern that picks the rows Update1 overwrites.
    ''' </summary>
    Public UpdateMineral As String
    Public SearchAlt As String
    Public SearchOccurr As String
    Public SearchFeatures As String
    Public SearchBire As String
    Public SearchOrien As String
    Public SearchPleo As String
    Public SearchTwinn As String
    Public SearchForm As String
    Public SearchSign As String
    Public SearchExtinc As String
    Public SearchCleav As String
    Public SearchRelief As String
    Public Searchn1 As String
    Public Searchn2 As String
    Public Searchn3 As String
    Public Search2V As String
    Public Helpfile As String
    Public SearchID As String
    Public LoadIMage1, LoadImage2, LoadImage3, LoadImage4 As Boolean
    Public MinPict1 As String
    Public PapWidth3 As String
    Public PapHeight3 As String
    Public Cancel1 As Boolean
    Public Orient2 As Integer
    Public NumCopies As Integer
    Public PapSize3 As Integer
    Public PapSizeDesc As String
    ''' <summary>
    ''' This is only read when the registry has no stored licence.
    ''' </summary>
    Public LicenseCode1 As String

    Public Sub CenterPictureInMargins( _
     ByVal gr As Graphics, _
     ByVal picture_bounds As RectangleF, _
     ByVal margin_bounds As RectangleF)
        ' Reset the transformation matrix.
        gr.ResetTransform()

        ' Translate so the picture is centered within the margins.
        Dim dx As Single
        Dim dy As Single
        ' For example, margin Left 100 and Width 650 with picture Left 0 and Width 450 give dx =
        ' 100 - 0 + (650 - 450) / 2 = 200.
        dx = margin_bounds.Left - picture_bounds.Left + _
         (margin_bounds.Width - picture_bounds.Width) / 2
        dy = margin_bounds.Top - picture_bounds.Top + _
         (margin_bounds.Height - picture_bounds.Height) / 2
        gr.TranslateTransform(dx, dy)
    End Sub

    Sub SetupForPrint(ByVal currentText As System.Windows.Forms.RichTextBox, ByVal filename As String)
        Dim startIndex As Int32 = 0
        Dim tStream As New StreamWriter(filename)
        Dim WantedLineSize As Integer = 86
        Dim actualLineSize As Integer = WantedLineSize
        Dim currentLineSize As Integer

        'This routine averages text lines to around the specified length

        While (startIndex < currentText.Text.Length)
            ' This holds the absolute index of the next CRLF, not a length. When none is left, the
            ' text's end stands for it, so a long last paragraph is wrapped too.
            currentLineSize = currentText.Text.IndexOf(vbCrLf, startIndex)
            If currentLineSize = -1 Then currentLineSize = currentText.Text.Length

            ' When the rest of this line is under 86 characters, it is written unchanged and not
            ' wrapped. This happens at the ends of paragraphs and for the final text.
            If ((currentLineSize - startIndex) < WantedLineSize) Then
                'Don't pad out every line - for lines with less chars than WantedLineSize just write the line!
                'This can occur at the end of paragraphs
                Dim aLine As String

                If (currentLineSize = currentText.Text.Length) Then
                    'read remainder of text
                    aLine = currentText.Text.Substring(startIndex, currentText.Text.Length - startIndex)
                    tStream.Write(aLine)
                    Exit While
                Else
                    'read remainder of line
                    aLine = currentText.Text.Substring(startIndex, currentLineSize - startIndex)
                    ' The +1 steps past the CR only. The LF that follows stays at the start of the
                    ' next piece and supplies that line's break when it is written.
                    startIndex = currentLineSize + 1
                    tStream.Write(aLine)
                Continue While
                End If
            End If

            ' Full 86-character windows are cut while a whole window still ends at or before the
            ' CRLF or the text's end. Whatever is shorter is written by the code after this loop.
            While ((actualLineSize + startIndex) <= currentLineSize)

                ' The width shrinks until the window ends on a space, so the space is kept as the
                ' last character of the written line. For example, with a space at offset 79, an
                ' 80-character line is written. A window without a space is cut at the full width.
                While (currentText.Text.Substring(startIndex + actualLineSize - 1, 1) <> " ")
                    ' decrease the actualLineSize Until at the end of a word
                    actualLineSize -= 1
                    If actualLineSize = 0 Then actualLineSize = WantedLineSize : Exit While
                End While

                Dim aLine As String = currentText.Text.Substring(startIndex, actualLineSize)
                tStream.Write(aLine & vbCrLf)

                ' The trailing space (or the full-width cut) is already part of the written line,
                ' so the next line starts right after it. For example, 0 becomes 80.
                startIndex += actualLineSize

                ' Each new window starts again at the full width.
                actualLineSize = WantedLineSize 'reset the actualLineSize
            End While

            ' This is the tail of the line, shorter than a full window. It gets no added break
            ' because its own CR/LF follows, or the text ends.
            Dim bLine As String = currentText.Text.Substring(startIndex, currentLineSize - startIndex)
            tStream.Write(bLine)
            startIndex = currentLineSize + 1
        End While
        tStream.Close()

    End Sub

    Public Sub GetLicenseInfo()
        Dim PublicKey As String
        Dim HardwareID As String
        PublicKey = "<<public key>>"
        Dim CryptoLicense As New CryptoLicense("<<license code>>", PublicKey)
        ' The machine code comes from a separate CryptoLicense instance. It is shown to the user
        ' for ordering a key.
        HardwareID = (New CryptoLicense()).GetLocalMachineCodeAsString()
        'Setup my license
        CryptoLicense.StorageMode = LicenseStorageMode.ToRegistry
        ' LicenseCode1 is used and saved only when the registry holds no licence yet.
        If CryptoLicense.Load() = False Then
            CryptoLicense.LicenseCode = LicenseCode1
            CryptoLicense.Save()
        End If
        ' If we have an evaluation license, then let the user know how much longer they have in the standard evaluation dialog
        If CryptoLicense.ShowEvaluationInfoDialog("Geolbases 2.0", "http://www.vendor.example/order.htm") = False Then
            Expired1.TextBox1.Text = "Your evaluation has expired, Purchase a License Key and Email Serial Number: (" + HardwareID + ") to support@vendor.example to get your purchased license key"
            Expired1.ShowDialog()
            Application.Exit()
            End
        Else
            CryptoLicense.IsEvaluationLicense()
        End If

        CryptoLicense.Dispose()
    End Sub

    Private Function SqlText(ByVal value As String) As String
        ' Each single quote is doubled so the value stays inside its '...' literal. For example,
        ' it's becomes it''s. A Nothing value comes back as Nothing and concatenates as '', so
        ' Like '' only matches empty text.
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' This searches RFMinerals using the Search* patterns. Every field is matched with Like, so
    ''' callers must pass a wildcard pattern for any field they do not want to restrict.
    ''' </summary>
    Public Sub Query1()
        Dim Connection As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\rfminerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>")
        Dim MyCommand As New OleDb.OleDbCommand

        Dim strQuery As New String("")

        MyCommand.CommandType = CommandType.Text
        MyCommand.Connection = Connection
        'Found Set
        strQuery = "SELECT * FROM [RFMinerals]" & "Where [Mineral Name] Like '" & SqlText(SearchMineral) & "'And [Formula] Like '" & SqlText(SearchFormula) & "'And [Crystal System] Like '" & SqlText(SearchSystem) & "'And [MinGroup] Like '" & SqlText(SearchGroup) & "'And [Color] Like '" & SqlText(SearchColor) & "' And Opacity Like '" & SqlText(SearchOpacity) & "' And Lustre Like '" & SqlText(SearchLustre) & "'And [Cleavages] Like '" & SqlText(SearchCleavage) & "'And [Fracture] Like '" & SqlText(SearchFracture) & "'And [Streak] Like '" & SqlText(SearchStreak) & "'And [Habit] Like '" & SqlText(SearchHabit) & "'And [Other] Like '" & SqlText(SearchOther) & "'And [Comments] Like '" & SqlText(SearchComments) & "'And [SGLow] Like '" & SqlText(SearchSGLow) & "'And [SGHigh] Like '" & SqlText(SearchSGHigh) & "'And [HardnessLow] Like '" & SqlText(SearchHLow) & "'And [HardnessHigh] Like '" & SqlText(SearchHHigh) & "'And [ID] Like '" & SqlText(SearchID) & "'Order By [Mineral Name] ASC"

        MyCommand.CommandText = strQuery
        dataad.SelectCommand = MyCommand

        ' A failing GetData shows its error and leaves the old list bound. That list is no search
        ' result, so the search stops here.
        Dim oldSource As Object = Minerals.BindingSource1.DataSource
        GetData(strQuery)
        If Minerals.BindingSource1.DataSource Is oldSource Then Exit Sub

        ' With no matches, the grid falls back to the whole table through the typed table adapter,
        ' and the count reads "Records" instead of "Matches".
        If Minerals.BindingSource1.Count = 0 Then
            MsgBox("No Matches, Try Entering Different Search Terms", MsgBoxStyle.Information, "No Matches")
            Minerals.BindingSource1.EndEdit()
            strQuery = "SELECT * FROM [RFMinerals]" & "Order By [Mineral Name] ASC"

            MyCommand.CommandText = strQuery
            dataad = New OleDb.OleDbDataAdapter(strQuery, Connection)
            Minerals.RFMineralsTableAdapter1.Adapter.SelectCommand = MyCommand

            Minerals.RFMineralsTableAdapter1.Fill(Minerals.RfmineralsDataSet1.RFMinerals)

            Minerals.BindingSource1.DataSource = Minerals.RfmineralsDataSet1.RFMinerals
            Minerals.Grid1.DataSource = Minerals.BindingSource1
            Minerals.TextBox20.Text = Minerals.BindingSource1.Count & " Records"
        Else

            Minerals.TextBox20.Text = Minerals.BindingSource1.Count & " Matches"


        End If
        Minerals.Grid1.Column(1).Width = 300
        Dim i As Integer

        ' Column 0 is the row-number column. Columns from 1 on are all hidden and then only column 1
        ' is shown, so the grid lists names only.
        For i = 1 To Minerals.Grid1.Cols - 1
            Minerals.Grid1.Column(i).Visible = False
            Minerals.Grid1.Cell(0, i).Alignment = FlexCell.AlignmentEnum.LeftMiddle
        Next i
        Minerals.Grid1.Column(1).Visible = True

        CType(Minerals.BindingSource1.List, DataView).Sort = "[Mineral Name]"
        Minerals.Grid1.Refresh()

        MyCommand.Connection.Close()
    End Sub
    Public Sub Update1()
        Dim Connection As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\rfminerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>")
        Dim MyCommand As New OleDb.OleDbCommand

        Dim strQuery As New String("")

        MyCommand.CommandType = CommandType.Text
        MyCommand.Connection = Connection
        'Found Set
        strQuery = "UPDATE [RFMinerals]" & "SET [Mineral Name] = '" & SqlText(SearchMineral) & "', [Formula] = '" & SqlText(SearchFormula) & "', [Crystal System] = '" & SqlText(SearchSystem) & "'," & "[MinGroup] = '" & SqlText(SearchGroup) & "', [Color] = '" & SqlText(SearchColor) & "', [Opacity] = '" & SqlText(SearchOpacity) & "', [Lustre] = '" & SqlText(SearchLustre) & "'," & "[Cleavages] = '" & SqlText(SearchCleavage) & "', [Fracture] = '" & SqlText(SearchFracture) & "', [Streak] = '" & SqlText(SearchStreak) & "'," & "[Habit] = '" & SqlText(SearchHabit) & "', [Other] = '" & SqlText(SearchOther) & "', [Comments] = '" & SqlText(SearchComments) & "'," & "[SGLow] = '" & SqlText(SearchSGLow) & "', [SGHigh] = '" & SqlText(SearchSGHigh) & "'," & "[HardnessLow] = '" & SqlText(SearchHLow) & "', [HardnessHigh] = '" & SqlText(SearchHHigh) & "'," & "[ID] = '" & SqlText(SearchID) & "'" & "Where [Mineral Name] Like '" & SqlText(UpdateMineral) & "'"

        MyCommand.CommandText = strQuery
        ' The UPDATE runs here on its own open and close of the connection, before the grid is
        ' reloaded.
        MyCommand.Connection.Open()
        Try
            MyCommand.ExecuteNonQuery()
        Finally
            MyCommand.Connection.Close()
        End Try

        dataad.SelectCommand = MyCommand


        ' After the update the grid always shows the full table, so the count reads "Records".
        strQuery = "SELECT * FROM [RFMinerals]" & "Order By [Mineral Name] ASC"
        MyCommand.CommandText = strQuery
        dataad = New OleDb.OleDbDataAdapter(strQuery, Connection)
        Minerals.RFMineralsTableAdapter1.Adapter.SelectCommand = MyCommand

        Minerals.RFMineralsTableAdapter1.Fill(Minerals.RfmineralsDataSet1.RFMinerals)

        Minerals.BindingSource1.DataSource = Minerals.RfmineralsDataSet1.RFMinerals
        Minerals.Grid1.DataSource = Minerals.BindingSource1
        Minerals.TextBox20.Text = Minerals.BindingSource1.Count & " Records"
        Minerals.Grid1.Column(1).Width = 300

        Dim i As Integer

        For i = 1 To Minerals.Grid1.Cols - 1
            Minerals.Grid1.Column(i).Visible = False
            Minerals.Grid1.Cell(0, i).Alignment = FlexCell.AlignmentEnum.LeftMiddle

        Next i
        Minerals.Grid1.Column(1).Visible = True
        CType(Minerals.BindingSource1.List, DataView).Sort = "[Mineral Name]"
        Minerals.Grid1.Refresh()
        Minerals.TextBox20.Text = Minerals.BindingSource1.Count & " Records"
        Minerals.Grid1.Refresh()

    End Sub

    ''' <summary>
    ''' This is the same search and fallback as Query1, but against the Optical table, with
    ''' BindingSource2, Grid2 and TextBox21.
    ''' </summary>
    Public Sub Query2()
        Dim Connection As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\rfminerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>")
        Dim MyCommand As New OleDb.OleDbCommand

        Dim strQuery As New String("")

        MyCommand.CommandType = CommandType.Text
        MyCommand.Connection = Connection
        'Found Set
        strQuery = "SELECT * FROM [Optical]" & "Where [Mineral Name] Like '" & SqlText(SearchMineral) & "'And [Formula] Like '" & SqlText(SearchFormula) & "'And [Crystal System] Like '" & SqlText(SearchSystem) & "'And [MinGroup] Like '" & SqlText(SearchGroup) & "'And [Color] Like '" & SqlText(SearchColor) & "'And [Form] Like '" & SqlText(SearchForm) & "'And [Relief] Like '" & SqlText(SearchRelief) & "'And [Birefringence] Like '" & SqlText(SearchBire) & "'And [OpticalSign] Like '" & SqlText(SearchSign) & "'And [Orientation] Like '" & SqlText(SearchOrien) & "'And [Twinning] Like '" & SqlText(SearchTwinn) & "'And [Pleochroism] Like '" & SqlText(SearchPleo) & "'And [Cleavage] Like '" & SqlText(SearchCleav) & "'And [Extinction] Like '" & SqlText(SearchExtinc) & "'And [Alteration] Like '" & SqlText(SearchAlt) & "'And [Features] Like '" & SqlText(SearchFeatures) & "'And [Occurrence] Like '" & SqlText(SearchOccurr) & "'And [Nalpha] Like '" & SqlText(Searchn1) & "'And [Nbeta] Like '" & SqlText(Searchn2) & "'And [Ngamma] Like '" & SqlText(Searchn3) & "'And [2V] Like '" & SqlText(Search2V) & "'And [ID] Like '" & SqlText(SearchID) & "'Order By [Mineral Name] ASC"

        MyCommand.CommandText = strQuery
        dataad3.SelectCommand = MyCommand

        ' A failing GetData2 shows its error and leaves the old list bound. That list is no search
        ' result, so the search stops here.
        Dim oldSource As Object = Minerals.BindingSource2.DataSource
        GetData2(strQuery)
        If Minerals.BindingSource2.DataSource Is oldSource Then Exit Sub

        If Minerals.BindingSource2.Count = 0 Then
            MsgBox("No Matches, Try Entering Different Search Terms", MsgBoxStyle.Information, "No Matches")
            Minerals.BindingSource2.EndEdit()
            strQuery = "SELECT * FROM [Optical]" & "Order By [Mineral Name] ASC"

            MyCommand.CommandText = strQuery
            dataad3 = New OleDb.OleDbDataAdapter(strQuery, Connection)
            Minerals.OpticalTableAdapter.Adapter.SelectCommand = MyCommand

            Minerals.OpticalTableAdapter.Fill(Minerals.RfmineralsDataSet1.Optical)

            Minerals.BindingSource2.DataSource = Minerals.RfmineralsDataSet1.Optical
            Minerals.Grid2.DataSource = Minerals.BindingSource2
            Minerals.TextBox21.Text = Minerals.BindingSource2.Count & " Records"
        Else
            Minerals.TextBox21.Text = Minerals.BindingSource2.Count & " Matches"
        End If
        Minerals.Grid2.Column(1).Width = 300
        Dim i As Integer

        For i = 1 To Minerals.Grid2.Cols - 1
            Minerals.Grid2.Column(i).Visible = False
            Minerals.Grid2.Cell(0, i).Alignment = FlexCell.AlignmentEnum.LeftMiddle
        Next i
        Minerals.Grid2.Column(1).Visible = True

        CType(Minerals.BindingSource2.List, DataView).Sort = "[Mineral Name]"
        Minerals.Grid2.Refresh()

        MyCommand.Connection.Close()
    End Sub
    ''' <summary>
    ''' This fills a new DataTable from selectCommand and binds it to BindingSource1. On any error,
    ''' a message is shown and BindingSource1 keeps its previous data source.
    ''' </summary>
    Sub GetData(ByVal selectCommand As String)
        ' Specify a connection string.
        On Error GoTo GetDataError
        Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\rfminerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>"

        ' Create a new data adapter based on the specified query.
        Dim dataadapter1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter
        dataadapter1 = New OleDb.OleDbDataAdapter(selectCommand, connectionString)

        ' Create a command builder to generate SQL update, insert, and
        ' delete commands based on selectCommand. These are used to
        ' update the database.
        Dim commandBuilder As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(dataadapter1)

        ' Populate a new data table and bind it to the BindingSource.
        Dim table As New DataTable
        ' The invariant culture fixes how the table compares and sorts text, whatever the
        ' machine's regional settings.
        table.Locale = Globalization.CultureInfo.InvariantCulture
        dataadapter1.Fill(table)
        Minerals.BindingSource1.DataSource = table

        CType(Minerals.BindingSource1.List, DataView).Sort = "[Mineral Name]"


        Minerals.Grid1.Refresh()
        Exit Sub

GetDataError:

        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error getting data")
    End Sub
    ''' <summary>
    ''' This is the same as GetData, but it binds to BindingSource2 and refreshes Grid2.
    ''' </summary>
    Sub GetData2(ByVal selectCommand As String)
        ' Specify a connection string.
        On Error GoTo GetDataError
        Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\rfminerals.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>"

        ' Create a new data adapter based on the specified query.
        Dim dataadapter1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter
        dataadapter1 = New OleDb.OleDbDataAdapter(selectCommand, connectionString)

        ' Create a command builder to generate SQL update, insert, and
        ' delete commands based on selectCommand. These are used to
        ' update the database.
        Dim commandBuilder As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(dataadapter1)

        ' Populate a new data table and bind it to the BindingSource.
        Dim table As New DataTable
        table.Locale = Globalization.CultureInfo.InvariantCulture
        dataadapter1.Fill(table)
        Minerals.BindingSource2.DataSource = table

        CType(Minerals.BindingSource2.List, DataView).Sort = "[Mineral Name]"


        Minerals.Grid2.Refresh()
        Exit Sub

GetDataError:

        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error getting data")
    End Sub

End Module
