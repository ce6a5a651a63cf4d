Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        HelpProvider.HelpNamespace = RnWizardGuide 'Set the Help File Location

        'Determine Program Version from the Product Version String
        Dim DotPosition As Integer = Application.ProductVersion.LastIndexOfAny(".")
        ProgramVersion.Text = "Version " & Application.ProductVersion.Remove(DotPosition)

        ProgramCopyright.Text = My.Application.Info.Copyright & " " & Application.CompanyName
    End Sub

    Private Sub ProgramWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ProgramWebsite.LinkClicked
        ' Opens the program's web page through the shell.
        Process.Start("http://www.author-site.example/programs/rnwizard/")
    End Sub

    Private Sub AboutOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutOK.Click
        Me.Close()
    End Sub

    Private Sub About_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        AboutDisp = 0
    End Sub
End Class
