Option Explicit On
Imports System.IO
Imports System.Net
Imports System.Threading
Imports DiscInsert.AmazonProductAdvtApi
Imports System.Xml

Public Class MainForm
    Private loadBoxArtThread As Thread
    Private CommandProcess As Process
    ''' <summary>
    ''' 1 while ripping, 2 while playing; set by DisableWhileRunningCommand.
    ''' </summary>
    Private CommandType As Integer
    Private drive As WMPLib.IWMPCdrom
    Private disc As WMPLib.IWMPMedia

    Private RipLocation As String
    Private DiscDrive As String

    Private DVDTitle As String = "Unknown Title"
    Private DVDDirector As String = "Unknown Director"
    Private DVDGenre As String = "Unknown Genre"
    Private DVDRating As String = "Unknown Rating"
    Private DVDReleaseDate As String = "Unknown Release"
    Private DVDActors As String = "Unknown Actors"
    Private DVDLeadActor As String = "Unknown Actor"

    Private titleFound As Boolean = False
    ''' <summary>
    ''' Counts down from DVDAutoStartSeconds, one per AutoPlayTimer tick.
    ''' </summary>
    Private AutoPlaySecondsRemaining = 0
    ''' <summary>
    ''' Milliseconds left before the lookup gives up and shows the volume label.
    ''' </summary>
    Private LookupTimeRemaining As Integer

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Get the disc drive to use
        'First, try the current directory
        'If the current directory is a drive root (fewer than 5 characters)
        If System.IO.Directory.GetCurrentDirectory.Length < 5 Then
            ' When run from a drive root such as E:\, the current directory is 3 characters, and
            ' the first two (E:) name the drive.
            DiscDrive = System.IO.Directory.GetCurrentDirectory.Substring(0, 2)
        Else
            'Otherwise, rely on a configuration settting
            DiscDrive = My.Settings.DefaultDiscDrive.ToString + ":"
        End If

        'If it couldn't be determined automatically
        'And it hasn't been configured either...
        'Then tell the user to configure it
        If DiscDrive = ":" Or DiscDrive = "" Then
            ' An empty DefaultDiscDrive makes DiscDrive ":", which lands here.
            MessageBox.Show("Please configure a default disc drive under the Other tab in the following screen.", _
                "No Disc Drive Configured", MessageBoxButtons.OK, MessageBoxIcon.Information)
            SettingsForm.ShowDialog()
            DiscDrive = My.Settings.DefaultDiscDrive.ToString + ":"
        End If

        'Start the lookup process
        Try
            ' Any failure is swallowed and leaves disc as Nothing. The first lookup tick then
            ' throws and shows the disc access error.
            drive = player.cdromCollection.getByDriveSpecifier(DiscDrive)
            disc = drive.Playlist.Item(0)
        Catch ex As Exception
        End Try

        'Set the varible for DVD Lookup time
        LookupTimeRemaining = My.Settings.LookupTimeout * 1000

        'Start running the timer
        LookupTimer.Enabled = True
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            'If the boxart download is active, terminate it
            If loadBoxArtThread.IsAlive Then
                ' The Try also covers loadBoxArtThread being Nothing, which is the case when no
                ' title was found and the thread never started.
                loadBoxArtThread.Abort()
            End If
        Catch
            'Don't do anything with this error
        End Try

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub LookupTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookupTimer.Tick
        ' Each tick takes off one timer interval (500 ms). LookupTimeout is in seconds, so a
        ' timeout of 10 gives 20 ticks before the fallback below.
        LookupTimeRemaining = LookupTimeRemaining - LookupTimer.Interval

        Try
            ' While the disc name is still "Unknown DVD", titleFound stays False and polling
            ' continues until the timeout.
            If disc.getItemInfo("FileType") = "Video" Then
                'Attempt to get the title from the file.
                DVDTitle = disc.name

                'Make sure the title is actually valid
                If DVDTitle <> "Unknown DVD" Then

                    DVDDirector = disc.getItemInfo("Director")
                    DVDGenre = disc.getItemInfo("Genre")
                    DVDRating = disc.getItemInfo("MPAARating")
                    ' This is assembled as month/day/year. Missing parts leave empty slots, such
                    ' as "//".
                    DVDReleaseDate = _
                            disc.getItemInfo("ReleaseDateMonth") + "/" + disc.getItemInfo("ReleaseDateDay") + "/" + disc.getItemInfo("ReleaseDateYear")
                    ' The actor list is separated by semicolons, and the lead actor is the text
                    ' before the first one: "A;B" gives "A". A semicolon at position 0 is not
                    ' counted, so the whole value is used.
                    DVDActors = disc.getItemInfo("Actor")

                    'If the DVD Actors value contains a semicolon (;)
                    If DVDActors.IndexOf(";") > 0 Then
                        'Then truncate the information up until that point
                        DVDLeadActor = DVDActors.Substring(0, DVDActors.IndexOf(";"))
                    Else
                        'Otherwise, just use the material as is
                        DVDLeadActor = DVDActors
                    End If

                    'Set that we've found the title
                    titleFound = True
                Else
                    'Otherwise as noted in the Else, we couldn't find the title
                    titleFound = False
                End If
            ElseIf disc.getItemInfo("FileType") = "Audio" Then
                LookupTimer.Enabled = False
                MessageBox.Show("This disc appears to be an audio CD. Although we intend to support Audio CDs soon, they are not supported as of yet.")
                titleFound = False
                ' Setting this to 1 rather than 0 keeps this tick out of the timeout fallback. The
                ' timer is also stopped, so the loading label stays up.
                LookupTimeRemaining = 1
            Else
                LookupTimer.Enabled = False
                MessageBox.Show("This disc does not appear to be a DVD. Although we intend to support Audio CDs soon, they are not supported as of yet.")
                titleFound = False
                LookupTimeRemaining = 1
            End If
        Catch ex As Exception
            'Disable re-checking the CD
            LookupTimer.Enabled = False
            MessageBox.Show("There was a problem accessing the disc.", "Error Accessing Disc", MessageBoxButtons.OK, MessageBoxIcon.Error)

            'The first CD Lookup failed
            titleFound = False
            ' Setting this to 1 skips the fallback branch; the timer was already stopped above.
            LookupTimeRemaining = 1
        End Try

        'If we found the title
        If titleFound = True Then
            'Display that information
            ShowDVDInfo()

            'Setup a separate thread to download the box art
            loadBoxArtThread = New Thread(New ParameterizedThreadStart(AddressOf LoadBoxArt))
            ' LoadBoxArt runs off the UI thread, so every control change it makes goes through
            ' Invoke.
            loadBoxArtThread.Start(DVDTitle)

            'Make sure the box art and info is appearing
            Refresh()

            'Setup the buttons for ripping or playing
            ShowRipPlayButtons()

            'Setup the autoplay timer to make sure we're playing the DVD automatically
            BeginAutoPlayTimer()

            'Stop polling the CD-ROM drive
            LookupTimer.Enabled = False
            Me.Refresh()
        ElseIf LookupTimeRemaining <= 0 Then
            'Figure out what volume we're dealing with
            DVDTitle = Dir(DiscDrive, FileAttribute.Volume)

            ' After the timeout, the title is the volume label that Dir returns for
            ' FileAttribute.Volume. The director, genre and other info labels stay hidden.
            LoadingTitleLabel.Visible = False
            'Basically we're gonna mimic the ShowDVDInfo() function below
            DVDTitleTextBox.Text = DVDTitle
            BoxArtLabel.Text = "Could Not Find Any Info About This DVD."

            'Make sure the right stuff is displayed
            DVDTitleTextBox.Visible = True
            DVDTitleLabel.Visible = True
            BoxArtLabel.Visible = True

            Refresh()

            'Setup the buttons for ripping or playing
            ShowRipPlayButtons()

            'Setup the autoplay timer to make sure we're playing the DVD automatically
            BeginAutoPlayTimer()

            'Stop polling the CD-ROM drive
            LookupTimer.Enabled = False
            Me.Refresh()
        End If
    End Sub

    Private Sub BeginAutoPlayTimer()
        'If we need to auto start the timer
        If My.Settings.DVDAutoStart Then
            'Then setup the seconds remaining
            AutoPlaySecondsRemaining = My.Settings.DVDAutoStartSeconds

            'Start counting down the timer
            AutoPlayTimer.Enabled = True

            'Display the current number of seconds remaining
            AutoStartUpdate()

            'Make sure the auto start controls appear
            AutoStartLabel.Visible = True
            AutoStartProgress.Visible = True
        End If
    End Sub

    Private Sub ShowRipPlayButtons()
        'Get a place to rip to
        RipLocation = GetDVDRipLocation()

        'If we found a suitable location
        If RipLocation <> "" Then
            'Indicate we can rip since there's enough space available
            NoRippingSpaceLabel.Visible = False
            ' The no-space label sits over the Rip button, so only one of the two is shown at a
            ' time.
            RipButton.Visible = True
        Else
            'Otherwise, indicate there's not enough space
            NoRippingSpaceLabel.Visible = True
            RipButton.Visible = False
        End If

        'Always attempt to let them play the DVD
        PlayButton.Visible = True
    End Sub

    Private Sub ShowDVDInfo()
        ' Hides the loading label, which covers the whole info area.
        LoadingTitleLabel.Visible = False
        DVDTitleTextBox.Text = DVDTitle
        DVDInfoDirector.Text = DVDDirector
        DVDInfoGenre.Text = DVDGenre
        DVDInfoRating.Text = DVDRating
        DVDInfoReleased.Text = DVDReleaseDate
        'Add some spacing between the Lead Actors label
        'and the actors names to avoid a visual crash
        DVDInfoActors.Text = "                      " + DVDActors

        'Make sure the right stuff is displayed
        DVDInfoDirector.Visible = True
        DVDInfoGenre.Visible = True
        DVDInfoRating.Visible = True
        DVDInfoReleased.Visible = True
        DVDInfoActors.Visible = True
        DVDInfoTitleDirector.Visible = True
        DVDInfoTitleGenre.Visible = True
        DVDInfoTitleRating.Visible = True
        DVDInfoTitleReleased.Visible = True
        DVDInfoTitleActors.Visible = True
        DVDTitleTextBox.Visible = True
        DVDTitleLabel.Visible = True
        BoxArtLabel.Visible = True
    End Sub

    ''' <summary>
    ''' Returns "" when no location fits or any lookup throws. ShowRipPlayButtons then hides Rip and
    ''' shows the no-space label.
    ''' </summary>
    Private Function GetDVDRipLocation()
        Try
            'Get the total size of the drive
            Dim DriveSize As Long = My.Computer.FileSystem.GetDriveInfo(DiscDrive).TotalSize

            Dim Loc As String
            ' Locations are tried in configured order. The first existing one whose drive has free
            ' space strictly greater than the disc drive's total size is returned; a
            ' 4,700,000,000-byte disc needs more than that free.
            For Each Loc In My.Settings.Locations()
                'If the location exists
                If My.Computer.FileSystem.DirectoryExists(Loc) Then
                    'If the available free space is larger than the total size of the DVD
                    If My.Computer.FileSystem.GetDriveInfo(Loc).AvailableFreeSpace > DriveSize Then
                        'Then return the location
                        Return Loc
                    End If
                End If
            Next
        Catch ex As Exception
            'We'll just pass this error since it just goes to the end
            'And we return a blank string there anyway.
        End Try

        'Otherwise, return a blank string
        Return ""
    End Function

    ''' <summary>
    ''' Stops the countdown so it cannot fire behind the dialog. The rip location is recomputed
    ''' afterward, since Locations may have changed.
    ''' </summary>
    Private Sub ConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigToolStripMenuItem.Click
        'Disable autoplay since there seems to be something going on
        AutoStartLabel.Visible = False
        AutoStartProgress.Visible = False
        AutoPlayTimer.Enabled = False

        'Show the settings form
        SettingsForm.ShowDialog()

        'Reshow everything based on the new settings
        ShowRipPlayButtons()
    End Sub

    Public Sub LoadBoxArt(ByVal DVDTitle)
        'Get an AWS request instance
        Dim helper As SignedRequestHelper = New SignedRequestHelper(My.Settings.AmazonAccessKey, My.Settings.AmazonSecretKey, "ecs.amazonaws.com")
        Dim ImgURL As String

        'Setup the required paramaters in dictionary form
        Dim parameters As IDictionary(Of String, String) = New Dictionary(Of String, String)

        parameters("Service") = "AWSECommerceService"
        parameters("Version") = "2009-03-31"
        parameters("Operation") = "ItemSearch"
        parameters("ResponseGroup") = "Medium"
        parameters("SearchIndex") = "DVD"
        parameters("Title") = helper.PercentEncodeRfc3986(DVDTitle)

        'Figure out the rest of the query string
        Dim queryString As String = helper.Sign(parameters)

        'Get the box art URL
        ImgURL = FetchBoxArtURL(queryString)

        Try
            'Attempt to update the box art
            Me.Invoke(New UpdateBoxArtDelegate(AddressOf UpdateBoxArt), New Object() {ImgURL})
        Catch
            'Otherwise, indicate the box art returned blank
            If Me.IsHandleCreated Then
                Try
                    Me.Invoke(New UpdateBoxArtDelegate(AddressOf UpdateBoxArt), New Object() {""})
                Catch
                    'Don't do anything here
                End Try
            End If
        End Try
    End Sub

    Private Shared Function FetchBoxArtURL(ByVal url As String) As String
        Try
            'Download the URL and catch any errors
            System.Console.WriteLine(url)
            Dim request As WebRequest = WebRequest.Create(url)
            Using response As WebResponse = request.GetResponse()

                Dim xmlDoc As New XmlDocument()
                ' With no resolver, the response cannot make the load fetch external DTDs or entities.
                xmlDoc.XmlResolver = Nothing
                xmlDoc.Load(response.GetResponseStream())

                'Get the URL
                Dim URLNode As XmlNode = _
                 xmlDoc.GetElementsByTagName("LargeImage", My.Settings.AmazonNamespace).Item(0).FirstChild
                ' The first LargeImage element's first child holds the URL. If there is none, Item(0)
                ' is Nothing, this throws, and the function returns Nothing.
                Return URLNode.InnerText
            End Using
        Catch ex As Exception
            'Otherwise, report the error
            System.Console.WriteLine("Caught Exception: " & ex.Message)
            System.Console.WriteLine("Stack Trace: " & ex.StackTrace)
        End Try

        'If we got here, there's been an error. Return nothing
        Return Nothing
    End Function

    ''' <summary>
    ''' For strings, VB treats Nothing as equal to "", so a Nothing URL from FetchBoxArtURL shows
    ''' the error text.
    ''' </summary>
    Private Sub UpdateBoxArt(ByVal ImageURL As String)
        'If we sent some URL to the web, display it. Otherwise, show an error.
        If ImageURL <> "" Then
            'Set the BoxArt to the correct location
            BoxArt.ImageLocation = ImageURL

            'Make sure the box art label isn't visible
            BoxArtLabel.Visible = False

            'And make sure the boxart IS visible
            BoxArt.Visible = True
        Else
            BoxArtLabel.Text = "Could Not Find Box Art For This DVD"
        End If
    End Sub

    Private Delegate Sub UpdateBoxArtDelegate(ByVal ImageURL As String)

    Private Sub RipButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RipButton.Click
        'If a ripper has been configured
        If My.Settings.DVDRipperProgram <> "" Then
            ' RipLocation was set by ShowRipPlayButtons, and %o is filled from it here.
            Dim DVDRipper As String = FillPlaceholders(My.Settings.DVDRipperProgram, True)
            Dim DVDParameters As String = FillPlaceholders(My.Settings.DVDRipperParameters, True)

            'Attempt to start the program. If it errors out, indicate that.
            Try
                CommandProcess = New Process()
                CommandProcess.StartInfo.FileName = DVDRipper
                CommandProcess.StartInfo.Arguments = DVDParameters
                CommandProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal

                'If they want to hide the DVD Ripper, do so
                If My.Settings.HideDVDRipper = True Then
                    CommandProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                Else
                    CommandProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                End If

                CommandProcess.Start()

                'Disable controls while the process is running
                DisableWhileRunningCommand(1)
            Catch ex As Exception
                MessageBox.Show("The configured DVD ripper could not be run.", "Bad DVD Ripper Configuration", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("No dvd ripper has been configured yet.", "No Ripper Configured", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub PlayButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayButton.Click
        'If a player has been configured
        If My.Settings.DVDPlayerProgram <> "" Then
            Dim DVDPlayer As String = FillPlaceholders(My.Settings.DVDPlayerProgram, False)
            Dim DVDParameters As String = FillPlaceholders(My.Settings.DVDPlayerParameters, False)

            'Attempt to start the program. If it errors out, indicate that.
            Try
                CommandProcess = New Process()
                CommandProcess.StartInfo.FileName = DVDPlayer
                CommandProcess.StartInfo.Arguments = DVDParameters
                CommandProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal

                CommandProcess.Start()

                'Disable controls while the process is running
                DisableWhileRunningCommand(2)
            Catch ex As Exception
                MessageBox.Show("The configured DVD player could not be run.", "Bad DVD Player Configuration", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("No dvd player has been configured yet.", "No Player Configured", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' CommandType 1 means ripping, and any other value means playing. It is stored so
    ''' CheckProcessTimer knows whether to report a rip result.
    ''' </summary>
    Private Sub DisableWhileRunningCommand(ByVal CommandType As Integer)
        'Set the label based on whether we're playing or ripping the disc
        If CommandType = 1 Then
            RunningLabel.Text = "Ripping DVD"
        Else
            RunningLabel.Text = "Playing DVD"
        End If

        'Set the command type so we can determine at the end of the process what to do
        Me.CommandType = CommandType

        'Disable autostart
        DisableAutoStart()

        'Disable any user action while this process is running by disabling all form elements
        CheckProcessTimer.Enabled = True
        ' The buttons and title box stay disabled until CheckProcessTimer sees the process exit.
        RipButton.Enabled = False
        PlayButton.Enabled = False
        DVDTitleTextBox.Enabled = False

        'Enable the running marquee progress bar
        RunningProgressBar.Visible = True
        RunningProgressBar.Enabled = True

        'Set the running label to visible
        RunningLabel.Visible = True
    End Sub

    Private Function FillPlaceholders(ByVal CommandString As String, ByVal IncludeO As Boolean) As String
        'First, remove all the %% so we don't accidentally try to substitute those
        CommandString = CommandString.Replace("%%", "!@#709AS!#&afs")

        'Next, change the %t to the title
        CommandString = CommandString.Replace("%t", EscapeArgumentText(DVDTitle))

        'Change the %d to the disc drive
        CommandString = CommandString.Replace("%d", DiscDrive.TrimEnd(":\"))

        'Change the %D into the director
        CommandString = CommandString.Replace("%D", EscapeArgumentText(DVDDirector))

        'Change the %a for the lead actor
        CommandString = CommandString.Replace("%a", EscapeArgumentText(DVDLeadActor))

        'Change the %g for the genre
        CommandString = CommandString.Replace("%g", EscapeArgumentText(DVDGenre))

        'Change the %r for the released date
        CommandString = CommandString.Replace("%r", EscapeArgumentText(DVDReleaseDate))

        'Change the %m for the MPAA Rating
        CommandString = CommandString.Replace("%m", EscapeArgumentText(DVDRating))

        'If we're supposed to
        If IncludeO Then
            'Then change the %o for the location
            CommandString = CommandString.Replace("%o", RipLocation)
        End If

        'Finally, change the !@#709AS!#&afs to a % so everything is back the way it was
        CommandString = CommandString.Replace("!@#709AS!#&afs", "%")


        Return CommandString
    End Function

    Private Shared Function EscapeArgumentText(ByVal Value As String) As String
        'Escape quotes and the backslashes before them so the value stays inside one argument
        If Value Is Nothing Then Return Value
        Dim Result As New System.Text.StringBuilder()
        Dim Backslashes As Integer = 0
        For Each C As Char In Value
            If C = "\"c Then
                Backslashes += 1
            ElseIf C = """"c Then
                ' A quote is preceded by twice the pending backslashes plus one, so the earlier
                ' backslashes stay literal and the quote itself is escaped. For example, a\"b
                ' becomes a\\\"b.
                Result.Append("\"c, Backslashes * 2 + 1)
                Result.Append(C)
                Backslashes = 0
            Else
                ' Backslashes that are not followed by a quote are copied unchanged, because they
                ' have no special meaning there.
                Result.Append("\"c, Backslashes)
                Result.Append(C)
                Backslashes = 0
            End If
        Next
        ' Trailing backslashes are doubled so they cannot escape a closing quote that the
        ' configured command line places right after the value. For example, C:\ becomes C:\\.
        Result.Append("\"c, Backslashes * 2)
        Return Result.ToString()
    End Function

    ''' <summary>
    ''' DVDAutoStartType 0 rips, and any other value plays. Auto-start is turned off before clicking
    ''' so the timer cannot trigger a second start.
    ''' </summary>
    Private Sub AutoStartTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoPlayTimer.Tick
        'Substract a second off the auto play seconds 
        AutoPlaySecondsRemaining = AutoPlaySecondsRemaining - 1

        'Update the UI
        AutoStartUpdate()

        'If the seconds remaining have reached zero, start whatever we need to start
        If (AutoPlaySecondsRemaining <= 0) Then
            'Disable autoplay
            DisableAutoStart()

            'Check if we need to start ripping or playing
            If My.Settings.DVDAutoStartType = 0 Then
                'Start ripping...
                RipButton.PerformClick()
            Else
                'Then start playing
                PlayButton.PerformClick()
            End If
        End If
    End Sub

    Private Sub DisableAutoStart()
        AutoStartLabel.Visible = False
        AutoStartProgress.Visible = False
        ' Called both when a command starts and when the countdown ends, so the countdown never
        ' fires twice.
        AutoPlayTimer.Enabled = False
    End Sub

    Private Sub AutoStartUpdate()
        'Setup the base string
        Dim AutoStartString = "(Automatically "

        'Determine whether we're trying to rip or whether we're trying to play
        If My.Settings.DVDAutoStartType = 0 Then
            'If we're starting the ripping process, add 'ripping' to the string
            AutoStartString = AutoStartString + "ripping"
        Else
            'Otherwise, add playing
            AutoStartString = AutoStartString + "playing"
        End If

        'Put in the rest of the information about the number of seconds left, etc.
        AutoStartString = AutoStartString + " in " + AutoPlaySecondsRemaining.ToString + " seconds...)"

        AutoStartLabel.Text = AutoStartString

        'Update the progress bar
        If My.Settings.DVDAutoStartSeconds > 0 Then
            ' VB's / divides as floating point, so 12 of 30 seconds remaining gives 40. The guard
            ' keeps a zero setting from dividing by zero.
            AutoStartProgress.Value = (AutoPlaySecondsRemaining / My.Settings.DVDAutoStartSeconds) * 100
        End If
    End Sub

    ''' <summary>
    ''' Polls once a second. Only a rip gets a result message, and with CheckDVDRipperReturnCode
    ''' off, success is always reported.
    ''' </summary>
    Private Sub CheckProcessTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckProcessTimer.Tick
        'Check to see if the process has exited
        If CommandProcess.HasExited Then
            CheckProcessTimer.Enabled = False

            'Enable user input
            RipButton.Enabled = True
            PlayButton.Enabled = True
            DVDTitleTextBox.Enabled = True

            'Hide the marquee running progress
            RunningProgressBar.Visible = False
            RunningProgressBar.Enabled = False

            'Change the label back
            RunningLabel.Visible = False

            'Check to see if this was a ripping process and if so
            'indicate that the DVD was ripped
            If CommandType = 1 Then
                'If the user doesn't want to check the errorlevel
                'Or the DVD was ripped sucessfully
                If CommandProcess.ExitCode = 0 Or My.Settings.CheckDVDRipperReturnCode = False Then
                    MessageBox.Show(DVDTitle + " appears to have been ripped successfully!", "Rip Successful!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    'Otherwise, let them know there was a problem
                    MessageBox.Show("There appears to have been a problem while ripping " + DVDTitle, "Ripping Problem", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If

            'Close the command process
            CommandProcess.Close()
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        'Show the about dialog
        AboutBox.ShowDialog()
    End Sub

    Private Sub VisitForumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitForumsToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://sourceforge.net/forum/forum.php?forum_id=794549")
    End Sub

    Private Sub ReadDocumentationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadDocumentationToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://sourceforge.net/apps/mediawiki/discinsert/")
    End Sub

    Private Sub SubmitABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitASupportTicketToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://sourceforge.net/tracker/?group_id=220461&atid=1049593")
    End Sub

    Private Sub DonateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://sourceforge.net/project/project_donations.php?group_id=220461")
    End Sub
End Class
