''' <summary>
''' Same start-up check for 002's WRDBNet program, titled The WinRock Database.
''' </summary>
Public Class P002_StartTest
    <Fact>
    Public Sub StartWithoutLicenceShowsExpiredWithMachineCodeAndEnds()
        AssertStartEndsAtExpired("002_WRDBNet", "WRDBNet", "The WinRock Database")
    End Sub
End Class
