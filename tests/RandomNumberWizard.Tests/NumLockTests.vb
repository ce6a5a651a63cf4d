''' <summary>
''' Presses Num Lock twice with xdotool and uses Pump.Until to run the message loop until the main
''' window's label shows the other state and then the first one again, so the key ends as it
''' started.
''' </summary>
<Collection("Windows")>
Public Class NumLockTests
    Private Shared Sub PressNumLock()
        Using xdotool = Process.Start(New ProcessStartInfo("xdotool", "key Num_Lock") With {.UseShellExecute = False})
            xdotool.WaitForExit()
        End Using
    End Sub

    <Fact>
    Public Sub TheLabelFollowsTheKeyBothWays()
        Using window As New Main
            window.Show()
            Dim first = window.NumLock.Text
            Dim other = If(first = "Num Lock:  On", "Num Lock:  Off", "Num Lock:  On")
            PressNumLock()
            Assert.True(Pump.Until(Function() window.NumLock.Text = other), window.NumLock.Text)
            PressNumLock()
            Assert.True(Pump.Until(Function() window.NumLock.Text = first), window.NumLock.Text)
        End Using
    End Sub
End Class
