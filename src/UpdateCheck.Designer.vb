<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateCheck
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
    Friend WithEvents UpdateInfo_Label As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents UpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents UpdateInfo As System.Windows.Forms.GroupBox
    Friend WithEvents InstalledVersion_Label As System.Windows.Forms.Label
    Friend WithEvents UpdatePicture As System.Windows.Forms.PictureBox
    Friend WithEvents LatestVersion_Label As System.Windows.Forms.Label
    Friend WithEvents DownloadUpdate As System.Windows.Forms.LinkLabel
    Friend WithEvents UpdateDetails As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Background As VbPowerPack.BlendPanel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateCheck))
        Me.UpdateInfo_Label = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Background = New VbPowerPack.BlendPanel()
        Me.UpdatePicture = New System.Windows.Forms.PictureBox()
        Me.LatestVersion_Label = New System.Windows.Forms.Label()
        Me.InstalledVersion_Label = New System.Windows.Forms.Label()
        Me.UpdateInfo = New System.Windows.Forms.GroupBox()
        Me.DownloadUpdate = New System.Windows.Forms.LinkLabel()
        Me.UpdateDetails = New System.Windows.Forms.LinkLabel()
        Me.HelpProvider = New System.Windows.Forms.HelpProvider()
        Me.Background.SuspendLayout()
        CType(Me.UpdatePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UpdateInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'UpdateInfo_Label
        '
        Me.UpdateInfo_Label.BackColor = System.Drawing.Color.Transparent
        Me.UpdateInfo_Label.Location = New System.Drawing.Point(6, 22)
        Me.UpdateInfo_Label.Name = "UpdateInfo_Label"
        Me.UpdateInfo_Label.Size = New System.Drawing.Size(342, 51)
        Me.UpdateInfo_Label.TabIndex = 0
        Me.UpdateInfo_Label.Text = "Random Number Wizard is checking galdavel.example for updates..."
        '
        'OK_Button
        '
        Me.OK_Button.BackColor = System.Drawing.Color.Transparent
        Me.OK_Button.Enabled = False
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Location = New System.Drawing.Point(9, 89)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(136, 27)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'UpdateTimer
        '
        Me.UpdateTimer.Enabled = True
        Me.UpdateTimer.Interval = 2000
        '
        'Background
        '
        Me.Background.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.ForwardDiagonal, System.Drawing.SystemColors.InactiveCaption, System.Drawing.SystemColors.Window)
        Me.Background.Controls.Add(Me.UpdatePicture)
        Me.Background.Controls.Add(Me.LatestVersion_Label)
        Me.Background.Controls.Add(Me.InstalledVersion_Label)
        Me.Background.Controls.Add(Me.UpdateInfo)
        Me.Background.Location = New System.Drawing.Point(0, 0)
        Me.Background.Name = "Background"
        Me.Background.Size = New System.Drawing.Size(384, 229)
        Me.Background.TabIndex = 4
        '
        'UpdatePicture
        '
        Me.UpdatePicture.BackColor = System.Drawing.Color.Transparent
        Me.UpdatePicture.Image = CType(resources.GetObject("UpdatePicture.Image"), System.Drawing.Image)
        Me.UpdatePicture.Location = New System.Drawing.Point(44, 18)
        Me.UpdatePicture.Name = "UpdatePicture"
        Me.UpdatePicture.Size = New System.Drawing.Size(48, 48)
        Me.UpdatePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.UpdatePicture.TabIndex = 7
        Me.UpdatePicture.TabStop = False
        '
        'LatestVersion_Label
        '
        Me.LatestVersion_Label.AutoSize = True
        Me.LatestVersion_Label.BackColor = System.Drawing.Color.Transparent
        Me.LatestVersion_Label.Location = New System.Drawing.Point(150, 46)
        Me.LatestVersion_Label.Name = "LatestVersion_Label"
        Me.LatestVersion_Label.Size = New System.Drawing.Size(96, 16)
        Me.LatestVersion_Label.TabIndex = 6
        Me.LatestVersion_Label.Text = "Latest Version:"
        '
        'InstalledVersion_Label
        '
        Me.InstalledVersion_Label.AutoSize = True
        Me.InstalledVersion_Label.BackColor = System.Drawing.Color.Transparent
        Me.InstalledVersion_Label.Location = New System.Drawing.Point(150, 19)
        Me.InstalledVersion_Label.Name = "InstalledVersion_Label"
        Me.InstalledVersion_Label.Size = New System.Drawing.Size(108, 16)
        Me.InstalledVersion_Label.TabIndex = 5
        Me.InstalledVersion_Label.Text = "Installed Version:"
        '
        'UpdateInfo
        '
        Me.UpdateInfo.BackColor = System.Drawing.Color.Transparent
        Me.UpdateInfo.Controls.Add(Me.DownloadUpdate)
        Me.UpdateInfo.Controls.Add(Me.UpdateDetails)
        Me.UpdateInfo.Controls.Add(Me.UpdateInfo_Label)
        Me.UpdateInfo.Controls.Add(Me.OK_Button)
        Me.UpdateInfo.Location = New System.Drawing.Point(11, 82)
        Me.UpdateInfo.Name = "UpdateInfo"
        Me.UpdateInfo.Size = New System.Drawing.Size(353, 129)
        Me.UpdateInfo.TabIndex = 4
        Me.UpdateInfo.TabStop = False
        Me.UpdateInfo.Text = "Update Information"
        '
        'DownloadUpdate
        '
        Me.DownloadUpdate.AutoSize = True
        Me.DownloadUpdate.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.DownloadUpdate.LinkColor = System.Drawing.Color.Blue
        Me.DownloadUpdate.Location = New System.Drawing.Point(210, 105)
        Me.DownloadUpdate.Name = "DownloadUpdate"
        Me.DownloadUpdate.Size = New System.Drawing.Size(121, 16)
        Me.DownloadUpdate.TabIndex = 4
        Me.DownloadUpdate.TabStop = True
        Me.DownloadUpdate.Text = "Download Update..."
        Me.DownloadUpdate.Visible = False
        Me.DownloadUpdate.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'UpdateDetails
        '
        Me.UpdateDetails.AutoSize = True
        Me.UpdateDetails.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.UpdateDetails.LinkColor = System.Drawing.Color.Blue
        Me.UpdateDetails.Location = New System.Drawing.Point(210, 81)
        Me.UpdateDetails.Name = "UpdateDetails"
        Me.UpdateDetails.Size = New System.Drawing.Size(137, 16)
        Me.UpdateDetails.TabIndex = 3
        Me.UpdateDetails.TabStop = True
        Me.UpdateDetails.Text = "View Update Details..."
        Me.UpdateDetails.Visible = False
        Me.UpdateDetails.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = ""
        '
        'UpdateCheck
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(376, 223)
        Me.Controls.Add(Me.Background)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpProvider.SetHelpKeyword(Me, "userinterface.html")
        Me.HelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UpdateCheck"
        Me.HelpProvider.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Random Number Wizard Update"
        Me.Background.ResumeLayout(False)
        Me.Background.PerformLayout()
        CType(Me.UpdatePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UpdateInfo.ResumeLayout(False)
        Me.UpdateInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
