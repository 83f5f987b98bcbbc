''' <summary>
''' Passes 001's part, program and window title to the shared start-up check.
''' </summary>
Public Class P001_StartTest
    <Fact>
    Public Sub StartWithoutLicenceShowsExpiredWithMachineCodeAndEnds()
        AssertStartEndsAtExpired("001_econminnet", "econminnet", "Economic Minerals")
    End Sub
End Class
