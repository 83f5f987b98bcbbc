' Checks the CryptoLicensing license at startup, loading it from the registry or seeding it from
' LIcenseCode1, which callers must set first. When the evaluation dialog rejects it, Expired1
' shows this machine's code and the program ends.
Imports LogicNP.CryptoLicensing
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.Win32
Imports System.Data.Sql
Imports System.Data.OleDb
Module Module1
    Public dataad As New OleDb.OleDbDataAdapter
    Public LIcenseCode1 As String
    Public Sub GetLicenseInfo()
        Dim PublicKeys As String = "ACAACACharYKj4rM/wMAAQAB"

        Dim lic As New CryptoLicense("<<license code>>", PublicKeys)

        Dim serialnumber As String = New CryptoLicense().GetLocalMachineCodeAsString()
        lic.StorageMode = LicenseStorageMode.ToRegistry
        ' When no license loads from the registry, the code in LIcenseCode1 is stored there for
        ' later runs.
        If lic.Load() = False Then
            lic.LicenseCode = LIcenseCode1
            lic.Save()
        End If


        If lic.ShowEvaluationInfoDialog("Geolbases 2.0", "http://www.mineral-vendor.example/order.htm") = False Then
            Expired1.TextBox1.Text = "Your evaluation has expired, Purchase a License Key and Email Serial Number: (" & serialnumber & ") to support@mineral-vendor.example to get your purchased license key"
            Expired1.ShowDialog()
            Application.Exit()
            End
        Else
            lic.IsEvaluationLicense()
        End If

        ' Release any resources allocated by CryptoLicense instance.
        lic.Dispose()
    End Sub

End Module
