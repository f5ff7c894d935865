<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.BoxArt = New System.Windows.Forms.PictureBox
        Me.DVDTitleTextBox = New System.Windows.Forms.TextBox
        Me.DVDTitleLabel = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GetHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadDocumentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisitForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubmitASupportTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LookupTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LoadingTitleLabel = New System.Windows.Forms.Label
        Me.BoxArtLabel = New System.Windows.Forms.Label
        Me.DVDInfoTitleDirector = New System.Windows.Forms.Label
        Me.DVDInfoTitleGenre = New System.Windows.Forms.Label
        Me.DVDInfoTitleRating = New System.Windows.Forms.Label
        Me.DVDInfoTitleReleased = New System.Windows.Forms.Label
        Me.DVDInfoTitleActors = New System.Windows.Forms.Label
        Me.DVDInfoDirector = New System.Windows.Forms.Label
        Me.DVDInfoGenre = New System.Windows.Forms.Label
        Me.DVDInfoRating = New System.Windows.Forms.Label
        Me.DVDInfoReleased = New System.Windows.Forms.Label
        Me.DVDInfoActors = New System.Windows.Forms.Label
        Me.RipButton = New System.Windows.Forms.Button
        Me.PlayButton = New System.Windows.Forms.Button
        Me.NoRippingSpaceLabel = New System.Windows.Forms.Label
        Me.AutoStartLabel = New System.Windows.Forms.Label
        Me.AutoStartProgress = New System.Windows.Forms.ProgressBar
        Me.AutoPlayTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CheckProcessTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RunningProgressBar = New System.Windows.Forms.ProgressBar
        Me.RunningLabel = New System.Windows.Forms.Label
        Me.player = New AxWMPLib.AxWindowsMediaPlayer
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.BoxArt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BoxArt
        '
        Me.BoxArt.Location = New System.Drawing.Point(12, 37)
        Me.BoxArt.Name = "BoxArt"
        Me.BoxArt.Size = New System.Drawing.Size(314, 346)
        Me.BoxArt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BoxArt.TabIndex = 1
        Me.BoxArt.TabStop = False
        Me.BoxArt.Visible = False
        '
        'DVDTitleTextBox
        '
        Me.DVDTitleTextBox.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDTitleTextBox.Location = New System.Drawing.Point(349, 65)
        Me.DVDTitleTextBox.Name = "DVDTitleTextBox"
        Me.DVDTitleTextBox.Size = New System.Drawing.Size(369, 35)
        Me.DVDTitleTextBox.TabIndex = 2
        Me.DVDTitleTextBox.Visible = False
        '
        'DVDTitleLabel
        '
        Me.DVDTitleLabel.AutoSize = True
        Me.DVDTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDTitleLabel.Location = New System.Drawing.Point(344, 37)
        Me.DVDTitleLabel.Name = "DVDTitleLabel"
        Me.DVDTitleLabel.Size = New System.Drawing.Size(102, 25)
        Me.DVDTitleLabel.TabIndex = 3
        Me.DVDTitleLabel.Text = "DVD Title:"
        Me.DVDTitleLabel.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(730, 28)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ConfigToolStripMenuItem
        '
        Me.ConfigToolStripMenuItem.Name = "ConfigToolStripMenuItem"
        Me.ConfigToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.ConfigToolStripMenuItem.Text = "Config"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetHelpToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'GetHelpToolStripMenuItem
        '
        Me.GetHelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadDocumentationToolStripMenuItem, Me.VisitForumsToolStripMenuItem, Me.SubmitASupportTicketToolStripMenuItem})
        Me.GetHelpToolStripMenuItem.Name = "GetHelpToolStripMenuItem"
        Me.GetHelpToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.GetHelpToolStripMenuItem.Text = "Get Help"
        '
        'ReadDocumentationToolStripMenuItem
        '
        Me.ReadDocumentationToolStripMenuItem.Name = "ReadDocumentationToolStripMenuItem"
        Me.ReadDocumentationToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.ReadDocumentationToolStripMenuItem.Text = "Read Documentation"
        '
        'VisitForumsToolStripMenuItem
        '
        Me.VisitForumsToolStripMenuItem.Name = "VisitForumsToolStripMenuItem"
        Me.VisitForumsToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.VisitForumsToolStripMenuItem.Text = "Visit Forums"
        '
        'SubmitASupportTicketToolStripMenuItem
        '
        Me.SubmitASupportTicketToolStripMenuItem.Name = "SubmitASupportTicketToolStripMenuItem"
        Me.SubmitASupportTicketToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.SubmitASupportTicketToolStripMenuItem.Text = "Submit A Bug"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'LookupTimer
        '
        Me.LookupTimer.Interval = 500
        '
        'LoadingTitleLabel
        '
        Me.LoadingTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadingTitleLabel.Location = New System.Drawing.Point(17, 37)
        Me.LoadingTitleLabel.Name = "LoadingTitleLabel"
        Me.LoadingTitleLabel.Size = New System.Drawing.Size(701, 346)
        Me.LoadingTitleLabel.TabIndex = 6
        Me.LoadingTitleLabel.Text = "Downloading DVD Info..."
        Me.LoadingTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxArtLabel
        '
        Me.BoxArtLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxArtLabel.Location = New System.Drawing.Point(12, 139)
        Me.BoxArtLabel.Name = "BoxArtLabel"
        Me.BoxArtLabel.Size = New System.Drawing.Size(314, 113)
        Me.BoxArtLabel.TabIndex = 7
        Me.BoxArtLabel.Text = "Searching For Box Art..."
        Me.BoxArtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BoxArtLabel.Visible = False
        '
        'DVDInfoTitleDirector
        '
        Me.DVDInfoTitleDirector.AutoSize = True
        Me.DVDInfoTitleDirector.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoTitleDirector.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DVDInfoTitleDirector.Location = New System.Drawing.Point(349, 103)
        Me.DVDInfoTitleDirector.Name = "DVDInfoTitleDirector"
        Me.DVDInfoTitleDirector.Size = New System.Drawing.Size(84, 20)
        Me.DVDInfoTitleDirector.TabIndex = 8
        Me.DVDInfoTitleDirector.Text = "Director:"
        Me.DVDInfoTitleDirector.Visible = False
        '
        'DVDInfoTitleGenre
        '
        Me.DVDInfoTitleGenre.AutoSize = True
        Me.DVDInfoTitleGenre.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoTitleGenre.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DVDInfoTitleGenre.Location = New System.Drawing.Point(349, 123)
        Me.DVDInfoTitleGenre.Name = "DVDInfoTitleGenre"
        Me.DVDInfoTitleGenre.Size = New System.Drawing.Size(66, 20)
        Me.DVDInfoTitleGenre.TabIndex = 9
        Me.DVDInfoTitleGenre.Text = "Genre:"
        Me.DVDInfoTitleGenre.Visible = False
        '
        'DVDInfoTitleRating
        '
        Me.DVDInfoTitleRating.AutoSize = True
        Me.DVDInfoTitleRating.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoTitleRating.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DVDInfoTitleRating.Location = New System.Drawing.Point(349, 143)
        Me.DVDInfoTitleRating.Name = "DVDInfoTitleRating"
        Me.DVDInfoTitleRating.Size = New System.Drawing.Size(126, 20)
        Me.DVDInfoTitleRating.TabIndex = 10
        Me.DVDInfoTitleRating.Text = "MPAA Rating:"
        Me.DVDInfoTitleRating.Visible = False
        '
        'DVDInfoTitleReleased
        '
        Me.DVDInfoTitleReleased.AutoSize = True
        Me.DVDInfoTitleReleased.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoTitleReleased.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DVDInfoTitleReleased.Location = New System.Drawing.Point(349, 163)
        Me.DVDInfoTitleReleased.Name = "DVDInfoTitleReleased"
        Me.DVDInfoTitleReleased.Size = New System.Drawing.Size(93, 20)
        Me.DVDInfoTitleReleased.TabIndex = 11
        Me.DVDInfoTitleReleased.Text = "Released:"
        Me.DVDInfoTitleReleased.Visible = False
        '
        'DVDInfoTitleActors
        '
        Me.DVDInfoTitleActors.AutoSize = True
        Me.DVDInfoTitleActors.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoTitleActors.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DVDInfoTitleActors.Location = New System.Drawing.Point(349, 183)
        Me.DVDInfoTitleActors.Name = "DVDInfoTitleActors"
        Me.DVDInfoTitleActors.Size = New System.Drawing.Size(117, 20)
        Me.DVDInfoTitleActors.TabIndex = 12
        Me.DVDInfoTitleActors.Text = "Lead Actors:"
        Me.DVDInfoTitleActors.Visible = False
        '
        'DVDInfoDirector
        '
        Me.DVDInfoDirector.AutoSize = True
        Me.DVDInfoDirector.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoDirector.Location = New System.Drawing.Point(430, 103)
        Me.DVDInfoDirector.Name = "DVDInfoDirector"
        Me.DVDInfoDirector.Size = New System.Drawing.Size(75, 20)
        Me.DVDInfoDirector.TabIndex = 13
        Me.DVDInfoDirector.Text = "Director:"
        Me.DVDInfoDirector.Visible = False
        '
        'DVDInfoGenre
        '
        Me.DVDInfoGenre.AutoSize = True
        Me.DVDInfoGenre.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoGenre.Location = New System.Drawing.Point(412, 123)
        Me.DVDInfoGenre.Name = "DVDInfoGenre"
        Me.DVDInfoGenre.Size = New System.Drawing.Size(75, 20)
        Me.DVDInfoGenre.TabIndex = 14
        Me.DVDInfoGenre.Text = "Director:"
        Me.DVDInfoGenre.Visible = False
        '
        'DVDInfoRating
        '
        Me.DVDInfoRating.AutoSize = True
        Me.DVDInfoRating.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoRating.Location = New System.Drawing.Point(472, 143)
        Me.DVDInfoRating.Name = "DVDInfoRating"
        Me.DVDInfoRating.Size = New System.Drawing.Size(75, 20)
        Me.DVDInfoRating.TabIndex = 15
        Me.DVDInfoRating.Text = "Director:"
        Me.DVDInfoRating.Visible = False
        '
        'DVDInfoReleased
        '
        Me.DVDInfoReleased.AutoSize = True
        Me.DVDInfoReleased.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoReleased.Location = New System.Drawing.Point(439, 163)
        Me.DVDInfoReleased.Name = "DVDInfoReleased"
        Me.DVDInfoReleased.Size = New System.Drawing.Size(75, 20)
        Me.DVDInfoReleased.TabIndex = 16
        Me.DVDInfoReleased.Text = "Director:"
        Me.DVDInfoReleased.Visible = False
        '
        'DVDInfoActors
        '
        Me.DVDInfoActors.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDInfoActors.Location = New System.Drawing.Point(353, 183)
        Me.DVDInfoActors.Name = "DVDInfoActors"
        Me.DVDInfoActors.Size = New System.Drawing.Size(365, 69)
        Me.DVDInfoActors.TabIndex = 17
        Me.DVDInfoActors.Text = "                      Director:"
        Me.DVDInfoActors.Visible = False
        '
        'RipButton
        '
        Me.RipButton.Font = New System.Drawing.Font("Tahoma", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RipButton.Location = New System.Drawing.Point(375, 279)
        Me.RipButton.Name = "RipButton"
        Me.RipButton.Size = New System.Drawing.Size(130, 77)
        Me.RipButton.TabIndex = 18
        Me.RipButton.Text = "Rip"
        Me.RipButton.UseVisualStyleBackColor = True
        Me.RipButton.Visible = False
        '
        'PlayButton
        '
        Me.PlayButton.Font = New System.Drawing.Font("Tahoma", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayButton.Location = New System.Drawing.Point(556, 279)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(130, 77)
        Me.PlayButton.TabIndex = 19
        Me.PlayButton.Text = "Play"
        Me.PlayButton.UseVisualStyleBackColor = True
        Me.PlayButton.Visible = False
        '
        'NoRippingSpaceLabel
        '
        Me.NoRippingSpaceLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NoRippingSpaceLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NoRippingSpaceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoRippingSpaceLabel.ForeColor = System.Drawing.Color.White
        Me.NoRippingSpaceLabel.Location = New System.Drawing.Point(362, 279)
        Me.NoRippingSpaceLabel.Name = "NoRippingSpaceLabel"
        Me.NoRippingSpaceLabel.Size = New System.Drawing.Size(157, 76)
        Me.NoRippingSpaceLabel.TabIndex = 20
        Me.NoRippingSpaceLabel.Text = "There's not enough hard drive space anywhere to rip this DVD."
        Me.NoRippingSpaceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoRippingSpaceLabel.Visible = False
        '
        'AutoStartLabel
        '
        Me.AutoStartLabel.Location = New System.Drawing.Point(332, 366)
        Me.AutoStartLabel.Name = "AutoStartLabel"
        Me.AutoStartLabel.Size = New System.Drawing.Size(271, 17)
        Me.AutoStartLabel.TabIndex = 21
        Me.AutoStartLabel.Text = "(Automatically playing in 30 seconds...)"
        Me.AutoStartLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AutoStartLabel.Visible = False
        '
        'AutoStartProgress
        '
        Me.AutoStartProgress.Location = New System.Drawing.Point(609, 364)
        Me.AutoStartProgress.Name = "AutoStartProgress"
        Me.AutoStartProgress.Size = New System.Drawing.Size(95, 23)
        Me.AutoStartProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AutoStartProgress.TabIndex = 22
        Me.AutoStartProgress.Value = 100
        Me.AutoStartProgress.Visible = False
        '
        'AutoPlayTimer
        '
        Me.AutoPlayTimer.Interval = 1000
        '
        'CheckProcessTimer
        '
        Me.CheckProcessTimer.Interval = 1000
        '
        'RunningProgressBar
        '
        Me.RunningProgressBar.Enabled = False
        Me.RunningProgressBar.Location = New System.Drawing.Point(178, 183)
        Me.RunningProgressBar.Name = "RunningProgressBar"
        Me.RunningProgressBar.Size = New System.Drawing.Size(375, 28)
        Me.RunningProgressBar.Step = 100
        Me.RunningProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.RunningProgressBar.TabIndex = 23
        Me.RunningProgressBar.Visible = False
        '
        'RunningLabel
        '
        Me.RunningLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunningLabel.Location = New System.Drawing.Point(0, 141)
        Me.RunningLabel.Name = "RunningLabel"
        Me.RunningLabel.Size = New System.Drawing.Size(730, 111)
        Me.RunningLabel.TabIndex = 24
        Me.RunningLabel.Text = "Playing DVD"
        Me.RunningLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RunningLabel.Visible = False
        '
        'player
        '
        Me.player.Enabled = True
        Me.player.Location = New System.Drawing.Point(718, 31)
        Me.player.Name = "player"
        Me.player.OcxState = CType(resources.GetObject("player.OcxState"), System.Windows.Forms.AxHost.State)
        Me.player.Size = New System.Drawing.Size(12, 10)
        Me.player.TabIndex = 25
        Me.player.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(152, 24)
        Me.ToolStripMenuItem1.Text = "Donate"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(730, 395)
        Me.Controls.Add(Me.player)
        Me.Controls.Add(Me.RunningProgressBar)
        Me.Controls.Add(Me.RunningLabel)
        Me.Controls.Add(Me.AutoStartProgress)
        Me.Controls.Add(Me.AutoStartLabel)
        Me.Controls.Add(Me.NoRippingSpaceLabel)
        Me.Controls.Add(Me.PlayButton)
        Me.Controls.Add(Me.RipButton)
        Me.Controls.Add(Me.DVDInfoReleased)
        Me.Controls.Add(Me.DVDInfoRating)
        Me.Controls.Add(Me.DVDInfoGenre)
        Me.Controls.Add(Me.DVDInfoDirector)
        Me.Controls.Add(Me.DVDInfoTitleActors)
        Me.Controls.Add(Me.DVDInfoTitleReleased)
        Me.Controls.Add(Me.DVDInfoTitleRating)
        Me.Controls.Add(Me.DVDInfoTitleGenre)
        Me.Controls.Add(Me.DVDInfoTitleDirector)
        Me.Controls.Add(Me.BoxArtLabel)
        Me.Controls.Add(Me.DVDTitleLabel)
        Me.Controls.Add(Me.DVDTitleTextBox)
        Me.Controls.Add(Me.BoxArt)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.DVDInfoActors)
        Me.Controls.Add(Me.LoadingTitleLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DiscInsert"
        CType(Me.BoxArt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BoxArt As System.Windows.Forms.PictureBox
    Friend WithEvents DVDTitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DVDTitleLabel As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LookupTimer As System.Windows.Forms.Timer
    Friend WithEvents LoadingTitleLabel As System.Windows.Forms.Label
    Friend WithEvents BoxArtLabel As System.Windows.Forms.Label
    Friend WithEvents DVDInfoTitleDirector As System.Windows.Forms.Label
    Friend WithEvents DVDInfoTitleGenre As System.Windows.Forms.Label
    Friend WithEvents DVDInfoTitleRating As System.Windows.Forms.Label
    Friend WithEvents DVDInfoTitleReleased As System.Windows.Forms.Label
    Friend WithEvents DVDInfoTitleActors As System.Windows.Forms.Label
    Friend WithEvents DVDInfoDirector As System.Windows.Forms.Label
    Friend WithEvents DVDInfoGenre As System.Windows.Forms.Label
    Friend WithEvents DVDInfoRating As System.Windows.Forms.Label
    Friend WithEvents DVDInfoReleased As System.Windows.Forms.Label
    Friend WithEvents DVDInfoActors As System.Windows.Forms.Label
    Friend WithEvents RipButton As System.Windows.Forms.Button
    Friend WithEvents PlayButton As System.Windows.Forms.Button
    Friend WithEvents NoRippingSpaceLabel As System.Windows.Forms.Label
    Friend WithEvents AutoStartLabel As System.Windows.Forms.Label
    Friend WithEvents AutoStartProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents AutoPlayTimer As System.Windows.Forms.Timer
    Friend WithEvents CheckProcessTimer As System.Windows.Forms.Timer
    Friend WithEvents RunningProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents RunningLabel As System.Windows.Forms.Label
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents player As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ReadDocumentationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubmitASupportTicketToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
