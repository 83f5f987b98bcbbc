' At application startup, assigns a license code to a shared field of Module1 and then calls
' GetLicenseInfo.
Namespace My

    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Module1.LicenseCode1 = "YOUR-LICENSE-CODE"

            ' Called only after Module1.LicenseCode1 has been assigned above.
            Call GetLicenseInfo()
        End Sub
    End Class


End Namespace
