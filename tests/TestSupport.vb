Imports System.Reflection
Imports Mono.Data.Sqlite

' Windows Forms under Mono wants one thread at a time: the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What the part tests share: the built parts' folders, a fresh copy of a part's
''' database, and the closing of modal boxes that a job opens.</summary>
Friend Module TestSupport

    ''' <summary>The output folder of a built part, e.g. PartFolder("002_WRDBNet").</summary>
    Function PartFolder(ByVal part As String) As String
        Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", part, "src", "bin", "Debug"))
    End Function

    ''' <summary>Copies the part's database into a new folder and makes that folder the
    ''' DataDirectory the part's connection strings name; returns the copy's path.</summary>
    Function UseCopyOf(ByVal part As String, ByVal db As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "suitetests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim copy As String = Path.Combine(folder, db & ".accdb")
        File.Copy(Path.Combine(PartFolder(part), db & ".accdb"), copy)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return copy
    End Function

    ''' <summary>Runs a job; every modal window it opens (message boxes, dialogs) is closed
    ''' from a timer, or answered OK when accept is set. Returns what each box said: its
    ''' message, or else its title.</summary>
    Function CloseBoxesDuring(ByVal job As Action, Optional ByVal accept As Boolean = False) As List(Of String)
        Dim said As New List(Of String)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal Then
                                           Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                           said.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                                           If accept Then f.DialogResult = DialogResult.OK Else f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            job()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return said
    End Function

    ''' <summary>The text of the first PDF that the printer stand-in writes to ~/PDF during a
    ''' job, or with listImages the list of its images, waited for; "" when none comes.</summary>
    Function PrintedDuring(ByVal job As Action, Optional ByVal listImages As Boolean = False) As String
        Dim folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Directory.CreateDirectory(folder)
        Dim before As New HashSet(Of String)(Directory.GetFiles(folder))
        job()
        Dim until As Date = Now.AddSeconds(60)
        Do
            Dim printed As String = Directory.GetFiles(folder, "*.pdf").FirstOrDefault(Function(f) Not before.Contains(f))
            If printed IsNot Nothing Then
                Threading.Thread.Sleep(1000)
                If listImages Then Return StartSupport.Run("pdfimages", "-list """ & printed & """")
                Return StartSupport.Run("pdftotext", """" & printed & """ -")
            End If
            Threading.Thread.Sleep(250)
        Loop While Now < until
        Return ""
    End Function

    ''' <summary>The first value a query answers on a database copy (values bound to @p0,
    ''' @p1, ...); "" when it answers none.</summary>
    Function Stored(ByVal db As String, ByVal sql As String, ByVal ParamArray values() As Object) As String
        Using c As New SqliteConnection("Data Source=" & db), read As New SqliteCommand(sql, c)
            For i As Integer = 0 To values.Length - 1
                read.Parameters.AddWithValue("@p" & i, values(i))
            Next
            c.Open()
            Return Convert.ToString(read.ExecuteScalar())
        End Using
    End Function

    ''' <summary>Types text into the grid's cell (row, col) and leaves the cell, as a user edits it.</summary>
    Sub Edit(ByVal grid As FlexCell.Grid, ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        Dim view As DataGridView = CType(grid.Controls(0), DataGridView)
        view.CurrentCell = view.Rows(row - 1).Cells(col - 1)
        view.BeginEdit(True)
        view.EditingControl.Text = text
        view.EndEdit()
    End Sub

    ''' <summary>The lines that a part's SetupForPrint writes to its file for this text.</summary>
    Function WrappedLines(ByVal setupForPrint As Action(Of RichTextBox, String), ByVal text As String) As String()
        Using box As New RichTextBox With {.Text = text}
            Dim file As String = Path.GetTempFileName()
            setupForPrint(box, file)
            Return IO.File.ReadAllText(file).Split({vbCrLf, vbLf}, StringSplitOptions.None)
        End Using
    End Function

    ''' <summary>Lets pending window messages run.</summary>
    Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

End Module
