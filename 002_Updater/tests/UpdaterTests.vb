Imports System.IO
Imports Xunit

Public Class UpdaterTests

    <Fact>
    Public Sub HashGivesTheMd5AsUppercaseHexWithoutDashes()
        Dim path As String = System.IO.Path.GetTempFileName()
        Try
            File.WriteAllText(path, "abc")
            Using updater As New main
                Assert.Equal("900150983CD24FB0D6963F7D28E17F72", updater.Hash(path))
            End Using
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub StartedInTheGameFolderItReplacesTheLaunchers()
        Dim gameFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(gameFolder)
        File.WriteAllText(Path.Combine(gameFolder, "bond.exe"), "old launcher")
        File.WriteAllText(Path.Combine(gameFolder, "bond2.exe"), "second launcher")
        Dim bond As String = Path.Combine(gameFolder, "Bond.exe")

        ' Started as the README says: mono, from the game folder, with MONO_IOMAP=all.
        Dim start As New ProcessStartInfo("mono", """" & GetType(main).Assembly.Location & """")
        start.WorkingDirectory = gameFolder
        start.UseShellExecute = False
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Using updater As Process = Process.Start(start)
            Try
                ' The closing message waits for a click, so the test ends the process once the
                ' read-only Bond.exe stands.
                Dim deadline As Date = Date.Now.AddSeconds(60)
                Do Until File.Exists(bond) AndAlso (File.GetAttributes(bond) And FileAttributes.ReadOnly) <> 0
                    Assert.True(Date.Now < deadline, "the updater wrote no read-only Bond.exe")
                    Threading.Thread.Sleep(100)
                Loop
            Finally
                If Not updater.HasExited Then updater.Kill()
                updater.WaitForExit()
            End Try
        End Using

        Assert.Equal({bond}, Directory.GetFiles(gameFolder))
        Assert.Equal(Updater.My.Resources.Bond, File.ReadAllBytes(bond))
        File.SetAttributes(bond, FileAttributes.Normal)
        Directory.Delete(gameFolder, True)
    End Sub
End Class
