''' <summary>
''' Starts 003 without a licence, checks the License Error box comes first, dismisses it, then quits
''' the XRD Minerals window through its File menu.
''' </summary>
Public Class P003_StartTest
    ''' <summary>003 without a licence: the "DEMO mode" box, then the XRD Minerals window,
    ''' which File > Exit closes.</summary>
    <Fact>
    Public Sub StartWithoutLicenceShowsDemoModeThenTheList()
        Using p As Process = StartPart("003_xrdbnet", "xrdbnet")
            Try
                Dim box As String = WaitForWindow("License Error")
                Assert.NotEqual("", box)
                Assert.Equal("", FindWindow("XRD Minerals"))
                ' Clicking inside the box gives it focus, so the Return key reaches it.
                ClickAt(box, 20, 20)
                Run("xdotool", "key Return")
                Dim main As String = WaitForWindow("XRD Minerals")
                Assert.NotEqual("", main)
                Threading.Thread.Sleep(1000)
                ClickAt(main, 29, 14)
                ClickAt(main, 62, 112)
                Assert.True(p.WaitForExit(30000), "File > Exit ends the program")
                Assert.Equal(0, p.ExitCode)
            Finally
                ' Kills a program still running after a failed step, so no process outlives the
                ' test.
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub
End Class
