''' <summary>
''' The program's About box. Everything it shows comes from the assembly information that
''' each part's build file sets, so each part's box names its own program.
''' </summary>
Public NotInheritable Class AboutBox1

    ' The assembly information of the program this window is compiled into.
    Private ReadOnly Info As New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(GetType(AboutBox1).Assembly)

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & Info.Title
        Me.LabelTitle.Text = Info.Title
        Me.LabelVersion.Text = "Version " & Info.Version.ToString
        Me.LabelCopyright.Text = Info.Copyright
        Me.LabelCompanyName.Text = Info.CompanyName
        Me.TextBoxDescription.Text = Info.Description
    End Sub

    ' The box is opened with Show, not ShowDialog, so OK closes it itself.
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
