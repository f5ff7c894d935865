<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox))
        Me.AboutSidePicture = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.AboutTab = New System.Windows.Forms.TabPage()
        Me.CopyrightLabel = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.LicenseTab = New System.Windows.Forms.TabPage()
        Me.LicenseTextbox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.AboutSidePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.AboutTab.SuspendLayout()
        Me.LicenseTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'AboutSidePicture
        '
        Me.AboutSidePicture.Image = CType(resources.GetObject("AboutSidePicture.Image"), System.Drawing.Image)
        Me.AboutSidePicture.Location = New System.Drawing.Point(12, 12)
        Me.AboutSidePicture.Name = "AboutSidePicture"
        Me.AboutSidePicture.Size = New System.Drawing.Size(166, 310)
        Me.AboutSidePicture.TabIndex = 0
        Me.AboutSidePicture.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.AboutTab)
        Me.TabControl1.Controls.Add(Me.LicenseTab)
        Me.TabControl1.Location = New System.Drawing.Point(185, 13)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(505, 309)
        Me.TabControl1.TabIndex = 1
        '
        'AboutTab
        '
        Me.AboutTab.Controls.Add(Me.CopyrightLabel)
        Me.AboutTab.Controls.Add(Me.TextBox2)
        Me.AboutTab.Controls.Add(Me.Label2)
        Me.AboutTab.Controls.Add(Me.LinkLabel)
        Me.AboutTab.Controls.Add(Me.Label1)
        Me.AboutTab.Controls.Add(Me.VersionLabel)
        Me.AboutTab.Controls.Add(Me.TitleLabel)
        Me.AboutTab.Location = New System.Drawing.Point(4, 25)
        Me.AboutTab.Name = "AboutTab"
        Me.AboutTab.Padding = New System.Windows.Forms.Padding(3)
        Me.AboutTab.Size = New System.Drawing.Size(497, 280)
        Me.AboutTab.TabIndex = 0
        Me.AboutTab.Text = "About DiscInsert"
        Me.AboutTab.UseVisualStyleBackColor = True
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.AutoSize = True
        Me.CopyrightLabel.Location = New System.Drawing.Point(8, 55)
        Me.CopyrightLabel.Name = "CopyrightLabel"
        Me.CopyrightLabel.Size = New System.Drawing.Size(311, 17)
        Me.CopyrightLabel.TabIndex = 6
        Me.CopyrightLabel.Text = "Copyright © 2009 DiscInsert Development Team"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(11, 203)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(480, 71)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Text = "Programming: altafen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User Interface: altafen"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 186)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Credits:"
        '
        'LinkLabel
        '
        Me.LinkLabel.AutoSize = True
        Me.LinkLabel.Location = New System.Drawing.Point(8, 160)
        Me.LinkLabel.Name = "LinkLabel"
        Me.LinkLabel.Size = New System.Drawing.Size(202, 17)
        Me.LinkLabel.TabIndex = 3
        Me.LinkLabel.TabStop = True
        Me.LinkLabel.Text = "Visit Official DiscInsert Website"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(459, 74)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Location = New System.Drawing.Point(8, 27)
        Me.VersionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(94, 17)
        Me.VersionLabel.TabIndex = 1
        Me.VersionLabel.Text = "version: 0.0.0"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(7, 7)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(91, 24)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "DiscInsert"
        '
        'LicenseTab
        '
        Me.LicenseTab.Controls.Add(Me.LicenseTextbox)
        Me.LicenseTab.Location = New System.Drawing.Point(4, 25)
        Me.LicenseTab.Name = "LicenseTab"
        Me.LicenseTab.Padding = New System.Windows.Forms.Padding(3)
        Me.LicenseTab.Size = New System.Drawing.Size(497, 280)
        Me.LicenseTab.TabIndex = 1
        Me.LicenseTab.Text = "GPL License"
        Me.LicenseTab.UseVisualStyleBackColor = True
        '
        'LicenseTextbox
        '
        Me.LicenseTextbox.Location = New System.Drawing.Point(6, 6)
        Me.LicenseTextbox.Multiline = True
        Me.LicenseTextbox.Name = "LicenseTextbox"
        Me.LicenseTextbox.ReadOnly = True
        Me.LicenseTextbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.LicenseTextbox.Size = New System.Drawing.Size(486, 268)
        Me.LicenseTextbox.TabIndex = 0
        Me.LicenseTextbox.WordWrap = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(615, 328)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 26)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Okay"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AboutBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 362)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.AboutSidePicture)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AboutBox"
        CType(Me.AboutSidePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.AboutTab.ResumeLayout(False)
        Me.AboutTab.PerformLayout()
        Me.LicenseTab.ResumeLayout(False)
        Me.LicenseTab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AboutSidePicture As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents AboutTab As System.Windows.Forms.TabPage
    Friend WithEvents LicenseTab As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents LicenseTextbox As System.Windows.Forms.TextBox
    Friend WithEvents CopyrightLabel As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

End Class
