Public Class Main

    '****** Form Load Procedure *******
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The guide is looked for in the program's folder.
        RnWizardDirectory = My.Application.Info.DirectoryPath
        RnWizardGuide = RnWizardDirectory + "\" + "RNWizardUG.chm"
        HelpProvider.HelpNamespace = RnWizardGuide
        Randomize() ' seeds Rnd from the clock, so each start draws a new sequence
        CheckNumLock()

    End Sub

    '****** Menu Strip *******
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ' Only the selected part of the focused text box is copied; other controls have none.
        Dim tb As TextBox = TryCast(ActiveControl, TextBox)
        If tb Is Nothing Then Exit Sub
        Dim selectedText As String = tb.SelectedText 'identifies selected text
        Clipboard.SetDataObject(selectedText)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        'enables user to paste the text in the clipboard in the chosen location
        Dim MyData As IDataObject
        MyData = Clipboard.GetDataObject()
        ' This replaces the whole text of the focused text box rather than inserting at the caret.
        ' Other controls and the read-only results keep their text.
        If TypeOf Me.ActiveControl Is TextBox AndAlso Not CType(Me.ActiveControl, TextBox).ReadOnly Then
            Me.ActiveControl.Text = MyData.GetData(DataFormats.Text)
        End If
    End Sub

    Private Sub UsersGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersGuideToolStripMenuItem.Click
        Process.Start(RnWizardGuide)
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        ' A new window is opened only while UpdateCheckDisp is 0.
        If UpdateCheckDisp = 0 Then
            Dim UpdateCheck As New UpdateCheck
            UpdateCheck.Show()
            UpdateCheckDisp = 1
        End If
    End Sub

    Private Sub AboutRandomNumberWizardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutRandomNumberWizardToolStripMenuItem.Click
        ' A new window is opened only while AboutDisp is 0.
        If AboutDisp = 0 Then
            Dim About As New About
            About.Show()
            AboutDisp = 1
        End If
    End Sub

    '****** Timer to Constantly Check for NumLock State *******
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' The timer ticks every 1000 ms, so the label lags a key press by at most a second.
        CheckNumLock()
    End Sub

    '****** Text Entry Error Check *******
    Private Sub Low_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Low.TextChanged
        ' Low must = a number
        EntryError.SetError(Low, "")
        ' The range errors are shown on High, so a new Low clears them as well.
        EntryError.SetError(High, "")
        Try
            ' If conversion fails, RandomLow keeps its previous value and only the error icon
            ' marks the entry.
            RandomLow = Low.Text  ' Converts Text Box entry to numerical value
        Catch ex As Exception
            EntryError.SetError(Low, "Numerical values are the only valid characters.")
        End Try
    End Sub

    Private Sub High_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles High.TextChanged
        ' High must = a number
        EntryError.SetError(High, "")
        Try
            RandomHigh = High.Text  ' Converts Text Box entry to numerical value
        Catch ex As Exception
            EntryError.SetError(High, "Numerical values are the only valid characters.")
        End Try
    End Sub

    Private Sub Amount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Amount.TextChanged
        ' Amount must = a number
        EntryError.SetError(Amount, "")
        Try
            GenerationAmount = Amount.Text  ' Converts Text Box entry to numerical value
        Catch ex As Exception
            EntryError.SetError(Amount, "Numerical values are the only valid characters.")
            Exit Sub
        End Try

        If GenerationAmount < 0 Then
            EntryError.SetError(Amount, "The amount may not be negative.")
            Exit Sub
        End If

        ' This resets any earlier results. Generate_Click relies on the array holding exactly
        ' GenerationAmount entries.
        ReDim RandomNumbers(GenerationAmount - 1)

    End Sub

    Private Sub ExcludeNumbers_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExcludeNumbers.CheckedChanged
        ' Enables Exclude Text Entry Field
        Select Case ExcludeNumbers.Checked
            Case False
                Exclude.Enabled = False
            Case True
                Exclude.Enabled = True
        End Select
    End Sub

    Private Sub Exclude_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Exclude.TextChanged
        EntryError.SetError(Exclude, "")
    End Sub

    '*****************************************************************************************
    '********************* Random Number Generation Procedure ********************************
    '*****************************************************************************************
    Private Sub Generate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Generate.Click

        ' Requires Information to be in all Entry Fields
        If Low.Text = "" Then
            EntryError.SetError(Low, "Required input information missing.")
            Exit Sub
        End If

        If High.Text = "" Then
            EntryError.SetError(High, "Required input information missing.")
            Exit Sub
        End If

        If Amount.Text = "" Then
            EntryError.SetError(Amount, "Required input information missing.")
            Exit Sub
        End If

        If ExcludeNumbers.Checked = True And Exclude.Text = "" Then
            EntryError.SetError(Exclude, "Required input information missing.")
            Exit Sub
        End If

        ' A marked entry was not converted and its variable holds an old value, so nothing is drawn.
        ' High's other marks are rechecked below.
        If EntryError.GetError(Low) <> "" Or EntryError.GetError(Amount) <> "" Then Exit Sub
        If EntryError.GetError(High) = "Numerical values are the only valid characters." Then Exit Sub

        ' Low may not be greater than or equal to High
        If RandomLow >= RandomHigh Then
            EntryError.SetError(High, "Low value is greater than the high value.")
            Exit Sub
        End If

        ' Low and High may not create a range that is too small (e.g. 15-14)
        If (RandomHigh - RandomLow + 1) < GenerationAmount And ExcludeDuplicates.Checked = True Then
            EntryError.SetError(High, "Range too small to proceed without generating duplicate numbers.")
            Exit Sub
        End If

        '***************************************************************************
        '************************* Exclude Numbers *********************************
        '***************************************************************************
        If ExcludeNumbers.Checked = True Then

            ExcludeEnd = Exclude.Lines.Length
            ReDim ExcludeNumber(ExcludeEnd - 1)

            For i = 0 To ExcludeEnd - 1
                Try
                    ExcludeNumber(i) = Exclude.Lines(i)  ' Converts Text Box entry to numerical value
                Catch ex As Exception
                    EntryError.SetError(Exclude, "Numerical values are the only valid characters.")
                    Exit Sub
                End Try
            Next

            ' Low and High may not create a range that is too small (e.g. 15-14)
            If (RandomHigh - RandomLow + 1 - ExcludeEnd) < GenerationAmount And ExcludeDuplicates.Checked = True Then
                EntryError.SetError(High, "Range too small to proceed without generating duplicate numbers.")
                Exit Sub
            End If

            ' Even with duplicates allowed, at least one number in the range must be left to draw.
            If RandomHigh - RandomLow + 1 <= ExcludeNumber.Distinct().Count(Function(n) n >= RandomLow And n <= RandomHigh) Then
                EntryError.SetError(High, "Every number in the range is excluded.")
                Exit Sub
            End If
        End If

        '***************************************************************************
        '***************** Begin Number Generation for Output **********************
        '***************************************************************************

        For i = 0 To GenerationAmount - 1

CheckDone:
            ' k is reset on every draw so one rejection does not carry over to the next try.
            k = 0
            ' Rnd returns a value from 0 up to but not including 1, so Int gives a whole number
            ' from Low to High inclusive. For example, Low 5 and High 10 with Rnd 0.99 gives Int(6
            ' * 0.99 + 5) = Int(10.94) = 10. The sum is taken as a Double, since a Single rounds
            ' values just under High + 1 up to High + 1.
            RandomNumber = Int((RandomHigh - RandomLow + 1) * CDbl(Rnd()) + RandomLow)

            ' Check for Duplicates
            If i <> 0 And ExcludeDuplicates.Checked = True Then
                For j = 0 To i - 1
                    If RandomNumber = RandomNumbers(j) Then
                        k = 1
                    End If
                Next j
            End If

            ' Check for Excludes
            If ExcludeNumbers.Checked = True Then

                For j = 0 To ExcludeEnd - 1
                    If RandomNumber = ExcludeNumber(j) Then
                        k = 1
                    End If
                Next

            End If

            ' A rejected draw jumps back and draws again for the same i. The range checks above
            ' are what leave enough allowed values when duplicates are excluded.
            If k <> 0 Then GoTo CheckDone

            RandomNumbers(i) = RandomNumber

            ' Add Random Number to Results
            If i = 0 Then
                ' The first number replaces the previous run's output. Later numbers are appended
                ' on new lines.
                Results.Text = RandomNumber
            Else
                Results.Text = Results.Text & ControlChars.CrLf & RandomNumber
            End If

            ' For example, with an Amount of 4, the first number gives 25 and the last gives 100.
            Percent = (i + 1) / GenerationAmount * 100
            StatusProgress.Value = Percent

        Next

        ' The bar is emptied once the run is complete.
        StatusProgress.Value = 0

    End Sub
    ' ****** Checks the status of Num Lock ******
    Private Sub CheckNumLock()
        If My.Computer.Keyboard.NumLock Then
            NumLock.Text = "Num Lock:  On"
        Else
            NumLock.Text = "Num Lock:  Off"
        End If
    End Sub

    ' ****** Closes Form ******
    Private Sub Main_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        Dispose()

    End Sub
End Class
