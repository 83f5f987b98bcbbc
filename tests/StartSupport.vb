''' <summary>Runs a built part as a user starts it (README), as a child process on the
''' test's X display, and works its windows with xdotool and xclip.</summary>
Friend Module StartSupport

    Function StartPart(ByVal part As String, ByVal exe As String) As Process
        Dim info As New ProcessStartInfo("mono", exe & ".exe") With {.WorkingDirectory = PartFolder(part), .UseShellExecute = False}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("MONO_HELP_VIEWER") = "xdg-open"
        Return Process.Start(info)
    End Function

    Function Run(ByVal tool As String, ByVal args As String) As String
        Dim info As New ProcessStartInfo(tool, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ''' <summary>The X window whose title is exactly this, waited for; "" if none came.</summary>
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

    ''' <summary>Tabs into the window's text box and copies what it shows.</summary>
    Function CopyText(ByVal window As String) As String
        Run("xdotool", "windowfocus --sync " & window)
        Run("xdotool", "key --window " & window & " Tab ctrl+c")
        Threading.Thread.Sleep(500)
        Return Run("xclip", "-o -selection clipboard")
    End Function

    Sub PressEnter(ByVal window As String)
        Run("xdotool", "windowfocus --sync " & window)
        Run("xdotool", "key --window " & window & " Return")
    End Sub

    ''' <summary>001, 002, 004 and 005 without a licence: Expired1 shows this machine's code,
    ''' OK ends the program, and the main window never opens.</summary>
    Sub AssertStartEndsAtExpired(ByVal part As String, ByVal exe As String, ByVal mainTitle As String)
        Using p As Process = StartPart(part, exe)
            Dim expired As String = WaitForWindow("Evaluation Expired")
            Assert.NotEqual("", expired)
            Dim code As String = New LogicNP.CryptoLicensing.CryptoLicense().GetLocalMachineCodeAsString()
            Assert.Contains("Serial Number: (" & code & ")", CopyText(expired))
            Assert.Equal("", FindWindow(mainTitle))
            PressEnter(expired)
            Assert.True(p.WaitForExit(30000), "the program goes on after Expired1")
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

End Module
