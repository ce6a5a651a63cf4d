''' <summary>
''' Runs the stand-in update site on this machine, serving a version file from a folder of
''' its own, and points the program's downloads at it through http_proxy as the README's start does.
''' </summary>
Public Class UpdateSite
    Implements IDisposable

    ''' <summary>
    ''' Each fixture gets its own random folder under the temp directory, served as the site's root
    ''' and deleted in Dispose.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly Server As Process

    Public Sub New()
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "programs", "rnwizard"))
        ' Port 0 makes the system choose a free loopback port; the listener is stopped at once so
        ' the Python server can bind that number.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Dim script = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "server.py")
        Server = Process.Start(New ProcessStartInfo("python3", $"""{script}"" {port} ""{Folder}""") With {.UseShellExecute = False})
        ' Pump.Until retries a TCP connection for up to ten seconds, so the tests wait until the
        ' server accepts connections.
        Assert.True(Pump.Until(Function() Listening(port)), "the stand-in update site did not start")
        ' Setting http_proxy for this process sends requests from HTTP clients that honour it to
        ' the local server.
        Environment.SetEnvironmentVariable("http_proxy", $"http://127.0.0.1:{port}")
    End Sub

    Private Shared Function Listening(ByVal port As Integer) As Boolean
        Try
            Using client As New Net.Sockets.TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    Public Sub Serve(ByVal version As String)
        ' The version is written with a trailing line feed and replaces whatever an earlier test
        ' served.
        IO.File.WriteAllText(IO.Path.Combine(Folder, "programs", "rnwizard", "version.dat"), version & vbLf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Kill()
        Server.Dispose()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' IClassFixture makes xUnit build one UpdateSite for both tests, pass it to the constructor and
''' dispose it after the last test.
''' </summary>
<Collection("Windows")>
Public Class UpdateCheckTests
    Implements IClassFixture(Of UpdateSite)

    Private ReadOnly Site As UpdateSite

    Public Sub New(ByVal site As UpdateSite)
        Me.Site = site
    End Sub

    Private Function CheckWhileServing(ByVal version As String) As UpdateCheck
        Site.Serve(version)
        Dim window As New UpdateCheck
        window.Show()
        ' The check counts as finished when OK becomes enabled; pumping messages lets it run
        ' meanwhile.
        Assert.True(Pump.Until(Function() window.OK_Button.Enabled), "the check did not finish")
        Assert.Equal("Installed Version:  1.0.0", window.InstalledVersion_Label.Text)
        Assert.Equal("Latest Version:  " & version, window.LatestVersion_Label.Text)
        Return window
    End Function

    <Fact>
    Public Sub ANewerVersionIsOffered()
        Using window = CheckWhileServing("1.1.0")
            ' 1.1.0 is newer than the installed 1.0.0, so the latest version shows red and the
            ' update controls are visible; an equal version turns green and hides them.
            Assert.Equal(Color.DarkRed, window.LatestVersion_Label.ForeColor)
            Assert.StartsWith("An update is available.", window.UpdateInfo_Label.Text)
            Assert.True(window.UpdateDetails.Visible And window.DownloadUpdate.Visible)
            window.OK_Button.PerformClick()
            Assert.True(window.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub TheInstalledVersionIsTheLatest()
        Using window = CheckWhileServing("1.0.0")
            Assert.Equal(Color.ForestGreen, window.LatestVersion_Label.ForeColor)
            Assert.StartsWith("There are no updates available.", window.UpdateInfo_Label.Text)
            Assert.False(window.UpdateDetails.Visible Or window.DownloadUpdate.Visible)
        End Using
    End Sub
End Class
