' Stand-in for the licensing library, which can't be had here. It makes no key and validates
' none: every licence is refused, so each part's own check ends at its notice.
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Security.Cryptography
Imports System.Text
Imports Microsoft.Win32

Namespace LogicNP.CryptoLicensing

    Public Enum LicenseStorageMode
        None = 0
        ToRegistry = 1
        ToFile = 2
        IsolatedStorage = 3
    End Enum

    Public Enum InputSource
        Registry = 0
    End Enum

    Public Class CryptoLicense
        Implements IDisposable

        Public Property StorageMode As LicenseStorageMode
        Public Property LicenseCode As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal code As String, ByVal validationKey As String)
            LicenseCode = code
        End Sub

        ''' <summary>No stored licence is ever valid here.</summary>
        Public Function Load() As Boolean
            ' Returns False without reading any storage, even a code that Save wrote; the
            ' library's Load reads the stored licence and validates it.
            Return False
        End Function

        ''' <summary>Stores LicenseCode in the chosen storage.</summary>
        Public Sub Save()
            Dim code As String = If(LicenseCode, "")
            Select Case StorageMode
                Case LicenseStorageMode.ToRegistry
                    Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\CryptoLicensing\" & AppName())
                        key.SetValue("License", code)
                    End Using
                Case LicenseStorageMode.IsolatedStorage
                    Using store As IsolatedStorageFile = IsolatedStorageFile.GetUserStoreForAssembly(),
                          writer As New StreamWriter(New IsolatedStorageFileStream(AppName() & ".lic", FileMode.Create, store))
                        writer.Write(code)
                    End Using
                Case LicenseStorageMode.ToFile
                    File.WriteAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, AppName() & ".lic"), code)
            End Select
        End Sub

        Public Function ShowEvaluationInfoDialog(ByVal productName As String, ByVal purchaseUrl As String) As Boolean
            ' Shows no dialog and always returns False, whereas the library displays its
            ' evaluation information dialog.
            Return False
        End Function

        Public Function IsEvaluationLicense() As Boolean
            Return False
        End Function

        ''' <summary>A code computed from this machine's name, user and processor count.</summary>
        Public Function GetLocalMachineCodeAsString() As String
            Dim source As String = Environment.MachineName & "|" & Environment.UserName & "|" & Environment.ProcessorCount & "|" & Environment.OSVersion.ToString()
            Using sha As SHA1 = SHA1.Create()
                Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(source)), 0, 12)
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Private Shared Function AppName() As String
            Return Path.GetFileNameWithoutExtension(AppDomain.CurrentDomain.FriendlyName)
        End Function
    End Class

    Public Class LicenseInfo
    End Class

    Public Class LicenseManager
        Public Property AllowVersionUpdates As Boolean
        Public Property WebUpdateUrl As String
        Public Property InputSource As InputSource

        Public Sub New(ByVal validationKey As String, ByVal salt As String, ByVal productId As Integer, ByVal keyVersion As Integer)
        End Sub

        ''' <summary>No licence is ever valid here.</summary>
        Public Function GetLicenseInfo(ByRef info As LicenseInfo) As Boolean
            info = Nothing
            Return False
        End Function
    End Class

End Namespace
