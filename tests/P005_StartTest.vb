Public Class P005_StartTest
    <Fact>
    Public Sub StartWithoutLicenceShowsExpiredWithMachineCodeAndEnds()
        AssertStartEndsAtExpired("005_Rfminnet", "Rfminnet", "Minerals")
    End Sub
End Class
