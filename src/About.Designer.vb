<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.AboutOK = New System.Windows.Forms.Button
        Me.Background = New VbPowerPack.BlendPanel
        Me.ProgramDescription_Label = New System.Windows.Forms.Label
        Me.ProgramWebsite = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProgramCopyright = New System.Windows.Forms.Label
        Me.ProgramVersion = New System.Windows.Forms.Label
        Me.ProgramName = New System.Windows.Forms.Label
        Me.MainIcon = New System.Windows.Forms.PictureBox
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.Background.SuspendLayout()
        CType(Me.MainIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AboutOK
        '
        Me.AboutOK.BackColor = System.Drawing.Color.Gainsboro
        Me.AboutOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AboutOK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutOK.Location = New System.Drawing.Point(151, 180)
        Me.AboutOK.Name = "AboutOK"
        Me.AboutOK.Size = New System.Drawing.Size(144, 24)
        Me.AboutOK.TabIndex = 3
        Me.AboutOK.Text = "OK"
        Me.AboutOK.UseVisualStyleBackColor = False
        '
        'Background
        '
        Me.Background.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.ForwardDiagonal, System.Drawing.SystemColors.InactiveCaption, System.Drawing.SystemColors.Window)
        Me.Background.Controls.Add(Me.ProgramDescription_Label)
        Me.Background.Controls.Add(Me.ProgramWebsite)
        Me.Background.Controls.Add(Me.Label1)
        Me.Background.Controls.Add(Me.ProgramCopyright)
        Me.Background.Controls.Add(Me.ProgramVersion)
        Me.Background.Controls.Add(Me.ProgramName)
        Me.Background.Controls.Add(Me.MainIcon)
        Me.Background.Controls.Add(Me.AboutOK)
        Me.Background.Location = New System.Drawing.Point(0, -1)
        Me.Background.Name = "Background"
        Me.Background.Size = New System.Drawing.Size(447, 213)
        Me.Background.TabIndex = 5
        '
        'ProgramDescription_Label
        '
        Me.ProgramDescription_Label.AutoSize = True
        Me.ProgramDescription_Label.BackColor = System.Drawing.Color.Transparent
        Me.ProgramDescription_Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgramDescription_Label.Location = New System.Drawing.Point(3, 84)
        Me.ProgramDescription_Label.Name = "ProgramDescription_Label"
        Me.ProgramDescription_Label.Size = New System.Drawing.Size(142, 16)
        Me.ProgramDescription_Label.TabIndex = 42
        Me.ProgramDescription_Label.Text = "Program Description:"
        '
        'ProgramWebsite
        '
        Me.ProgramWebsite.AutoSize = True
        Me.ProgramWebsite.BackColor = System.Drawing.Color.Transparent
        Me.ProgramWebsite.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgramWebsite.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ProgramWebsite.LinkColor = System.Drawing.Color.Black
        Me.ProgramWebsite.Location = New System.Drawing.Point(64, 55)
        Me.ProgramWebsite.Name = "ProgramWebsite"
        Me.ProgramWebsite.Size = New System.Drawing.Size(368, 16)
        Me.ProgramWebsite.TabIndex = 41
        Me.ProgramWebsite.TabStop = True
        Me.ProgramWebsite.Text = "Website:  http://www.author-site.example/programs/rnwizard/"
        Me.ProgramWebsite.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(406, 73)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'ProgramCopyright
        '
        Me.ProgramCopyright.AutoSize = True
        Me.ProgramCopyright.BackColor = System.Drawing.Color.Transparent
        Me.ProgramCopyright.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgramCopyright.Location = New System.Drawing.Point(213, 32)
        Me.ProgramCopyright.Name = "ProgramCopyright"
        Me.ProgramCopyright.Size = New System.Drawing.Size(146, 16)
        Me.ProgramCopyright.TabIndex = 39
        Me.ProgramCopyright.Text = "Copyright Information"
        '
        'ProgramVersion
        '
        Me.ProgramVersion.AutoSize = True
        Me.ProgramVersion.BackColor = System.Drawing.Color.Transparent
        Me.ProgramVersion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgramVersion.Location = New System.Drawing.Point(64, 32)
        Me.ProgramVersion.Name = "ProgramVersion"
        Me.ProgramVersion.Size = New System.Drawing.Size(110, 16)
        Me.ProgramVersion.TabIndex = 38
        Me.ProgramVersion.Text = "Version Number"
        '
        'ProgramName
        '
        Me.ProgramName.AutoSize = True
        Me.ProgramName.BackColor = System.Drawing.Color.Transparent
        Me.ProgramName.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgramName.Location = New System.Drawing.Point(64, 7)
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Size = New System.Drawing.Size(191, 18)
        Me.ProgramName.TabIndex = 37
        Me.ProgramName.Text = "Random Number Wizard"
        '
        'MainIcon
        '
        Me.MainIcon.BackColor = System.Drawing.Color.Transparent
        Me.MainIcon.Image = CType(resources.GetObject("MainIcon.Image"), System.Drawing.Image)
        Me.MainIcon.Location = New System.Drawing.Point(6, 16)
        Me.MainIcon.Name = "MainIcon"
        Me.MainIcon.Size = New System.Drawing.Size(48, 48)
        Me.MainIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MainIcon.TabIndex = 10
        Me.MainIcon.TabStop = False
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = ""
        '
        'About
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(445, 210)
        Me.Controls.Add(Me.Background)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpProvider.SetHelpKeyword(Me, "userinterface.html")
        Me.HelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.HelpProvider.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About Random Number Wizard"
        Me.Background.ResumeLayout(False)
        Me.Background.PerformLayout()
        CType(Me.MainIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AboutOK As System.Windows.Forms.Button
    Friend WithEvents MainIcon As System.Windows.Forms.PictureBox
    Friend WithEvents ProgramDescription_Label As System.Windows.Forms.Label
    Friend WithEvents ProgramWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgramCopyright As System.Windows.Forms.Label
    Friend WithEvents ProgramVersion As System.Windows.Forms.Label
    Friend WithEvents ProgramName As System.Windows.Forms.Label
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Background As VbPowerPack.BlendPanel
End Class
