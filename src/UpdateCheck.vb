' Shows the installed version, compares it with a version string read from the web, and reports
' whether an update is available. Load resets a once-flag, and the first UpdateTimer tick does all
' the work while later ticks return at once. The check writes the module-wide i as a scratch
' index. OK_Button is enabled when the check ends, whether it succeeded or failed, and closing the
' form resets the shared UpdateCheckDisp flag and disposes the form.
Option Explicit On

Imports System.IO
Imports System.Net
Imports System.Windows.Forms
Imports System.Diagnostics.Process

Public Class UpdateCheck
    ''' <summary>
    ''' 0 until the first timer tick, then 1, so the download runs at most once per form instance.
    ''' </summary>
    Dim RunOnce As Integer

    Private Sub UpdateCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'load help
        Me.HelpProvider.HelpNamespace = RnWizardGuide
        RunOnce = 0
    End Sub

    Private Sub UpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        Dim NewVersion As String

        'do this once
        If RunOnce = 1 Then Exit Sub
        ' Set before any work, so later ticks exit even when the check fails.
        RunOnce = 1

        'get installed version
        i = Application.ProductVersion.LastIndexOfAny(".")

        'remove SPK from version number
        Dim InstalledVersion As String = Application.ProductVersion.Remove(i)

        'load stuff
        Me.InstalledVersion_Label.Text = "Installed Version:  " & InstalledVersion
        Me.LatestVersion_Label.Text = "Latest Version:  NA"

        Dim myRequest As System.Net.WebClient = New System.Net.WebClient()
        Dim myStream As System.IO.Stream
        Dim myReader As StreamReader

        ' Only the first line of the remote file is read, and it is taken as the latest version
        ' string.
        Try
            'Download version file from web
            myStream = myRequest.OpenRead("http://www.galdavel.example/programs/rnwizard/version.dat")

            'put it in something we can read
            myReader = New StreamReader(myStream)

            'load it
            NewVersion = myReader.ReadLine()

            'close the file and stream
            myStream.Close()
            myReader.Close()
        Catch ex As Exception
            ' Any failure to open or read the stream lands here and exits before the comparison,
            ' so NewVersion is never used unassigned.
            MsgBox("Random Number Wizard is unable to connect to galdavel.example.  This could be because:  1) your firewall is not allowing the file ""Random Number Wizard.exe"" to access the Internet, 2) galdavel.example is temporarily unavailable, or 3) your computer is not connected to the Internet.  Check your Internet connection and any firewall and try again or try again in a few hours.", MsgBoxStyle.Critical, "Random Number Wizard")
            Me.UpdateInfo_Label.ForeColor = Color.DarkRed
            Me.UpdateInfo_Label.Text = "Random Number Wizard failed to check for an update."
            Me.OK_Button.Enabled = True
            Exit Sub
        End Try

        'load data
        If NewVersion <> InstalledVersion Then
            Me.LatestVersion_Label.ForeColor = Color.DarkRed
            Me.LatestVersion_Label.Text = "Latest Version:  " & NewVersion
            Me.UpdateInfo_Label.Text = "An update is available.  Click on the links below for details about the new version and to download it."
            Me.UpdateDetails.Visible = True
            Me.DownloadUpdate.Visible = True
        Else
            Me.LatestVersion_Label.ForeColor = Color.ForestGreen
            Me.LatestVersion_Label.Text = "Latest Version:  " & NewVersion
            Me.UpdateInfo_Label.Text = "There are no updates available.  You are running the latest version of Random Number Wizard."
        End If
        Me.OK_Button.Enabled = True
    End Sub

    Private Sub UpdateDetails_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UpdateDetails.LinkClicked
        ' Start is Process.Start, made reachable by the Imports above, and opens the page with the
        ' system's default handler.
        Start("http://www.galdavel.example/programs/rnwizard/history.html")
    End Sub

    Private Sub DownloadUpdate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DownloadUpdate.LinkClicked
        Start("http://www.galdavel.example/programs/rnwizard/upgrade.html")
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    Private Sub UpdateCheck_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Clears the module-wide marker that records this window as open.
        UpdateCheckDisp = 0
        Me.Dispose()
    End Sub

End Class
