Public Class GetDirectory
    Public invaliddirectory As String = "This directory does not seem to contain a valid installation of Nightfire. Please browse to the correct folder."


    Private Sub Browsedir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browsedir.Click
        Dim BrowseFolder As New FolderBrowserDialog
        With BrowseFolder
            .RootFolder = Environment.SpecialFolder.MyComputer
            .ShowDialog()

            ' The dialog is new each time, so an empty SelectedPath means nothing was chosen and
            ' the typed text is kept.
            If .SelectedPath = "" Then
                Directorybox.Text = Directorybox.Text
            Else
                Directorybox.Text = .SelectedPath
            End If

        End With

    End Sub

    Private Sub next_getdirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles next_getdirectory.Click
        If Directorybox.Text = "" Then
            MsgBox("You did not select a folder. Please select a folder before attempting to install the update.")
            Exit Sub
        End If
        ' Drops one trailing separator so a path ending in "\bond\" still fails the check below
        ' and joined paths get no doubled slash.
        If Directorybox.Text.EndsWith("\") = True Or Directorybox.Text.EndsWith("/") Then
            Directorybox.Text = Directorybox.Text.Substring(0, Directorybox.Text.Length - 1)
        End If

        If System.IO.Directory.Exists(Directorybox.Text) = False Then
            MsgBox("This directory does not exist. Please try again.")
            Exit Sub
        End If

        If Directorybox.Text.EndsWith("bond") Then
            MsgBox("This update is meant to be installed to the Nightfire folder, not bond. Please select the root Nightfire folder.")
            Exit Sub
        End If

        ' The root must hold a bond folder and zlib.dll; both misses show the same message.
        If System.IO.Directory.Exists(Directorybox.Text & "\" & "bond") = False Then
            MsgBox(invaliddirectory)
            Exit Sub
        End If

        If System.IO.File.Exists(Directorybox.Text & "\" & "zlib.dll") = False Then
            MsgBox(invaliddirectory)
            Exit Sub
        End If

        ' Hide, not Close: closing this form runs FormClosing, which exits the whole wizard.
        Me.Hide()

        InstallPatch.Show()

    End Sub

    Private Sub GetDirectory_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        WelcomeScreen.ExitApplication()
    End Sub

    Private Sub Back_togetdirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back_togetdirectory.Click
        Me.Hide()
        WelcomeScreen.Show()
    End Sub
End Class
