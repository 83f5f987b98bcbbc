' Runs the license check at application startup, storing the license key in LicenseCode1 before
' calling GetLicenseInfo.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            WRDBNet.Module1.LicenseCode1 = "<<license key>>"
            WRDBNet.Module1.GetLicenseInfo()
        End Sub

    End Class

End Namespace
