Imports Microsoft.VisualBasic

''' <summary>
''' The program's jobs, each through MainForm as the program runs it.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub LookupShowsTheDiscsDetailsAndPlay()
        Using Desk As New Desk()
            Desk.InsertSampleDisc("NightOfTheLivingDead")
            Dim Form As MainForm = Desk.Open(Function(F) F.PlayButton.Visible)

            Assert.Equal("Night of the Living Dead", Form.DVDTitleTextBox.Text)
            Assert.Equal("George A. Romero", Form.DVDInfoDirector.Text)
            Assert.Equal("Horror", Form.DVDInfoGenre.Text)
            Assert.Equal("Unrated", Form.DVDInfoRating.Text)
            Assert.Equal("10/1/1968", Form.DVDInfoReleased.Text)
            ' Trimmed so that whitespace around the cast list does not count; the lead actor
            ' checked next is the first name in that list.
            Assert.Equal("Duane Jones;Judith O'Dea;Karl Hardman", Form.DVDInfoActors.Text.Trim())
            Assert.Equal("Duane Jones", Desk.Field("DVDLeadActor"))
            Assert.False(Form.LoadingTitleLabel.Visible)
            Assert.Empty(Desk.Messages)
        End Using
    End Sub

    <Theory>
    <InlineData("Audio", "This disc appears to be an audio CD.")>
    <InlineData("Data", "This disc does not appear to be a DVD.")>
    <InlineData(Nothing, "Error Accessing Disc: There was a problem accessing the disc.")>
    Public Sub LookupReportsADiscItCannotShow(ByVal FileType As String, ByVal Message As String)
        Using Desk As New Desk()
            If FileType IsNot Nothing Then Desk.InsertDisc("Name=Disc", "FileType=" & FileType)
            ' Desk's watcher closes each message box as it comes up and records it as caption,
            ' colon and text, so entry 0 is the first box the form showed.
            Dim Form As MainForm = Desk.Open(Function(F) Desk.Messages.Count > 0)

            Assert.Contains(Message, Desk.Messages(0))
            Assert.False(Form.LookupTimer.Enabled)
            Assert.False(Form.PlayButton.Visible)
            Assert.True(Form.LoadingTitleLabel.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData("NightOfTheLivingDead", "sample/secret+Key0123456789", "http://ecs.amazonaws.com/images/NightOfTheLivingDead.png")>
    <InlineData("HisGirlFriday", "sample/secret+Key0123456789", Nothing)>
    <InlineData("NightOfTheLivingDead", "not the secret key", Nothing)>
    Public Sub BoxArtIsSearchedByTheDiscsOwnTitle(ByVal Disc As String, ByVal SecretKey As String, ByVal Picture As String)
        Using Desk As New Desk()
            Desk.StartProductService()
            Desk.InsertSampleDisc(Disc)
            My.Settings.AmazonAccessKey = "DISCINSERTSAMPLEKEY"
            My.Settings.AmazonSecretKey = SecretKey
            ' The wait ends at either outcome: the picture box showing, or the label leaving its
            ' searching text.
            Dim Form As MainForm = Desk.Open(Function(F) F.BoxArt.Visible OrElse F.BoxArtLabel.Text <> "Searching For Box Art...")

            If Picture Is Nothing Then
                Assert.Equal("Could Not Find Box Art For This DVD", Form.BoxArtLabel.Text)
                Assert.False(Form.BoxArt.Visible)
            Else
                Assert.Equal(Picture, Form.BoxArt.ImageLocation)
                ' The stand-in's picture, fetched through it: not the box's loading or error image.
                Desk.WaitFor(Function() Form.BoxArt.Image IsNot Nothing AndAlso Form.BoxArt.Image.Size = New Drawing.Size(120, 170))
            End If
        End Using
    End Sub

    <Fact>
    Public Sub SettingsDialogStoresWhatIsTypedAndMainFormReadsIt()
        Using Desk As New Desk()
            ' An empty drive setting makes the form ask for one in a message box, and OnDialog
            ' then fills in the settings dialog that follows; Recorder makes /bin/sh write the
            ' expanded %t to played.txt.
            My.Settings.DefaultDiscDrive = ""
            Desk.InsertSampleDisc("HisGirlFriday")
            Desk.OnDialog = Sub(Dialog)
                                Dim Settings As SettingsForm = Dialog
                                Settings.DefaultDiscDriveTextBox.Text = "E"
                                Settings.DVDPlayerProgramTextBox.Text = "/bin/sh"
                                Settings.DVDPlayerParametersTextBox.Text = Desk.Recorder("played.txt", "%t")
                                Settings.SaveButton.PerformClick()
                            End Sub
            Dim Form As MainForm = Desk.Open(Function(F) F.PlayButton.Visible)

            Assert.Contains("Please configure a default disc drive", Desk.Messages(0))
            Assert.Equal("His Girl Friday", Form.DVDTitleTextBox.Text)
            ' Reload rereads the stored file, so the asserts after it check what Save wrote rather
            ' than the values held in memory.
            My.Settings.Reload()
            Assert.Equal("E", My.Settings.DefaultDiscDrive)
            Assert.Equal("http://webservices.amazon.com/AWSECommerceService/2009-03-31", My.Settings.AmazonNamespace)
            Form.PlayButton.PerformClick()
            Assert.Equal("His Girl Friday", Desk.Recorded("played.txt"))

            ' Cancel leaves the settings as they were; the dialog shows them again when it opens.
            Dim Shown As String = Nothing
            Desk.OnDialog = Sub(Dialog)
                                Dim Settings As SettingsForm = Dialog
                                Shown = Settings.DefaultDiscDriveTextBox.Text
                                Settings.DefaultDiscDriveTextBox.Text = "F"
                                Settings.CancelSettingsButton.PerformClick()
                            End Sub
            ' The watcher only handles modal dialogs and hands one to OnDialog a tick after it
            ' first sees it; since Shown is read right after this click, the dialog has been shown
            ' and cancelled within it.
            Form.ConfigToolStripMenuItem.PerformClick()
            Assert.Equal("E", Shown)
            Assert.Equal("E", My.Settings.DefaultDiscDrive)
        End Using
    End Sub

    <Fact>
    Public Sub PlayStartsThePlayerAndEnablesTheButtonsWhenItExits()
        Using Desk As New Desk()
            Desk.InsertSampleDisc("NightOfTheLivingDead")
            My.Settings.DVDPlayerProgram = "/bin/sh"
            ' The expected line shows what each placeholder becomes: %t title, %D director, %a
            ' lead actor, %g genre, %r release date, %m rating and %d the drive E, while %o stays
            ' as typed when playing and %% gives one %.
            My.Settings.DVDPlayerParameters = Desk.Recorder("played.txt", "%t/%D/%a/%g/%r/%m/%d/%o/100%%")
            Dim Form As MainForm = Desk.Open(Function(F) F.PlayButton.Visible)

            Form.PlayButton.PerformClick()
            ' The recorder sleeps one second before it exits, which keeps the player running long
            ' enough to see the button disabled and the running label set.
            Assert.False(Form.PlayButton.Enabled)
            Assert.Equal("Playing DVD", Form.RunningLabel.Text)
            Assert.Equal("Night of the Living Dead/George A. Romero/Duane Jones/Horror/10/1/1968/Unrated/E/%o/100%", Desk.Recorded("played.txt"))
            Desk.WaitFor(Function() Form.PlayButton.Enabled)
            Assert.False(Form.RunningLabel.Visible)
            Assert.Empty(Desk.Messages)
        End Using
    End Sub

    <Theory>
    <InlineData(0, "Rip Successful!: Night of the Living Dead appears to have been ripped successfully!")>
    <InlineData(3, "Ripping Problem: There appears to have been a problem while ripping Night of the Living Dead")>
    Public Sub RipStartsTheRipperWithTheRipLocationAndReportsTheOutcome(ByVal ExitCode As Integer, ByVal Message As String)
        Using Desk As New Desk()
            Desk.InsertSampleDisc("NightOfTheLivingDead")
            My.Settings.Locations = New Specialized.StringCollection()
            ' The first location does not exist, and the recorded %o is the second one,
            ' Desk.Folder; the recorder exits with ExitCode, and that exit code picks the expected
            ' message.
            My.Settings.Locations.AddRange({IO.Path.Combine(Desk.Folder, "missing"), Desk.Folder})
            My.Settings.DVDRipperProgram = "/bin/sh"
            My.Settings.DVDRipperParameters = Desk.Recorder("ripped.txt", "%o/%t/%d/%D", ExitCode)
            Dim Form As MainForm = Desk.Open(Function(F) F.PlayButton.Visible)

            Assert.True(Form.RipButton.Visible)
            Assert.False(Form.NoRippingSpaceLabel.Visible)
            Form.RipButton.PerformClick()
            Assert.Equal("Ripping DVD", Form.RunningLabel.Text)
            Assert.Equal(Desk.Folder & "/Night of the Living Dead/E/George A. Romero", Desk.Recorded("ripped.txt"))
            Desk.WaitFor(Function() Desk.Messages.Count > 0)
            Assert.Equal(Message, Desk.Messages(0))
            Assert.True(Form.RipButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RipStaysHiddenWhenNoLocationHasRoomForTheDisc()
        Using Desk As New Desk()
            Desk.InsertDisc("Name=Huge", "FileType=Video", "Size=" & Long.MaxValue)
            My.Settings.Locations = New Specialized.StringCollection()
            My.Settings.Locations.Add(Desk.Folder)
            Dim Form As MainForm = Desk.Open(Function(F) F.PlayButton.Visible)

            Assert.False(Form.RipButton.Visible)
            Assert.True(Form.NoRippingSpaceLabel.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LookupTimeoutShowsTheVolumeLabel()
        Using Desk As New Desk()
            Desk.InsertDisc("Name=Unknown DVD", "FileType=Video", "VolumeLabel=HOME_MOVIES")
            My.Settings.LookupTimeout = 1
            Dim Form As MainForm = Desk.Open(Function(F) F.PlayButton.Visible)

            Assert.Equal("HOME_MOVIES", Form.DVDTitleTextBox.Text)
            Assert.Equal("Could Not Find Any Info About This DVD.", Form.BoxArtLabel.Text)
            Assert.False(Form.DVDInfoDirector.Visible)
            Assert.Empty(Desk.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AutoStartCountdownClicksPlayAtZero()
        Using Desk As New Desk()
            Desk.InsertSampleDisc("NightOfTheLivingDead")
            My.Settings.DVDAutoStart = True
            ' Two seconds, as the label's text shows; Recorded then waits until the player has
            ' written the title, which proves that Play was clicked without the test clicking it.
            My.Settings.DVDAutoStartSeconds = 2
            My.Settings.DVDPlayerProgram = "/bin/sh"
            My.Settings.DVDPlayerParameters = Desk.Recorder("played.txt", "%t")
            Dim Form As MainForm = Desk.Open(Function(F) F.PlayButton.Visible)

            Assert.True(Form.AutoStartLabel.Visible)
            Assert.Equal("(Automatically playing in 2 seconds...)", Form.AutoStartLabel.Text)
            Assert.Equal("Night of the Living Dead", Desk.Recorded("played.txt"))
            Assert.False(Form.AutoStartLabel.Visible)
            Assert.False(Form.AutoPlayTimer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheLicence()
        Using Desk As New Desk()
            Desk.InsertSampleDisc("NightOfTheLivingDead")
            ' Under the test host the entry assembly is the host's: the program's own stands in for it.
            GetType(ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .SetValue(My.Application, New ApplicationServices.AssemblyInfo(GetType(MainForm).Assembly))
            Dim Licence As String = Nothing
            Desk.OnDialog = Sub(Dialog)
                                Licence = CType(Dialog, AboutBox).LicenseTextbox.Text
                                Dialog.Close()
                            End Sub
            ' Open without a condition returns once the form is shown; OnDialog gets the About box
            ' during the click below, and its licence text is read before the handler closes it.
            Dim Form As MainForm = Desk.Open()

            Form.AboutToolStripMenuItem.PerformClick()
            Assert.Empty(Desk.Messages)
            Assert.Contains("GNU General Public License", Licence)
            Assert.Empty(Desk.Messages)
        End Using
    End Sub
End Class
