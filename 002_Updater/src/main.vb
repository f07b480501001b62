' Replaces a launcher executable in the working directory with a copy embedded as a resource,
' doing all the work inside the form's Load handler. It first hashes any existing bond.exe with
' MD5 and stops if the digest equals the expected one. Otherwise it kills running updater, bond
' and bond2 processes, deletes the old executables, writes the embedded bytes and marks the new
' file read-only.
Imports System.IO
Imports System.Security.Cryptography, System.Text

Public Class main

    Public Function Hash(ByVal Path As String) As String
        ' Streams the file into the hasher, so the whole file is never loaded into memory at once.
        Using fStream As New FileStream(Path, FileMode.Open, FileAccess.Read)
            Using csp As New MD5CryptoServiceProvider
                Dim HashBytes() As Byte = csp.ComputeHash(fStream)
                ' ToString yields uppercase hex pairs joined by dashes, so stripping them gives
                ' the 32-character form that NewVersion must match exactly; the comparison is
                ' case-sensitive.
                Return BitConverter.ToString(HashBytes, 0).Replace("-", "")
            End Using
        End Using
    End Function

    Private Sub main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

            Dim NewVersion As String = "6FF029AC21A0B3F07E67AB8F196C716F"

            Dim FailedToUpdate As Boolean = False

            If File.Exists("bond.exe") Then
                Dim CrntVersion As String = Hash("bond.exe")
                ' A match means the file on disk is already the embedded build, so there is
                ' nothing to replace.
                If NewVersion = CrntVersion Then
                    MsgBox("Bond.exe is identical, cancelling Launcher update.")
                    FailedToUpdate = True
                End If
            End If

            If FailedToUpdate = True Then
                ' Closing the form does not end the handler, so Exit Sub is what stops the steps
                ' below from running.
                Me.Close()
                Application.Exit()
                Exit Sub
            End If

            Dim sCLI As String = " "

            For Each otherUpdater As Process In Process.GetProcessesByName("updater")
                ' This process matches the name filter as well, so its own Id is skipped.
                If Not otherUpdater.Id = Diagnostics.Process.GetCurrentProcess.Id Then
                    Try : otherUpdater.Kill()
                    Catch ex As Exception
                        MsgBox("Updater.exe was found running already and couldn't be killed. Please kill the process in task manager and try updating again.", MsgBoxStyle.Critical)
                    End Try
                End If
            Next

            For Each launcher As Process In Process.GetProcessesByName("bond2")
                Try : launcher.Kill()
                Catch ex As Exception
                End Try
            Next

            For Each launcher As Process In Process.GetProcessesByName("bond")
                Try : launcher.Kill()
                Catch ex As Exception
                End Try
            Next

            ' Kill only requests termination, so this pause gives the processes time to exit and
            ' release their file locks.
            Threading.Thread.Sleep(1000)

            Try
                File.SetAttributes("bond.exe", System.IO.FileAttributes.Normal)
                File.Delete("bond.exe")
            Catch ex As Exception
                ' A failed delete only aborts the update if the old file is still there.
                If File.Exists("bond.exe") Then
                    MsgBox("Bond.exe couldn't be replaced. Please close the game and try updating again.", MsgBoxStyle.Critical)
                    Me.Close()
                    Application.Exit()
                    Exit Sub
                End If
            End Try

            Try
                File.SetAttributes("bond2.exe", System.IO.FileAttributes.Normal)
                File.Delete("bond2.exe")
            Catch ex As Exception
            End Try

            For Each s As String In Environment.GetCommandLineArgs
                If Not sCLI = " " Then
                    If sCLI.Length > 0 Then
                        sCLI = sCLI & " " & s
                    Else
                        sCLI = sCLI & s
                    End If
                Else
                    sCLI = ""
                End If
            Next

            If File.Exists("bond.exe") Then File.Delete("bond.exe")

            Threading.Thread.Sleep(500)

            File.WriteAllBytes("Bond.exe", My.Resources.Bond)

            Threading.Thread.Sleep(100)

            ' The read-only flag is why the next run has to reset the attributes before deleting.
            File.SetAttributes("Bond.exe", IO.FileAttributes.ReadOnly)

            MsgBox("The Nightfire launcher has been successfully updated. Please restart the game.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Updating the Nightfire Launcher (Bond.exe)")

            Threading.Thread.Sleep(50)

            Application.Exit()

    End Sub
End Class
