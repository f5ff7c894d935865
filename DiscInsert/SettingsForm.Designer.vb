<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SettingsTabs = New System.Windows.Forms.TabControl
        Me.RipperTab = New System.Windows.Forms.TabPage
        Me.PlayerTab = New System.Windows.Forms.TabPage
        Me.AutoStartTab = New System.Windows.Forms.TabPage
        Me.OtherTab = New System.Windows.Forms.TabPage
        Me.RipperProgramLabel = New System.Windows.Forms.Label
        Me.DVDRipperProgramTextBox = New System.Windows.Forms.TextBox
        Me.RipperParametersLabel = New System.Windows.Forms.Label
        Me.DVDRipperParametersTextBox = New System.Windows.Forms.TextBox
        Me.HideDVDRipperCheckBox = New System.Windows.Forms.CheckBox
        Me.CheckDVDRipperReturnCodeCheckBox = New System.Windows.Forms.CheckBox
        Me.LocationsLabel = New System.Windows.Forms.Label
        Me.LocationsTextBox = New System.Windows.Forms.TextBox
        Me.PlayerProgramLabel = New System.Windows.Forms.Label
        Me.DVDPlayerProgramTextBox = New System.Windows.Forms.TextBox
        Me.PlayerParametersLabel = New System.Windows.Forms.Label
        Me.DVDPlayerParametersTextBox = New System.Windows.Forms.TextBox
        Me.DVDAutoStartCheckBox = New System.Windows.Forms.CheckBox
        Me.AutoStartSecondsLabel = New System.Windows.Forms.Label
        Me.DVDAutoStartSecondsUpDown = New System.Windows.Forms.NumericUpDown
        Me.AutoStartTypeLabel = New System.Windows.Forms.Label
        Me.DVDAutoStartRipRadioButton = New System.Windows.Forms.RadioButton
        Me.DVDAutoStartPlayRadioButton = New System.Windows.Forms.RadioButton
        Me.DefaultDiscDriveLabel = New System.Windows.Forms.Label
        Me.DefaultDiscDriveTextBox = New System.Windows.Forms.TextBox
        Me.LookupTimeoutLabel = New System.Windows.Forms.Label
        Me.LookupTimeoutUpDown = New System.Windows.Forms.NumericUpDown
        Me.AmazonAccessKeyLabel = New System.Windows.Forms.Label
        Me.AmazonAccessKeyTextBox = New System.Windows.Forms.TextBox
        Me.AmazonSecretKeyLabel = New System.Windows.Forms.Label
        Me.AmazonSecretKeyTextBox = New System.Windows.Forms.TextBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.CancelSettingsButton = New System.Windows.Forms.Button
        Me.SettingsTabs.SuspendLayout()
        Me.RipperTab.SuspendLayout()
        Me.PlayerTab.SuspendLayout()
        Me.AutoStartTab.SuspendLayout()
        Me.OtherTab.SuspendLayout()
        CType(Me.DVDAutoStartSecondsUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupTimeoutUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SettingsTabs
        '
        Me.SettingsTabs.Controls.Add(Me.RipperTab)
        Me.SettingsTabs.Controls.Add(Me.PlayerTab)
        Me.SettingsTabs.Controls.Add(Me.AutoStartTab)
        Me.SettingsTabs.Controls.Add(Me.OtherTab)
        Me.SettingsTabs.Location = New System.Drawing.Point(12, 12)
        Me.SettingsTabs.Name = "SettingsTabs"
        Me.SettingsTabs.SelectedIndex = 0
        Me.SettingsTabs.Size = New System.Drawing.Size(436, 286)
        Me.SettingsTabs.TabIndex = 0
        '
        'RipperTab
        '
        Me.RipperTab.Controls.Add(Me.RipperProgramLabel)
        Me.RipperTab.Controls.Add(Me.DVDRipperProgramTextBox)
        Me.RipperTab.Controls.Add(Me.RipperParametersLabel)
        Me.RipperTab.Controls.Add(Me.DVDRipperParametersTextBox)
        Me.RipperTab.Controls.Add(Me.HideDVDRipperCheckBox)
        Me.RipperTab.Controls.Add(Me.CheckDVDRipperReturnCodeCheckBox)
        Me.RipperTab.Controls.Add(Me.LocationsLabel)
        Me.RipperTab.Controls.Add(Me.LocationsTextBox)
        Me.RipperTab.Location = New System.Drawing.Point(4, 25)
        Me.RipperTab.Name = "RipperTab"
        Me.RipperTab.Padding = New System.Windows.Forms.Padding(3)
        Me.RipperTab.Size = New System.Drawing.Size(428, 257)
        Me.RipperTab.TabIndex = 0
        Me.RipperTab.Text = "Ripper"
        Me.RipperTab.UseVisualStyleBackColor = True
        '
        'RipperProgramLabel
        '
        Me.RipperProgramLabel.AutoSize = True
        Me.RipperProgramLabel.Location = New System.Drawing.Point(8, 8)
        Me.RipperProgramLabel.Name = "RipperProgramLabel"
        Me.RipperProgramLabel.Size = New System.Drawing.Size(200, 17)
        Me.RipperProgramLabel.TabIndex = 0
        Me.RipperProgramLabel.Text = "Ripper program:"
        '
        'DVDRipperProgramTextBox
        '
        Me.DVDRipperProgramTextBox.Location = New System.Drawing.Point(11, 28)
        Me.DVDRipperProgramTextBox.Name = "DVDRipperProgramTextBox"
        Me.DVDRipperProgramTextBox.Size = New System.Drawing.Size(400, 22)
        Me.DVDRipperProgramTextBox.TabIndex = 1
        '
        'RipperParametersLabel
        '
        Me.RipperParametersLabel.AutoSize = True
        Me.RipperParametersLabel.Location = New System.Drawing.Point(8, 56)
        Me.RipperParametersLabel.Name = "RipperParametersLabel"
        Me.RipperParametersLabel.Size = New System.Drawing.Size(200, 17)
        Me.RipperParametersLabel.TabIndex = 2
        Me.RipperParametersLabel.Text = "Parameters:"
        '
        'DVDRipperParametersTextBox
        '
        Me.DVDRipperParametersTextBox.Location = New System.Drawing.Point(11, 76)
        Me.DVDRipperParametersTextBox.Name = "DVDRipperParametersTextBox"
        Me.DVDRipperParametersTextBox.Size = New System.Drawing.Size(400, 22)
        Me.DVDRipperParametersTextBox.TabIndex = 3
        '
        'HideDVDRipperCheckBox
        '
        Me.HideDVDRipperCheckBox.AutoSize = True
        Me.HideDVDRipperCheckBox.Location = New System.Drawing.Point(11, 104)
        Me.HideDVDRipperCheckBox.Name = "HideDVDRipperCheckBox"
        Me.HideDVDRipperCheckBox.Size = New System.Drawing.Size(400, 21)
        Me.HideDVDRipperCheckBox.TabIndex = 4
        Me.HideDVDRipperCheckBox.Text = "Hide the ripper while it runs"
        Me.HideDVDRipperCheckBox.UseVisualStyleBackColor = True
        '
        'CheckDVDRipperReturnCodeCheckBox
        '
        Me.CheckDVDRipperReturnCodeCheckBox.AutoSize = True
        Me.CheckDVDRipperReturnCodeCheckBox.Location = New System.Drawing.Point(11, 128)
        Me.CheckDVDRipperReturnCodeCheckBox.Name = "CheckDVDRipperReturnCodeCheckBox"
        Me.CheckDVDRipperReturnCodeCheckBox.Size = New System.Drawing.Size(400, 21)
        Me.CheckDVDRipperReturnCodeCheckBox.TabIndex = 5
        Me.CheckDVDRipperReturnCodeCheckBox.Text = "Report a problem when the ripper returns an error code"
        Me.CheckDVDRipperReturnCodeCheckBox.UseVisualStyleBackColor = True
        '
        'LocationsLabel
        '
        Me.LocationsLabel.AutoSize = True
        Me.LocationsLabel.Location = New System.Drawing.Point(8, 154)
        Me.LocationsLabel.Name = "LocationsLabel"
        Me.LocationsLabel.Size = New System.Drawing.Size(260, 17)
        Me.LocationsLabel.TabIndex = 6
        Me.LocationsLabel.Text = "Rip locations (one folder a line):"
        '
        'LocationsTextBox
        '
        Me.LocationsTextBox.Multiline = True
        Me.LocationsTextBox.AcceptsReturn = True
        Me.LocationsTextBox.Location = New System.Drawing.Point(11, 174)
        Me.LocationsTextBox.Name = "LocationsTextBox"
        Me.LocationsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LocationsTextBox.Size = New System.Drawing.Size(400, 70)
        Me.LocationsTextBox.TabIndex = 7
        '
        'PlayerTab
        '
        Me.PlayerTab.Controls.Add(Me.PlayerProgramLabel)
        Me.PlayerTab.Controls.Add(Me.DVDPlayerProgramTextBox)
        Me.PlayerTab.Controls.Add(Me.PlayerParametersLabel)
        Me.PlayerTab.Controls.Add(Me.DVDPlayerParametersTextBox)
        Me.PlayerTab.Location = New System.Drawing.Point(4, 25)
        Me.PlayerTab.Name = "PlayerTab"
        Me.PlayerTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PlayerTab.Size = New System.Drawing.Size(428, 257)
        Me.PlayerTab.TabIndex = 1
        Me.PlayerTab.Text = "Player"
        Me.PlayerTab.UseVisualStyleBackColor = True
        '
        'PlayerProgramLabel
        '
        Me.PlayerProgramLabel.AutoSize = True
        Me.PlayerProgramLabel.Location = New System.Drawing.Point(8, 8)
        Me.PlayerProgramLabel.Name = "PlayerProgramLabel"
        Me.PlayerProgramLabel.Size = New System.Drawing.Size(200, 17)
        Me.PlayerProgramLabel.TabIndex = 0
        Me.PlayerProgramLabel.Text = "Player program:"
        '
        'DVDPlayerProgramTextBox
        '
        Me.DVDPlayerProgramTextBox.Location = New System.Drawing.Point(11, 28)
        Me.DVDPlayerProgramTextBox.Name = "DVDPlayerProgramTextBox"
        Me.DVDPlayerProgramTextBox.Size = New System.Drawing.Size(400, 22)
        Me.DVDPlayerProgramTextBox.TabIndex = 1
        '
        'PlayerParametersLabel
        '
        Me.PlayerParametersLabel.AutoSize = True
        Me.PlayerParametersLabel.Location = New System.Drawing.Point(8, 56)
        Me.PlayerParametersLabel.Name = "PlayerParametersLabel"
        Me.PlayerParametersLabel.Size = New System.Drawing.Size(200, 17)
        Me.PlayerParametersLabel.TabIndex = 2
        Me.PlayerParametersLabel.Text = "Parameters:"
        '
        'DVDPlayerParametersTextBox
        '
        Me.DVDPlayerParametersTextBox.Location = New System.Drawing.Point(11, 76)
        Me.DVDPlayerParametersTextBox.Name = "DVDPlayerParametersTextBox"
        Me.DVDPlayerParametersTextBox.Size = New System.Drawing.Size(400, 22)
        Me.DVDPlayerParametersTextBox.TabIndex = 3
        '
        'AutoStartTab
        '
        Me.AutoStartTab.Controls.Add(Me.DVDAutoStartCheckBox)
        Me.AutoStartTab.Controls.Add(Me.AutoStartSecondsLabel)
        Me.AutoStartTab.Controls.Add(Me.DVDAutoStartSecondsUpDown)
        Me.AutoStartTab.Controls.Add(Me.AutoStartTypeLabel)
        Me.AutoStartTab.Controls.Add(Me.DVDAutoStartRipRadioButton)
        Me.AutoStartTab.Controls.Add(Me.DVDAutoStartPlayRadioButton)
        Me.AutoStartTab.Location = New System.Drawing.Point(4, 25)
        Me.AutoStartTab.Name = "AutoStartTab"
        Me.AutoStartTab.Padding = New System.Windows.Forms.Padding(3)
        Me.AutoStartTab.Size = New System.Drawing.Size(428, 257)
        Me.AutoStartTab.TabIndex = 2
        Me.AutoStartTab.Text = "Auto Start"
        Me.AutoStartTab.UseVisualStyleBackColor = True
        '
        'DVDAutoStartCheckBox
        '
        Me.DVDAutoStartCheckBox.AutoSize = True
        Me.DVDAutoStartCheckBox.Location = New System.Drawing.Point(11, 8)
        Me.DVDAutoStartCheckBox.Name = "DVDAutoStartCheckBox"
        Me.DVDAutoStartCheckBox.Size = New System.Drawing.Size(400, 21)
        Me.DVDAutoStartCheckBox.TabIndex = 0
        Me.DVDAutoStartCheckBox.Text = "Start automatically once the disc has been read"
        Me.DVDAutoStartCheckBox.UseVisualStyleBackColor = True
        '
        'AutoStartSecondsLabel
        '
        Me.AutoStartSecondsLabel.AutoSize = True
        Me.AutoStartSecondsLabel.Location = New System.Drawing.Point(8, 36)
        Me.AutoStartSecondsLabel.Name = "AutoStartSecondsLabel"
        Me.AutoStartSecondsLabel.Size = New System.Drawing.Size(200, 17)
        Me.AutoStartSecondsLabel.TabIndex = 1
        Me.AutoStartSecondsLabel.Text = "Seconds to wait:"
        '
        'DVDAutoStartSecondsUpDown
        '
        Me.DVDAutoStartSecondsUpDown.Location = New System.Drawing.Point(11, 56)
        Me.DVDAutoStartSecondsUpDown.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.DVDAutoStartSecondsUpDown.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DVDAutoStartSecondsUpDown.Name = "DVDAutoStartSecondsUpDown"
        Me.DVDAutoStartSecondsUpDown.Size = New System.Drawing.Size(80, 22)
        Me.DVDAutoStartSecondsUpDown.TabIndex = 2
        '
        'AutoStartTypeLabel
        '
        Me.AutoStartTypeLabel.AutoSize = True
        Me.AutoStartTypeLabel.Location = New System.Drawing.Point(8, 86)
        Me.AutoStartTypeLabel.Name = "AutoStartTypeLabel"
        Me.AutoStartTypeLabel.Size = New System.Drawing.Size(200, 17)
        Me.AutoStartTypeLabel.TabIndex = 3
        Me.AutoStartTypeLabel.Text = "Then:"
        '
        'DVDAutoStartRipRadioButton
        '
        Me.DVDAutoStartRipRadioButton.AutoSize = True
        Me.DVDAutoStartRipRadioButton.Location = New System.Drawing.Point(11, 106)
        Me.DVDAutoStartRipRadioButton.Name = "DVDAutoStartRipRadioButton"
        Me.DVDAutoStartRipRadioButton.Size = New System.Drawing.Size(60, 21)
        Me.DVDAutoStartRipRadioButton.TabIndex = 4
        Me.DVDAutoStartRipRadioButton.Text = "Rip"
        Me.DVDAutoStartRipRadioButton.UseVisualStyleBackColor = True
        '
        'DVDAutoStartPlayRadioButton
        '
        Me.DVDAutoStartPlayRadioButton.AutoSize = True
        Me.DVDAutoStartPlayRadioButton.Location = New System.Drawing.Point(81, 106)
        Me.DVDAutoStartPlayRadioButton.Name = "DVDAutoStartPlayRadioButton"
        Me.DVDAutoStartPlayRadioButton.Size = New System.Drawing.Size(60, 21)
        Me.DVDAutoStartPlayRadioButton.TabIndex = 5
        Me.DVDAutoStartPlayRadioButton.Text = "Play"
        Me.DVDAutoStartPlayRadioButton.UseVisualStyleBackColor = True
        '
        'OtherTab
        '
        Me.OtherTab.Controls.Add(Me.DefaultDiscDriveLabel)
        Me.OtherTab.Controls.Add(Me.DefaultDiscDriveTextBox)
        Me.OtherTab.Controls.Add(Me.LookupTimeoutLabel)
        Me.OtherTab.Controls.Add(Me.LookupTimeoutUpDown)
        Me.OtherTab.Controls.Add(Me.AmazonAccessKeyLabel)
        Me.OtherTab.Controls.Add(Me.AmazonAccessKeyTextBox)
        Me.OtherTab.Controls.Add(Me.AmazonSecretKeyLabel)
        Me.OtherTab.Controls.Add(Me.AmazonSecretKeyTextBox)
        Me.OtherTab.Location = New System.Drawing.Point(4, 25)
        Me.OtherTab.Name = "OtherTab"
        Me.OtherTab.Padding = New System.Windows.Forms.Padding(3)
        Me.OtherTab.Size = New System.Drawing.Size(428, 257)
        Me.OtherTab.TabIndex = 3
        Me.OtherTab.Text = "Other"
        Me.OtherTab.UseVisualStyleBackColor = True
        '
        'DefaultDiscDriveLabel
        '
        Me.DefaultDiscDriveLabel.AutoSize = True
        Me.DefaultDiscDriveLabel.Location = New System.Drawing.Point(8, 8)
        Me.DefaultDiscDriveLabel.Name = "DefaultDiscDriveLabel"
        Me.DefaultDiscDriveLabel.Size = New System.Drawing.Size(200, 17)
        Me.DefaultDiscDriveLabel.TabIndex = 0
        Me.DefaultDiscDriveLabel.Text = "Default disc drive letter:"
        '
        'DefaultDiscDriveTextBox
        '
        Me.DefaultDiscDriveTextBox.Location = New System.Drawing.Point(11, 28)
        Me.DefaultDiscDriveTextBox.Name = "DefaultDiscDriveTextBox"
        Me.DefaultDiscDriveTextBox.Size = New System.Drawing.Size(40, 22)
        Me.DefaultDiscDriveTextBox.TabIndex = 1
        '
        'LookupTimeoutLabel
        '
        Me.LookupTimeoutLabel.AutoSize = True
        Me.LookupTimeoutLabel.Location = New System.Drawing.Point(8, 56)
        Me.LookupTimeoutLabel.Name = "LookupTimeoutLabel"
        Me.LookupTimeoutLabel.Size = New System.Drawing.Size(200, 17)
        Me.LookupTimeoutLabel.TabIndex = 2
        Me.LookupTimeoutLabel.Text = "Lookup timeout (seconds):"
        '
        'LookupTimeoutUpDown
        '
        Me.LookupTimeoutUpDown.Location = New System.Drawing.Point(11, 76)
        Me.LookupTimeoutUpDown.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.LookupTimeoutUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LookupTimeoutUpDown.Name = "LookupTimeoutUpDown"
        Me.LookupTimeoutUpDown.Size = New System.Drawing.Size(80, 22)
        Me.LookupTimeoutUpDown.TabIndex = 3
        '
        'AmazonAccessKeyLabel
        '
        Me.AmazonAccessKeyLabel.AutoSize = True
        Me.AmazonAccessKeyLabel.Location = New System.Drawing.Point(8, 104)
        Me.AmazonAccessKeyLabel.Name = "AmazonAccessKeyLabel"
        Me.AmazonAccessKeyLabel.Size = New System.Drawing.Size(200, 17)
        Me.AmazonAccessKeyLabel.TabIndex = 4
        Me.AmazonAccessKeyLabel.Text = "Amazon access key:"
        '
        'AmazonAccessKeyTextBox
        '
        Me.AmazonAccessKeyTextBox.Location = New System.Drawing.Point(11, 124)
        Me.AmazonAccessKeyTextBox.Name = "AmazonAccessKeyTextBox"
        Me.AmazonAccessKeyTextBox.Size = New System.Drawing.Size(400, 22)
        Me.AmazonAccessKeyTextBox.TabIndex = 5
        '
        'AmazonSecretKeyLabel
        '
        Me.AmazonSecretKeyLabel.AutoSize = True
        Me.AmazonSecretKeyLabel.Location = New System.Drawing.Point(8, 152)
        Me.AmazonSecretKeyLabel.Name = "AmazonSecretKeyLabel"
        Me.AmazonSecretKeyLabel.Size = New System.Drawing.Size(200, 17)
        Me.AmazonSecretKeyLabel.TabIndex = 6
        Me.AmazonSecretKeyLabel.Text = "Amazon secret key:"
        '
        'AmazonSecretKeyTextBox
        '
        Me.AmazonSecretKeyTextBox.Location = New System.Drawing.Point(11, 172)
        Me.AmazonSecretKeyTextBox.Name = "AmazonSecretKeyTextBox"
        Me.AmazonSecretKeyTextBox.Size = New System.Drawing.Size(400, 22)
        Me.AmazonSecretKeyTextBox.TabIndex = 7
        '
        'SaveButton
        '
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.Location = New System.Drawing.Point(262, 304)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 26)
        Me.SaveButton.TabIndex = 1
        Me.SaveButton.Text = "OK"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CancelSettingsButton
        '
        Me.CancelSettingsButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelSettingsButton.Location = New System.Drawing.Point(343, 304)
        Me.CancelSettingsButton.Name = "CancelSettingsButton"
        Me.CancelSettingsButton.Size = New System.Drawing.Size(75, 26)
        Me.CancelSettingsButton.TabIndex = 2
        Me.CancelSettingsButton.Text = "Cancel"
        Me.CancelSettingsButton.UseVisualStyleBackColor = True
        '
        'SettingsForm
        '
        Me.AcceptButton = Me.SaveButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelSettingsButton
        Me.ClientSize = New System.Drawing.Size(460, 342)
        Me.Controls.Add(Me.CancelSettingsButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.SettingsTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.SettingsTabs.ResumeLayout(False)
        Me.RipperTab.ResumeLayout(False)
        Me.RipperTab.PerformLayout()
        Me.PlayerTab.ResumeLayout(False)
        Me.PlayerTab.PerformLayout()
        Me.AutoStartTab.ResumeLayout(False)
        Me.AutoStartTab.PerformLayout()
        Me.OtherTab.ResumeLayout(False)
        Me.OtherTab.PerformLayout()
        CType(Me.DVDAutoStartSecondsUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupTimeoutUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SettingsTabs As System.Windows.Forms.TabControl
    Friend WithEvents RipperTab As System.Windows.Forms.TabPage
    Friend WithEvents PlayerTab As System.Windows.Forms.TabPage
    Friend WithEvents AutoStartTab As System.Windows.Forms.TabPage
    Friend WithEvents OtherTab As System.Windows.Forms.TabPage
    Friend WithEvents RipperProgramLabel As System.Windows.Forms.Label
    Friend WithEvents DVDRipperProgramTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RipperParametersLabel As System.Windows.Forms.Label
    Friend WithEvents DVDRipperParametersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HideDVDRipperCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDVDRipperReturnCodeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LocationsLabel As System.Windows.Forms.Label
    Friend WithEvents LocationsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlayerProgramLabel As System.Windows.Forms.Label
    Friend WithEvents DVDPlayerProgramTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlayerParametersLabel As System.Windows.Forms.Label
    Friend WithEvents DVDPlayerParametersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DVDAutoStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoStartSecondsLabel As System.Windows.Forms.Label
    Friend WithEvents DVDAutoStartSecondsUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents AutoStartTypeLabel As System.Windows.Forms.Label
    Friend WithEvents DVDAutoStartRipRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DVDAutoStartPlayRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DefaultDiscDriveLabel As System.Windows.Forms.Label
    Friend WithEvents DefaultDiscDriveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LookupTimeoutLabel As System.Windows.Forms.Label
    Friend WithEvents LookupTimeoutUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents AmazonAccessKeyLabel As System.Windows.Forms.Label
    Friend WithEvents AmazonAccessKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmazonSecretKeyLabel As System.Windows.Forms.Label
    Friend WithEvents AmazonSecretKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CancelSettingsButton As System.Windows.Forms.Button

End Class
