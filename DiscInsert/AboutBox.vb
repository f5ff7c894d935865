''' <summary>
''' About dialog that shows the running assembly's version and a license file read at load, closes
''' on its button, and opens a web page from its link.
''' </summary>
Public Class AboutBox

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'set the version label
        VersionLabel.Text = "version: " + My.Application.Info.Version.ToString

        'set the license
        Try
            ' Reads LICENSE.txt from the executable's directory; if opening or reading fails, the
            ' textbox keeps its designer text, an error box appears, and the dialog still opens.
            Using Reader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath + "\LICENSE.txt")
                LicenseTextbox.Text = Reader.ReadToEnd()
            End Using
        Catch ex As Exception
            MessageBox.Show("The license file could not be found. This installation of DiscInsert appears to be corrupt. Please reinstall immediately.", "Could Not Find License", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel.LinkClicked
        ' The address is handed to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.productsite.example/discinsert")
    End Sub
End Class
