''' <summary>
''' Starts 005 unlicensed and expects it to end at the expired notice, never opening its main
''' window.
''' </summary>
Public Class P005_StartTest
    <Fact>
    Public Sub StartWithoutLicenceShowsExpiredWithMachineCodeAndEnds()
        AssertStartEndsAtExpired("005_Rfminnet", "Rfminnet", "Rock-Forming Minerals")
    End Sub
End Class
