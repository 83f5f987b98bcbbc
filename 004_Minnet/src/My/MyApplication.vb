' Sets the license code before calling GetLicenseInfo, so the license check finishes before the
' main form opens.
Imports Microsoft.VisualBasic.ApplicationServices

Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As StartupEventArgs) Handles Me.Startup
            Minnet.Module1.LIcenseCode1 = "YOUR-LICENSE-CODE"
            Minnet.Module1.GetLicenseInfo()
        End Sub

    End Class
End Namespace
