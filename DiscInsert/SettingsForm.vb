''' <summary>
''' Edits the program's user settings in a dialog: each time it is shown it copies the stored values
''' into its controls, and the Save button copies the controls back, tidying some of them, and
''' writes them with My.Settings.Save. My.Settings is written only in the Save handler, so closing
''' the dialog any other way leaves the stored values as they were, and the next showing brings them
''' back.
''' </summary>
Public Class SettingsForm

    ''' <summary>
    ''' Shows the stored settings each time the dialog opens, so that what a cancelled visit typed
    ''' is not shown again.
    ''' </summary>
    Private Sub SettingsForm_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' VisibleChanged fires on hiding too; this return makes only a showing reload the
        ' controls.
        If Not Visible Then Return

        'Ripper
        DVDRipperProgramTextBox.Text = My.Settings.DVDRipperProgram
        DVDRipperParametersTextBox.Text = My.Settings.DVDRipperParameters
        HideDVDRipperCheckBox.Checked = My.Settings.HideDVDRipper
        CheckDVDRipperReturnCodeCheckBox.Checked = My.Settings.CheckDVDRipperReturnCode
        ' The upper bound is Count - 1, so an empty collection gives a zero-length array and an
        ' empty text box; CopyTo fills it in collection order, one folder a line.
        Dim Locations(My.Settings.Locations.Count - 1) As String
        My.Settings.Locations.CopyTo(Locations, 0)
        LocationsTextBox.Lines = Locations

        'Player
        DVDPlayerProgramTextBox.Text = My.Settings.DVDPlayerProgram
        DVDPlayerParametersTextBox.Text = My.Settings.DVDPlayerParameters

        'Auto start: type 0 rips, any other value plays
        DVDAutoStartCheckBox.Checked = My.Settings.DVDAutoStart
        ' NumericUpDown.Value throws ArgumentOutOfRangeException when the stored number lies
        ' outside the control's Minimum and Maximum.
        DVDAutoStartSecondsUpDown.Value = My.Settings.DVDAutoStartSeconds
        DVDAutoStartRipRadioButton.Checked = (My.Settings.DVDAutoStartType = 0)
        DVDAutoStartPlayRadioButton.Checked = (My.Settings.DVDAutoStartType <> 0)

        'Other
        DefaultDiscDriveTextBox.Text = My.Settings.DefaultDiscDrive
        LookupTimeoutUpDown.Value = My.Settings.LookupTimeout
        AmazonAccessKeyTextBox.Text = My.Settings.AmazonAccessKey
        AmazonSecretKeyTextBox.Text = My.Settings.AmazonSecretKey
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        My.Settings.DVDRipperProgram = DVDRipperProgramTextBox.Text
        My.Settings.DVDRipperParameters = DVDRipperParametersTextBox.Text
        My.Settings.HideDVDRipper = HideDVDRipperCheckBox.Checked
        My.Settings.CheckDVDRipperReturnCode = CheckDVDRipperReturnCodeCheckBox.Checked

        'One folder a line; blank lines are left out
        Dim Locations As New System.Collections.Specialized.StringCollection()
        For Each Location As String In LocationsTextBox.Lines
            ' Each line is trimmed before it is stored, so "  /media/dvd " is kept as "/media/dvd"
            ' and a line of only spaces is skipped.
            If Location.Trim() <> "" Then Locations.Add(Location.Trim())
        Next
        My.Settings.Locations = Locations

        My.Settings.DVDPlayerProgram = DVDPlayerProgramTextBox.Text
        My.Settings.DVDPlayerParameters = DVDPlayerParametersTextBox.Text

        My.Settings.DVDAutoStart = DVDAutoStartCheckBox.Checked
        My.Settings.DVDAutoStartSeconds = DVDAutoStartSecondsUpDown.Value
        If DVDAutoStartRipRadioButton.Checked Then
            My.Settings.DVDAutoStartType = 0
        Else
            ' Whenever the rip button is not checked, 1 is stored, which the loading side reads as
            ' play like any non-zero value.
            My.Settings.DVDAutoStartType = 1
        End If

        'MainForm adds the colon itself
        My.Settings.DefaultDiscDrive = DefaultDiscDriveTextBox.Text.Trim().TrimEnd(":"c)
        My.Settings.LookupTimeout = LookupTimeoutUpDown.Value
        My.Settings.AmazonAccessKey = AmazonAccessKeyTextBox.Text.Trim()
        My.Settings.AmazonSecretKey = AmazonSecretKeyTextBox.Text.Trim()

        ' Save writes the values to the user's settings file, which is what a later
        ' My.Settings.Reload reads back.
        My.Settings.Save()
    End Sub
End Class
