Module Pump
    ''' <summary>
    ''' Runs the windows' message loop, so that their timers tick, until the condition holds
    ''' or the seconds are up. Returns the condition.
    ''' </summary>
    Function Until(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function
End Module
