' On application startup, stores a license code in Module1.LicenseCode1 and then calls
' Module1.GetLicenseInfo, in that order.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            econminnet.Module1.LicenseCode1 = "YOUR-LICENSE-CODE"
            econminnet.Module1.GetLicenseInfo()
        End Sub

    End Class

End Namespace
