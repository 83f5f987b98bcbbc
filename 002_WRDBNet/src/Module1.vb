' Holds the shared state and helper routines for a rock-description database application: public
' fields carry search terms, record text and page-setup choices between forms, and the routines
' act on them. Query1 turns the Search fields into a LIKE query against the Igneous Rocks table
' and hands the SQL to GetData, which fills and binds a table on the Rocks form. When nothing
' matches, Query1 falls back to the full table. GetLicenseInfo runs the CryptoLicensing check at
' startup and needs LicenseCode1 set first. CenterPictureInMargins shifts a Graphics origin for
' printing, and SetupForPrint word-wraps RichTextBox text into a file.
Imports System
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Data
Imports System.IO.IsolatedStorage
Imports System.Linq
Imports System.Drawing.Drawing2D
Imports System.IO.FileStream
Imports System.Data.Sql

Imports System.Math
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Configuration
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports LogicNP.CryptoLicensing
Module Module1

    Public TexttoPrint As String
    Public NameText As String
    Public GroupText As String
    Public FamilyText As String
    Public TextureText As String
    Public StructureText As String
    Public CompText As String
    Public OccurText As String
    Public DescText As String
    Public IDText As String

    'Variable to tell sql query to pick one or all records
    Public FindFirst As Integer
    Public FindAll As Integer
    'Variable for data source for DB
    Public DBPath As String

    'Variables to gather the input from the Search Form
    Public SearchRockName As String
    ''' <summary>
    ''' Each Search value is placed inside a LIKE pattern in Query1 with its single quotes doubled,
    ''' so a term such as a'a becomes 'a''a' and stays one literal, while wildcard characters typed
    ''' into it still act as patterns.
    ''' </summary>
    Public SearchGroup As String
    Public SearchFamily As String
    Public SearchTexture As String
    Public SearchStructure As String
    Public SearchMin1 As String
    Public SearchMin2 As String
    Public SearchMin3 As String
    Public SearchOccur As String
    Public SearchComments As String
    Public SearchID As String

    'variable to store currmin text
    Public CurrMIn As String
    'Variable to store the name of database being used
    Public Dbase2 As String
    Public LoadImage1 As Boolean
    Public LoadImage2 As Boolean
    Public Proj1 As String
    Public MinPict1 As String
    'variables to store page setup info
    Public PapWidth3 As String
    Public PapHeight3 As String
    Public Cancel1 As Boolean
    Public Orient2 As Integer
    Public NumCopies As Integer
    Public PapSize3 As Integer
    Public PapSizeDesc As String

    ''' <summary>
    ''' Shared adapters; Query1 assigns its command to dataad and replaces dataad with a new adapter
    ''' when it falls back to the full table.
    ''' </summary>
    Public dataad As OleDbDataAdapter = New OleDbDataAdapter()
    Public dataad3 As OleDbDataAdapter = New OleDbDataAdapter()
    Public LicenseCode1 As String

    ''' <summary>
    ''' Centers by translation only, with no scaling: the shift moves the picture's left and top
    ''' edges onto the margin's, then adds half the leftover space. With margins at Left 100, Width
    ''' 600 and a picture at Left 0, Width 400, dx = 100 - 0 + 100 = 200, so the picture spans 200
    ''' to 600 with 100 left on each side. A picture wider than the margins gets a negative half and
    ''' overhangs both sides equally.
    ''' </summary>
    Public Sub CenterPictureInMargins(ByVal gr As Graphics, ByVal picture_bounds As RectangleF, ByVal margin_bounds As RectangleF)

        ' Reset the transformation matrix.
        gr.ResetTransform()

        ' Translate to center the picture in the margins.
        Dim dx As Single = margin_bounds.Left - picture_bounds.Left + (margin_bounds.Width - picture_bounds.Width) / 2
        Dim dy As Single = margin_bounds.Top - picture_bounds.Top + (margin_bounds.Height - picture_bounds.Height) / 2
        ' The reset above makes this translation absolute, so earlier transforms on gr are not
        ' added to it.
        gr.TranslateTransform(dx, dy)

    End Sub

    ''' <summary>
    ''' Runs the given SELECT against the Access database through a new adapter and fills a fresh
    ''' DataTable. That table becomes the data source of the Rocks form's BindingSource1, replacing
    ''' whatever was shown, and the view is then sorted by Rock Name and the grid redrawn. If the
    ''' fill fails, the error text is shown in a message box and the previous binding stays.
    ''' </summary>
    Public Sub GetData(ByVal selectCommand As String)
        Try
            Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\petrographic.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>"

            Dim da As OleDbDataAdapter = New OleDbDataAdapter()
            da = New OleDb.OleDbDataAdapter(selectCommand, connectionString)

            Dim cb As New OleDbCommandBuilder(da)
            Dim table As DataTable = New DataTable()
            ' Invariant culture keeps the table's sorting and string comparisons independent of
            ' the machine's regional settings.
            table.Locale = System.Globalization.CultureInfo.InvariantCulture

            da.Fill(table)


            ' Bind the table so it appears on the form
            Rocks.BindingSource1.DataSource = table
            CType(Rocks.BindingSource1.List, DataView).Sort = "[Rock Name]"
            Rocks.Grid1.Refresh()

        Catch ex As Exception
            MsgBox(ex.Message, , "Error getting data")
        End Try


    End Sub

    ''' <summary>
    ''' Builds the license from the embedded code and public key; a second CryptoLicense is used
    ''' only to read this machine's code for the expiry message. The license is kept in isolated
    ''' storage. When Load returns False, LicenseCode1 is assigned and saved, so LicenseCode1 must
    ''' be set before this call and later runs read the stored copy.
    ''' </summary>
    Public Sub GetLicenseInfo()


        Dim licenseCode As String
        Dim publicKey As String

        publicKey = "<<public key>>"
        licenseCode = "<<license code>>"

        Dim license As New LogicNP.CryptoLicensing.CryptoLicense(licenseCode, publicKey)


        Dim cl As New CryptoLicense()

        Dim Localss As String = cl.GetLocalMachineCodeAsString()

        license.StorageMode = LicenseStorageMode.IsolatedStorage  'Isolated

        If (license.Load() = False) Then

            license.LicenseCode = LicenseCode1

            license.Save()

        End If

        ' When the evaluation dialog returns False, the expired dialog shows the machine code,
        ' then Application.Exit and End stop the program, so the Dispose below is reached only
        ' while the license is still usable.
        If (license.ShowEvaluationInfoDialog("Geolbases 2.0", "http://www.rockdata.example/order.htm") = False) Then

            Expired1.TextBox1.Text = "Your evaluation has expired, Purchase a License Key and Email Serial Number: (" + Localss + ") to support@rockdata.example to get your purchased license key"
            Expired1.ShowDialog()
            Application.Exit()
            End


        End If


        If (license.IsEvaluationLicense = False) Then
        End If


        license.Dispose()

        Return

    End Sub

    'This sub is use by the show all button and registration and order form after dbase is created.
    Public Sub Query1()

        ' Every Search field is matched with LIKE and the clauses are joined by And, so a record
        ' must match all eleven patterns; the three mineral terms all test Composition, so each of
        ' them must appear in it.
        Dim thisConnection As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\petrographic.accdb;Persist Security Info=True;Jet OLEDB:Database Password=<<database password>>")

        'Setting OleDBCommand and SQL string variables
        Dim thisCommand As New OleDbCommand
        Dim strSQL As String = ""
        thisCommand.CommandType = CommandType.Text
        thisCommand.Connection = thisConnection
        strSQL = ("SELECT * FROM [Igneous Rocks]" + ("Where [Rock Name] Like '" _
                        + (Replace(SearchRockName, "'", "''") + ("'" _
                        + ("And [Rock Group] Like '" _
                        + (Replace(SearchGroup, "'", "''") + ("'" _
                        + ("And [Family] Like '" _
                        + (Replace(SearchFamily, "'", "''") + ("'" _
                        + ("And [Texture] Like '" _
                        + (Replace(SearchTexture, "'", "''") + ("'" _
                        + ("And [Structure] Like '" _
                        + (Replace(SearchStructure, "'", "''") + ("'" _
                        + ("And [Composition] Like '" _
                        + (Replace(SearchMin1, "'", "''") + ("'" _
                        + ("And [Composition] Like '" _
                        + (Replace(SearchMin2, "'", "''") + ("'" _
                        + ("And [Composition] Like '" _
                        + (Replace(SearchMin3, "'", "''") + ("'" _
                        + ("And [Occurrence] Like '" _
                        + (Replace(SearchOccur, "'", "''") + ("'" _
                        + ("And [Description] Like '" _
                        + (Replace(SearchComments, "'", "''") + ("'" _
                        + ("And [ID] Like '" _
                        + (Replace(SearchID, "'", "''") + ("'" _
                        + "Order By [Rock Name] ASC"))))))))))))))))))))))))))))))))))
        thisCommand.CommandText = strSQL
        dataad.SelectCommand = thisCommand

        GetData(strSQL)


        ' With zero matches, a message is shown and the Rocks form's typed table adapter is
        ' pointed at a plain SELECT of every row sorted by Rock Name. Its dataset table is then
        ' refilled and rebound, and the count label reads Records instead of Matches.
        If (Rocks.BindingSource1.Count = 0) Then
            MsgBox("No Matches, Try Entering Different Search Terms", MsgBoxStyle.Information, "No Matches")

            Rocks.BindingSource1.EndEdit()

            strSQL = ("SELECT * FROM [Igneous Rocks]" + "Order By [Rock Name] ASC")
            thisCommand.CommandText = strSQL
            dataad = New OleDbDataAdapter(strSQL, thisConnection)

            Rocks.Igneous_RocksTableAdapter.Adapter.SelectCommand = thisCommand

            Rocks.Igneous_RocksTableAdapter.Fill(Rocks.PetrographicDataSet.Igneous_Rocks)
            Rocks.BindingSource1.DataSource = Rocks.PetrographicDataSet.Igneous_Rocks
            Rocks.Grid1.DataSource = Rocks.BindingSource1


            Rocks.TextBox20.Text = Rocks.BindingSource1.Count & " Records"

        Else
            Rocks.TextBox20.Text = Rocks.BindingSource1.Count & " Matches"
        End If

        Rocks.Grid1.Column(1).Width = 300

        ' Every column from 1 on is hidden and its header centered, then column 1 is shown again
        ' at width 300, so the grid lists only that column.
        For z As Integer = 1 To Rocks.Grid1.Cols - 1
            Rocks.Grid1.Column(z).Visible = False
            Rocks.Grid1.Cell(0, z).Alignment = FlexCell.AlignmentEnum.CenterCenter
        Next z

        Rocks.Grid1.Column(1).Visible = True
        CType(Rocks.BindingSource1.List, DataView).Sort = "[Rock Name]"
        Rocks.Grid1.Refresh()
        thisCommand.Connection.Close()
        Rocks.Grid1.LeftCol = 1
    End Sub

    ''' <summary>
    ''' Writes the text to filename wrapped at 86 characters. Each CR/LF-delimited segment shorter
    ''' than that is written as it is with no terminator; pos then moves past only the CR, so the LF
    ''' starts the next segment. Longer segments are cut into pieces ending at their last space,
    ''' each followed by CrLf, until the rest fits.
    ''' </summary>
    Public Sub SetupForPrint(ByVal currentText As RichTextBox, ByVal filename As String)
        Dim pos As Integer
        Dim newline As Integer
        Dim nextnewline As Integer
        Dim line As String
        Dim [out] As System.IO.StreamWriter
        Dim splitat As Integer

        [out] = New System.IO.StreamWriter(filename)
        splitat = 86
        newline = splitat
        pos = 0
        Do While pos < currentText.Text.Length()
            ' With no further break, the end of the text acts as one, so the final segment is
            ' handled like any other.
            nextnewline = currentText.Text.IndexOf(vbCrLf, pos)
            If nextnewline = -1 Then nextnewline = currentText.Text.Length
            If nextnewline - pos < splitat Then
                If nextnewline = currentText.Text.Length Then
                    line = currentText.Text.Substring(pos, currentText.Text.Length() - pos)
                    [out].Write(line)
                    Exit Do
                End If
                line = currentText.Text.Substring(pos, nextnewline - pos)
                pos = nextnewline + 1
                [out].Write(line)
                Continue Do
            End If
            ' The line is cut at the last space, which stays at the end of the written line. A
            ' line with no space is cut at the full width.
            Do Until currentText.Text.Substring(pos + newline - 1, 1) = " "
                newline -= 1
                If newline = 0 Then newline = splitat : Exit Do
            Loop
            ' Example: for a 100-character segment whose 80th character is a space, newline drops
            ' from 86 to 80, the first 80 characters are written with CrLf and pos grows by 80.
            ' Since 86 more characters would pass the break, the remaining 20 are written by the
            ' block below.
            line = currentText.Text.Substring(pos, newline)
            [out].Write(line & vbCrLf)
            pos += newline
            newline = splitat
            ' Once the rest of the segment fits in one width, it is written without a terminator
            ' and pos skips past the CR; otherwise the loop cuts the next piece from the same
            ' segment.
            If newline + pos > nextnewline Then
                line = currentText.Text.Substring(pos, nextnewline - pos)
                [out].Write(line)
                pos = nextnewline + 1
            End If
        Loop
        [out].Close()
    End Sub

End Module
