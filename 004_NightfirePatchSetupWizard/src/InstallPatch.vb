Public Class InstallPatch

    Private Sub Install_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Install.Click
        ' Data is relative to the working directory, as in WelcomeScreen's check; existing files
        ' are replaced.
        My.Computer.FileSystem.CopyDirectory("Data", GetDirectory.Directorybox.Text, True)

        MsgBox("The patch has been installed.")

        WelcomeScreen.ExitApplication()
    End Sub

    Private Sub InstallPatch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        WelcomeScreen.ExitApplication()
    End Sub
End Class
