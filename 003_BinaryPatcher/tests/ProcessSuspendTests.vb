Imports System.IO
Imports Xunit

Public Class ProcessSuspendTests

    ' The state letter in /proc/PID/stat: T once SIGSTOP has stopped the process, S while it sleeps.
    Private Function WaitForState(ByVal sleeper As Process, ByVal state As Char) As Char
        Dim current As Char
        For attempt As Integer = 1 To 50
            Dim stat As String = File.ReadAllText("/proc/" & sleeper.Id & "/stat")
            current = stat(stat.LastIndexOf(")"c) + 2)
            If current = state Then Exit For
            Threading.Thread.Sleep(20)
        Next
        Return current
    End Function

    <Fact>
    Public Sub EverySuspendNeedsItsOwnResume()
        Using sleeper As Process = Process.Start("sleep", "300")
            Try
                SuspendProcess(sleeper.Id)
                Assert.Equal("T"c, WaitForState(sleeper, "T"c))

                SuspendProcess(sleeper.Id)
                ResumeProcess(sleeper.Id)
                Threading.Thread.Sleep(200)
                Assert.Equal("T"c, WaitForState(sleeper, "T"c))

                ResumeProcess(sleeper.Id)
                Assert.Equal("S"c, WaitForState(sleeper, "S"c))
            Finally
                sleeper.Kill()
                sleeper.WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub APidThatNoProcessHasThrows()
        ' Above the largest pid that Linux hands out.
        Assert.Throws(Of ArgumentException)(Sub() SuspendProcess(Integer.MaxValue))
    End Sub
End Class
