''' <summary>Runs a built part as a user starts it (README), as a child process on the
''' test's X display, and works its windows with xdotool's mouse and keys and xclip.</summary>
Friend Module StartSupport

    Function StartPart(ByVal part As String, ByVal exe As String) As Process
        Dim info As New ProcessStartInfo("mono", exe & ".exe") With {.WorkingDirectory = PartFolder(part), .UseShellExecute = False}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("MONO_HELP_VIEWER") = "xdg-open"
        Return Process.Start(info)
    End Function

    ''' <summary>Runs a tool and returns what it printed; one that hangs is stopped.</summary>
    Function Run(ByVal tool As String, ByVal args As String) As String
        Dim info As New ProcessStartInfo(tool, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim output As Threading.Tasks.Task(Of String) = p.StandardOutput.ReadToEndAsync()
            If Not p.WaitForExit(20000) Then p.Kill()
            Return output.Result.Trim()
        End Using
    End Function

    ''' <summary>The visible window whose title is exactly this, waited for; "" if
    ''' none came.</summary>
    Function WaitForWindow(ByVal title As String, Optional ByVal seconds As Integer = 60) As String
        Dim until As Date = Now.AddSeconds(seconds)
        Do
            Dim found As String = FindWindow(title)
            If found <> "" Then Return found
            Threading.Thread.Sleep(250)
        Loop While Now < until
        Return ""
    End Function

    Function FindWindow(ByVal title As String) As String
        Return Run("xdotool", "search --onlyvisible --name ""^" & title & "$""").Split(ControlChars.Lf)(0).Trim()
    End Function

    ''' <summary>Clicks at a point of the window (its own coordinates).</summary>
    Sub ClickAt(ByVal window As String, ByVal x As Integer, ByVal y As Integer)
        Run("xdotool", "mousemove --window " & window & " " & x & " " & y & " click 1")
        Threading.Thread.Sleep(500)
    End Sub

    ''' <summary>001, 002, 004 and 005 without a licence: Expired1 shows this machine's code,
    ''' OK ends the program, and the main window never opens.</summary>
    Sub AssertStartEndsAtExpired(ByVal part As String, ByVal exe As String, ByVal mainTitle As String)
        Using p As Process = StartPart(part, exe)
            Try
                Dim expired As String = WaitForWindow("Evaluation Expired")
                Assert.NotEqual("", expired)
                ' Click into the message, select all of it and copy it.
                ClickAt(expired, 100, 50)
                Run("xdotool", "key ctrl+Home ctrl+shift+End ctrl+c")
                Threading.Thread.Sleep(500)
                Dim code As String = New LogicNP.CryptoLicensing.CryptoLicense().GetLocalMachineCodeAsString()
                Assert.Contains("Serial Number: (" & code & ")", Run("xclip", "-o -selection clipboard"))
                Assert.Equal("", FindWindow(mainTitle))
                Run("xdotool", "key Return")
                Assert.True(p.WaitForExit(30000), "the program goes on after Expired1")
                Assert.Equal(0, p.ExitCode)
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub

End Module
