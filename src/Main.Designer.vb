<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Background As VbPowerPack.BlendPanel
    Friend WithEvents Specifications As System.Windows.Forms.GroupBox
    Friend WithEvents Range_Label As System.Windows.Forms.Label
    Friend WithEvents Low As System.Windows.Forms.TextBox
    Friend WithEvents Low_Label As System.Windows.Forms.Label
    Friend WithEvents High_Label As System.Windows.Forms.Label
    Friend WithEvents High As System.Windows.Forms.TextBox
    Friend WithEvents Amount_Label As System.Windows.Forms.Label
    Friend WithEvents Amount As System.Windows.Forms.TextBox
    Friend WithEvents ExcludeDuplicates As System.Windows.Forms.RadioButton
    Friend WithEvents AllowDuplicates As System.Windows.Forms.RadioButton
    Friend WithEvents Results As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExcludeNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents Exclude As System.Windows.Forms.TextBox
    Friend WithEvents Exclude_Label As System.Windows.Forms.Label
    Friend WithEvents Generate As System.Windows.Forms.Button
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents NumLock As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents EntryError As System.Windows.Forms.ErrorProvider
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents AboutRandomNumberWizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Background = New VbPowerPack.BlendPanel
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.StatusProgress = New System.Windows.Forms.ToolStripProgressBar
        Me.NumLock = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Results = New System.Windows.Forms.TextBox
        Me.Specifications = New System.Windows.Forms.GroupBox
        Me.Exclude_Label = New System.Windows.Forms.Label
        Me.Exclude = New System.Windows.Forms.TextBox
        Me.ExcludeNumbers = New System.Windows.Forms.CheckBox
        Me.AllowDuplicates = New System.Windows.Forms.RadioButton
        Me.ExcludeDuplicates = New System.Windows.Forms.RadioButton
        Me.Amount = New System.Windows.Forms.TextBox
        Me.Amount_Label = New System.Windows.Forms.Label
        Me.High = New System.Windows.Forms.TextBox
        Me.High_Label = New System.Windows.Forms.Label
        Me.Low_Label = New System.Windows.Forms.Label
        Me.Low = New System.Windows.Forms.TextBox
        Me.Range_Label = New System.Windows.Forms.Label
        Me.Generate = New System.Windows.Forms.Button
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UsersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutRandomNumberWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.EntryError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.Background.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.Specifications.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        CType(Me.EntryError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Background
        '
        Me.Background.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.ForwardDiagonal, System.Drawing.SystemColors.InactiveCaption, System.Drawing.SystemColors.Window)
        Me.Background.Controls.Add(Me.StatusBar)
        Me.Background.Controls.Add(Me.Label1)
        Me.Background.Controls.Add(Me.Results)
        Me.Background.Controls.Add(Me.Specifications)
        Me.Background.Controls.Add(Me.Generate)
        Me.Background.Controls.Add(Me.MenuStrip)
        Me.Background.Location = New System.Drawing.Point(0, 0)
        Me.Background.Name = "Background"
        Me.Background.Size = New System.Drawing.Size(528, 467)
        Me.Background.TabIndex = 0
        '
        'StatusBar
        '
        Me.StatusBar.AutoSize = False
        Me.StatusBar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusProgress, Me.NumLock})
        Me.StatusBar.Location = New System.Drawing.Point(0, 441)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusBar.Size = New System.Drawing.Size(528, 26)
        Me.StatusBar.TabIndex = 18
        '
        'StatusProgress
        '
        Me.StatusProgress.AutoSize = False
        Me.StatusProgress.Name = "StatusProgress"
        Me.StatusProgress.Size = New System.Drawing.Size(300, 20)
        Me.StatusProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'NumLock
        '
        Me.NumLock.Name = "NumLock"
        Me.NumLock.Size = New System.Drawing.Size(211, 21)
        Me.NumLock.Spring = True
        Me.NumLock.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(288, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Results"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Results
        '
        Me.Results.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Results.Location = New System.Drawing.Point(280, 55)
        Me.Results.Multiline = True
        Me.Results.Name = "Results"
        Me.Results.ReadOnly = True
        Me.Results.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Results.Size = New System.Drawing.Size(232, 384)
        Me.Results.TabIndex = 3
        Me.Results.TabStop = False
        Me.Results.WordWrap = False
        '
        'Specifications
        '
        Me.Specifications.BackColor = System.Drawing.Color.Transparent
        Me.Specifications.Controls.Add(Me.Exclude_Label)
        Me.Specifications.Controls.Add(Me.Exclude)
        Me.Specifications.Controls.Add(Me.ExcludeNumbers)
        Me.Specifications.Controls.Add(Me.AllowDuplicates)
        Me.Specifications.Controls.Add(Me.ExcludeDuplicates)
        Me.Specifications.Controls.Add(Me.Amount)
        Me.Specifications.Controls.Add(Me.Amount_Label)
        Me.Specifications.Controls.Add(Me.High)
        Me.Specifications.Controls.Add(Me.High_Label)
        Me.Specifications.Controls.Add(Me.Low_Label)
        Me.Specifications.Controls.Add(Me.Low)
        Me.Specifications.Controls.Add(Me.Range_Label)
        Me.Specifications.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Specifications.Location = New System.Drawing.Point(8, 28)
        Me.Specifications.Name = "Specifications"
        Me.Specifications.Size = New System.Drawing.Size(256, 360)
        Me.Specifications.TabIndex = 1
        Me.Specifications.TabStop = False
        Me.Specifications.Text = "Random Number Specifications"
        '
        'Exclude_Label
        '
        Me.Exclude_Label.Location = New System.Drawing.Point(24, 280)
        Me.Exclude_Label.Name = "Exclude_Label"
        Me.Exclude_Label.Size = New System.Drawing.Size(64, 72)
        Me.Exclude_Label.TabIndex = 11
        Me.Exclude_Label.Text = "Exclude:"
        Me.Exclude_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Exclude
        '
        Me.Exclude.Enabled = False
        Me.Exclude.Location = New System.Drawing.Point(96, 272)
        Me.Exclude.Multiline = True
        Me.Exclude.Name = "Exclude"
        Me.Exclude.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Exclude.Size = New System.Drawing.Size(144, 80)
        Me.Exclude.TabIndex = 7
        Me.Exclude.WordWrap = False
        '
        'ExcludeNumbers
        '
        Me.ExcludeNumbers.Location = New System.Drawing.Point(8, 240)
        Me.ExcludeNumbers.Name = "ExcludeNumbers"
        Me.ExcludeNumbers.Size = New System.Drawing.Size(184, 24)
        Me.ExcludeNumbers.TabIndex = 6
        Me.ExcludeNumbers.Text = "Exclude Specific Numbers"
        '
        'AllowDuplicates
        '
        Me.AllowDuplicates.Checked = True
        Me.AllowDuplicates.Location = New System.Drawing.Point(8, 175)
        Me.AllowDuplicates.Name = "AllowDuplicates"
        Me.AllowDuplicates.Size = New System.Drawing.Size(144, 24)
        Me.AllowDuplicates.TabIndex = 4
        Me.AllowDuplicates.TabStop = True
        Me.AllowDuplicates.Text = "Allow Duplicates"
        '
        'ExcludeDuplicates
        '
        Me.ExcludeDuplicates.Location = New System.Drawing.Point(8, 207)
        Me.ExcludeDuplicates.Name = "ExcludeDuplicates"
        Me.ExcludeDuplicates.Size = New System.Drawing.Size(144, 24)
        Me.ExcludeDuplicates.TabIndex = 5
        Me.ExcludeDuplicates.Text = "Exclude Duplicates"
        '
        'Amount
        '
        Me.Amount.Location = New System.Drawing.Point(144, 136)
        Me.Amount.MaxLength = 4
        Me.Amount.Name = "Amount"
        Me.Amount.Size = New System.Drawing.Size(88, 22)
        Me.Amount.TabIndex = 3
        '
        'Amount_Label
        '
        Me.Amount_Label.Location = New System.Drawing.Point(8, 136)
        Me.Amount_Label.Name = "Amount_Label"
        Me.Amount_Label.Size = New System.Drawing.Size(136, 24)
        Me.Amount_Label.TabIndex = 5
        Me.Amount_Label.Text = "Amount to Generate:"
        Me.Amount_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'High
        '
        Me.High.Location = New System.Drawing.Point(72, 96)
        Me.High.MaxLength = 7
        Me.High.Name = "High"
        Me.High.Size = New System.Drawing.Size(120, 22)
        Me.High.TabIndex = 2
        '
        'High_Label
        '
        Me.High_Label.Location = New System.Drawing.Point(24, 96)
        Me.High_Label.Name = "High_Label"
        Me.High_Label.Size = New System.Drawing.Size(40, 24)
        Me.High_Label.TabIndex = 3
        Me.High_Label.Text = "High:"
        Me.High_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Low_Label
        '
        Me.Low_Label.Location = New System.Drawing.Point(24, 64)
        Me.Low_Label.Name = "Low_Label"
        Me.Low_Label.Size = New System.Drawing.Size(40, 24)
        Me.Low_Label.TabIndex = 2
        Me.Low_Label.Text = "Low:"
        Me.Low_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Low
        '
        Me.Low.Location = New System.Drawing.Point(72, 64)
        Me.Low.MaxLength = 7
        Me.Low.Name = "Low"
        Me.Low.Size = New System.Drawing.Size(120, 22)
        Me.Low.TabIndex = 1
        '
        'Range_Label
        '
        Me.Range_Label.Location = New System.Drawing.Point(8, 32)
        Me.Range_Label.Name = "Range_Label"
        Me.Range_Label.Size = New System.Drawing.Size(168, 24)
        Me.Range_Label.TabIndex = 0
        Me.Range_Label.Text = "Range:"
        Me.Range_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Generate
        '
        Me.Generate.BackColor = System.Drawing.Color.Gainsboro
        Me.Generate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Generate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Generate.Location = New System.Drawing.Point(56, 401)
        Me.Generate.Name = "Generate"
        Me.Generate.Size = New System.Drawing.Size(160, 32)
        Me.Generate.TabIndex = 2
        Me.Generate.Text = "Generate"
        Me.Generate.UseVisualStyleBackColor = False
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(528, 24)
        Me.MenuStrip.TabIndex = 17
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsersGuideToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.AboutRandomNumberWizardToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'UsersGuideToolStripMenuItem
        '
        Me.UsersGuideToolStripMenuItem.Name = "UsersGuideToolStripMenuItem"
        Me.UsersGuideToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.UsersGuideToolStripMenuItem.Text = "&User's Guide..."
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "&Check for Updates..."
        '
        'AboutRandomNumberWizardToolStripMenuItem
        '
        Me.AboutRandomNumberWizardToolStripMenuItem.Name = "AboutRandomNumberWizardToolStripMenuItem"
        Me.AboutRandomNumberWizardToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.AboutRandomNumberWizardToolStripMenuItem.Text = "&About Random Number Wizard"
        '
        'Timer
        '
        Me.Timer.Enabled = True
        Me.Timer.Interval = 1000
        '
        'EntryError
        '
        Me.EntryError.ContainerControl = Me
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = ""
        '
        'Main
        '
        Me.ClientSize = New System.Drawing.Size(522, 465)
        Me.Controls.Add(Me.Background)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpProvider.SetHelpKeyword(Me, "generating.html")
        Me.HelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider.SetHelpString(Me, "")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.HelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Random Number Wizard"
        Me.Background.ResumeLayout(False)
        Me.Background.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.Specifications.ResumeLayout(False)
        Me.Specifications.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        CType(Me.EntryError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
