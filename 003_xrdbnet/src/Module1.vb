Imports System.Data.OleDb
Imports LogicNP.CryptoLicensing

Module Module1
    Friend cmd3 As OleDbCommand
    Friend cmd2 As String
    Friend lWord As String
    Friend Searchterm As String
    Friend Searchterm4 As String
    Friend data As OleDbDataReader
    Friend dataad As OleDbDataAdapter
    Public ForcePasswordChange As Boolean

    ''' <summary>
    ''' Reads the licence from the registry and reports failure only as a message. Nothing is
    ''' returned, so callers cannot tell demo from activated.
    ''' </summary>
    Sub GetLicenseInfo()
        Dim keyVersion As Integer = 2

        ' Create a license manager using required settings
        ' Note: Do not change the order of these parameters!

        Dim licenseManager As New LicenseManager( _
            "<license-validation-key>", _
            "<license-key-salt>", 0, keyVersion)

        ' Set options
        licenseManager.AllowVersionUpdates = True
        licenseManager.WebUpdateUrl = ""

        ' Set input source
        licenseManager.InputSource = InputSource.Registry

        ' If license data is invalid ...
        Dim licenseInfo As LicenseInfo
        If Not licenseManager.GetLicenseInfo(licenseInfo) Then
            MessageBox.Show("This software is not activated and will operate in DEMO mode." + vbCrLf + vbCrLf + "Please select ""Register..."" from the Help Menu to Activate", _
               "License Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub


End Module
