' The main window's jobs, driven through the real Main form as the program opens it.
<Collection("Windows")>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance of the class for every test, so each test drives its own Main
    ''' form and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly Window As New Main

    Public Sub New()
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
    End Sub

    Private Sub Enter(ByVal low As String, ByVal high As String, ByVal amount As String)
        Window.Low.Text = low
        Window.High.Text = high
        Window.Amount.Text = amount
    End Sub

    ''' <summary>
    ''' Clicks Generate and parses each line of the results box as an Integer, so a refused entry
    ''' comes back as an empty array.
    ''' </summary>
    Private Function Generated() As Integer()
        Window.Generate.PerformClick()
        Return Window.Results.Lines.Select(Function(line) CInt(line)).ToArray()
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Assert.Equal("Random Number Wizard", Window.Text)
        ' The captions keep their ampersands, which mark the menus' access keys.
        Assert.Equal({"&File", "&Edit", "&Help"}, Window.MenuStrip.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text))
        Assert.True(Window.Generate.Visible)
        ' Only the prefix is fixed; the rest follows the real key's state, which NumLockTests
        ' exercises.
        Assert.StartsWith("Num Lock:", Window.NumLock.Text)
    End Sub

    <Fact>
    Public Sub TheUsersGuideIsInTheStartFolderWithBothTopics()
        Assert.Equal(RnWizardGuide, Window.HelpProvider.HelpNamespace)
        ' The help file must be the form's help namespace and must name both topic pages somewhere
        ' in its text.
        Dim guide = IO.File.ReadAllText(RnWizardGuide, Text.Encoding.ASCII)
        Assert.Contains("generating.html", guide)
        Assert.Contains("userinterface.html", guide)
    End Sub

    <Theory>
    <InlineData(5, 10, 4)>
    <InlineData(10000000, 10000010, 300)>
    Public Sub AllowDuplicatesDrawsTheAmountInsideTheRange(ByVal low As Integer, ByVal high As Integer, ByVal amount As Integer)
        ' The Integer arguments convert to Enter's String parameters. In the second case 10000000
        ' to 10000010 holds 11 numbers, so 300 draws must repeat and still stay inside both
        ' inclusive bounds.
        Enter(low, high, amount)
        Dim numbers = Generated()
        Assert.Equal(amount, numbers.Length)
        Assert.All(numbers, Sub(n) Assert.InRange(n, low, high))
        Assert.Equal(0, Window.StatusProgress.Value)
    End Sub

    <Fact>
    Public Sub EachStartDrawsAnotherSequence()
        Dim draws As New List(Of String)
        For Each start In {1, 2}
            ' Rnd(-1) then Randomize(1) gives the runtime's generator the same repeatable state
            ' before each start, so the draws can differ only through what the form does when
            ' created; the pause separates the starts in time.
            Rnd(-1) : Randomize(1) ' the generator in the same state before each start
            Threading.Thread.Sleep(100)
            Using started As New Main
                started.Show()
                started.Low.Text = "1" : started.High.Text = "1000000" : started.Amount.Text = "5"
                started.Generate.PerformClick()
                draws.Add(started.Results.Text)
            End Using
        Next
        Assert.NotEqual(draws(0), draws(1))
    End Sub

    <Fact>
    Public Sub ExcludeDuplicatesDrawsEveryNumberOnce()
        Window.ExcludeDuplicates.Checked = True
        Enter("1", "5", "5")
        ' Five distinct numbers from a range of five must be exactly 1 to 5, so the sorted draw is
        ' compared whole.
        Assert.Equal({1, 2, 3, 4, 5}, Generated().OrderBy(Function(n) n))
    End Sub

    <Theory>
    <InlineData("3", False)>
    <InlineData("5", True)>
    Public Sub ExcludeDuplicatesRefusesARangeSmallerThanTheAmount(ByVal high As String, ByVal excluding As Boolean)
        Window.ExcludeDuplicates.Checked = True
        ' With high 3 the range 1 to 3 has three numbers, fewer than four, and the unchecked list
        ' is ignored; with high 5, excluding 2 and 3 leaves 1, 4 and 5, again three.
        Window.ExcludeNumbers.Checked = excluding
        Window.Exclude.Text = "2" & vbCrLf & "3"
        Enter("1", high, "4")
        Assert.Empty(Generated())
        Assert.Equal("Range too small to proceed without generating duplicate numbers.", Window.EntryError.GetError(Window.High))
    End Sub

    <Fact>
    Public Sub AllowDuplicatesRefusesARangeWhollyExcluded()
        Window.ExcludeNumbers.Checked = True
        ' The repeated 2 must not count twice: 1 and 2 together exclude the whole two-number
        ' range.
        Window.Exclude.Text = "1" & vbCrLf & "2" & vbCrLf & "2"
        Enter("1", "2", "1")
        Assert.Empty(Generated())
        Assert.Equal("Every number in the range is excluded.", Window.EntryError.GetError(Window.High))
    End Sub

    <Fact>
    Public Sub ExcludedNumbersNeverAppear()
        Assert.False(Window.Exclude.Enabled)
        Window.ExcludeNumbers.Checked = True
        Assert.True(Window.Exclude.Enabled)
        Window.Exclude.Text = "2" & vbCrLf & "4"
        Window.ExcludeDuplicates.Checked = True
        Enter("1", "5", "3")
        ' Removing 2 and 4 from 1 to 5 leaves exactly three numbers, so three distinct draws must
        ' be 1, 3 and 5.
        Assert.Equal({1, 3, 5}, Generated().OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub AnExcludedLineThatIsNotANumberIsMarked()
        Window.ExcludeNumbers.Checked = True
        Window.Exclude.Text = "2" & vbCrLf & "two"
        Enter("1", "5", "3")
        Assert.Empty(Generated())
        Assert.Equal("Numerical values are the only valid characters.", Window.EntryError.GetError(Window.Exclude))
    End Sub

    <Theory>
    <InlineData("Low")>
    <InlineData("High")>
    <InlineData("Amount")>
    Public Sub EntryChecksMarkTheField(ByVal name As String)
        ' Controls(name) finds the child by its Name, so the inline data must match the box names
        ' on the Specifications panel.
        Dim field = Window.Specifications.Controls(name)
        Enter("1", "9", "3")
        field.Text = "x"
        ' The error appears as soon as the text changes, before Generate is clicked.
        Assert.Equal("Numerical values are the only valid characters.", Window.EntryError.GetError(field))
        Assert.Empty(Generated())
        field.Text = ""
        Assert.Empty(Generated())
        Assert.Equal("Required input information missing.", Window.EntryError.GetError(field))
    End Sub

    <Fact>
    Public Sub ANegativeAmountIsMarked()
        Enter("1", "9", "-1")
        Assert.Equal("The amount may not be negative.", Window.EntryError.GetError(Window.Amount))
        Assert.Empty(Generated())
    End Sub

    <Fact>
    Public Sub LowNotBelowHighIsMarkedOnHigh()
        ' Equal bounds are refused too, so High must be strictly above Low, and the error goes on
        ' High.
        Enter("7", "7", "1")
        Assert.Empty(Generated())
        Assert.Equal("Low value is greater than the high value.", Window.EntryError.GetError(Window.High))
    End Sub

    <Fact>
    Public Sub CopyAndPasteUseTheFocusedBox()
        Window.Low.Text = "12345"
        Window.ActiveControl = Window.Low
        ' Select(1, 3) marks three characters from index 1 of 12345, which is 234.
        Window.Low.Select(1, 3)
        Window.CopyToolStripMenuItem.PerformClick()
        Assert.Equal("234", Clipboard.GetText())
        Window.ActiveControl = Window.Amount
        Window.PasteToolStripMenuItem.PerformClick()
        ' Paste goes to whichever box is active, here the empty Amount box.
        Assert.Equal("234", Window.Amount.Text)
    End Sub

    <Fact>
    Public Sub CopyAndPasteLeaveOtherControlsAlone()
        Clipboard.SetText("7")
        Window.ActiveControl = Window.ExcludeNumbers
        Window.CopyToolStripMenuItem.PerformClick()
        Assert.Equal("7", Clipboard.GetText())
        Window.Results.Text = "3"
        For Each control As Control In {Window.ExcludeNumbers, Window.Results}
            Dim text = control.Text
            Window.ActiveControl = control
            Window.PasteToolStripMenuItem.PerformClick()
            Assert.Equal(text, control.Text)
        Next
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Window.ExitToolStripMenuItem.PerformClick()
        Assert.True(Window.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutAndUpdateOpenOneWindowAtATime()
        For Each menu In {Window.AboutRandomNumberWizardToolStripMenuItem, Window.CheckForUpdatesToolStripMenuItem}
            menu.PerformClick()
            menu.PerformClick()
            ' Single throws if the repeat click opened a second window; after closing, the next
            ' click must build a new form.
            Dim opened = Application.OpenForms.Cast(Of Form).Single(Function(form) form IsNot Window)
            opened.Close()
            menu.PerformClick()
            Dim reopened = Application.OpenForms.Cast(Of Form).Single(Function(form) form IsNot Window)
            Assert.NotSame(opened, reopened)
            reopened.Close()
        Next
    End Sub

    <Fact>
    Public Sub HelpAboutShowsVersionCopyrightAndDescription()
        Window.AboutRandomNumberWizardToolStripMenuItem.PerformClick()
        Dim about = Application.OpenForms.OfType(Of About).Single()
        Assert.Equal("Version 1.0.0", about.ProgramVersion.Text)
        Assert.Equal("Copyright © 2026 Galdavel", about.ProgramCopyright.Text)
        Assert.NotEmpty(about.Label1.Text)
        about.AboutOK.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class
