''' <summary>
''' There is no update server to ask: the window shows the program's title and installed version
''' and links to the vendor web page that the part's own Internet Home Page item opens.
''' </summary>
Public Class WebUpdate

    ' The assembly information of the program this window is compiled into.
    Private ReadOnly Info As New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(GetType(WebUpdate).Assembly)

    ''' <summary>
    ''' The page each part's own code names, picked by the part's assembly name. 003 (xrdbnet)
    ''' names no vendor page, so it gets no link.
    ''' </summary>
    Private Function VendorPage() As String
        Select Case Info.AssemblyName
            Case "econminnet" : Return "https://www.mineral-home.example"
            Case "WRDBNet" : Return "https://www.rockdb-home.example"
            Case "Minnet" : Return "https://www.mineral-homepage.example"
            Case Else : Return ""
        End Select
    End Function

    Private Sub WebUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Info.Title
        Label2.Text = "Installed version: " & Info.Version.ToString
        LinkLabel1.Text = VendorPage()
        Label3.Visible = (LinkLabel1.Text <> "")
    End Sub

    ' Opens the page through the shell, as the web menu items do. A failure only resets the cursor.
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error GoTo Err
        OpenWithShell(LinkLabel1.Text)
        Exit Sub
Err:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
