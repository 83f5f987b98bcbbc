''' <summary>
''' Starts 004 unlicensed and expects it to end at the expired notice, never opening its main
''' window.
''' </summary>
Public Class P004_StartTest
    <Fact>
    Public Sub StartWithoutLicenceShowsExpiredWithMachineCodeAndEnds()
        AssertStartEndsAtExpired("004_Minnet", "Minnet", "Minerals Database")
    End Sub
End Class
