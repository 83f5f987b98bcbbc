Public Class P003_StartTest
    ''' <summary>003 without a licence: the "DEMO mode" box, then the XRD Minerals window,
    ''' which File > Exit closes.</summary>
    <Fact>
    Public Sub StartWithoutLicenceShowsDemoModeThenTheList()
        Using p As Process = StartPart("003_xrdbnet", "xrdbnet")
            Dim box As String = WaitForWindow("License Error")
            Assert.NotEqual("", box)
            Assert.Equal("", FindWindow("XRD Minerals"))
            PressEnter(box)
            Dim main As String = WaitForWindow("XRD Minerals")
            Assert.NotEqual("", main)
            Threading.Thread.Sleep(1000)
            Run("xdotool", "mousemove --window " & main & " 29 14 click 1")
            Threading.Thread.Sleep(1000)
            Run("xdotool", "mousemove --window " & main & " 62 112 click 1")
            Assert.True(p.WaitForExit(30000), "File > Exit ends the program")
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub
End Class
