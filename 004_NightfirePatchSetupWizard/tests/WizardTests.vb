Imports System.IO
Imports NightfirePatchSetupWizard.My
Imports Xunit

''' <summary>
''' Drives the pages through My.Forms' default instances, as the pages reach each other.
''' </summary>
Public Class WizardTests

    Private dismissed As Integer

    ''' <summary>
    ''' A Forms timer that closes each modal form (a MsgBox) that opens while the caller waits in it.
    ''' </summary>
    Private Function StartDismissingMessages() As Timer
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If open.Modal Then
                                            dismissed += 1
                                            open.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Return closer
    End Function

    Private Function NewFolder(ParamArray files As String()) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For Each file As String In files
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(folder, file)))
            System.IO.File.WriteAllText(Path.Combine(folder, file), file)
        Next
        Return folder
    End Function

    <Fact>
    Public Sub WelcomeFindsTheDefaultFolderAndSkipsTheQuestion()
        Dim started As String = Environment.CurrentDirectory
        Dim defaultFolder As String = NewFolder("bond/assets.007")
        Environment.CurrentDirectory = NewFolder("Data/patch.txt")
        Try
            MyProject.Forms.WelcomeScreen.defaultnightfirefolder = defaultFolder
            Using StartDismissingMessages()
                MyProject.Forms.WelcomeScreen.Show()
            End Using

            Assert.Equal(1, dismissed)
            Assert.Equal(defaultFolder, MyProject.Forms.GetDirectory.Directorybox.Text)
            Assert.False(MyProject.Forms.WelcomeScreen.showquestions)
        Finally
            MyProject.Forms.WelcomeScreen.Hide()
            Environment.CurrentDirectory = started
        End Try
    End Sub

    <Fact>
    Public Sub NextShowsInstallPatchOnlyForAGameFolder()
        Dim getDirectory As GetDirectory = MyProject.Forms.GetDirectory
        getDirectory.Show()
        getDirectory.Directorybox.Text = NewFolder("bond/assets.007")
        Using StartDismissingMessages()
            getDirectory.next_getdirectory.PerformClick()
        End Using
        Assert.Equal(1, dismissed)
        Assert.False(MyProject.Forms.InstallPatch.Visible)

        getDirectory.Directorybox.Text = NewFolder("bond/assets.007", "zlib.dll")
        getDirectory.next_getdirectory.PerformClick()
        Assert.True(MyProject.Forms.InstallPatch.Visible)
        Assert.False(getDirectory.Visible)
        MyProject.Forms.InstallPatch.Hide()
    End Sub

    <Fact>
    Public Sub InstallCopiesDataIntoTheGameFolder()
        Dim started As String = Environment.CurrentDirectory
        Dim gameFolder As String = NewFolder("zlib.dll", "readme.txt")
        Environment.CurrentDirectory = NewFolder("Data/readme.txt", "Data/bond/patch.txt")
        Try
            MyProject.Forms.GetDirectory.Directorybox.Text = gameFolder
            MyProject.Forms.InstallPatch.Show()
            Using StartDismissingMessages()
                MyProject.Forms.InstallPatch.Install.PerformClick()
            End Using

            Assert.Equal(1, dismissed)
            Assert.Equal("Data/readme.txt", File.ReadAllText(Path.Combine(gameFolder, "readme.txt")))
            Assert.Equal("Data/bond/patch.txt", File.ReadAllText(Path.Combine(gameFolder, "bond", "patch.txt")))
        Finally
            MyProject.Forms.InstallPatch.Hide()
            Environment.CurrentDirectory = started
        End Try
    End Sub
End Class
