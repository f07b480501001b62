' Starts the patch installer and finds the game's folder for GetDirectory. On load it checks for a
' Data folder and looks for the game in the default Program Files location. If found, it fills
' GetDirectory's path box, so Next goes straight there. Otherwise, if the user doesn't know the
' folder, it polls running processes until the game starts, takes the folder from the game's
' executable path and closes the game. The shared flags cancel and killed let WaitingforProcesses
' or this form's own closing end that loop.
Imports System.IO

Public Class WelcomeScreen
    Public programfiles As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
    ''' <summary>
    ''' Becomes False once the default folder is detected, so Next skips the question.
    ''' </summary>
    Public showquestions As Boolean = True
    Public defaultnightfirefolder As String = programfiles & "\EA Games\Nightfire"
    Public defaultexists As Boolean = False
    ''' <summary>
    ''' Set by this form's closing event so the polling loop stops instead of running on a closed
    ''' form.
    ''' </summary>
    Public killed As Boolean = False
    Public cancel As Boolean = False

    Private Sub WelcomeScreen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        killed = True
    End Sub

    Private Sub WelcomeScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Check for required directories
        If Not Directory.Exists("Data") Then
            MsgBox("The Data directory was not found. Please unzip the entire patch before attempting to install.", MsgBoxStyle.Critical)
            Me.Close()
            Exit Sub
        End If

        If Directory.Exists(defaultnightfirefolder & "\bond") Then
            ' Either file is taken as evidence that the folder holds the game.
            If File.Exists(defaultnightfirefolder & "\bond\assets.007") Or File.Exists(defaultnightfirefolder & "\zlib.dll") Then
                GetDirectory.Directorybox.Text = defaultnightfirefolder
                MsgBox("The default Nightfire directory has been detected as " & defaultnightfirefolder & ". If this is incorrect, you can change it at a later stage")
                showquestions = False
                defaultexists = True
            End If
        End If
    End Sub

    Private Sub next_home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles next_home.Click
        If showquestions = False Then
            Me.Hide()
            GetDirectory.Show()
        Else
            Dim uncharacteristicallyhelpfulbutunnecessarymessageboxresult As MsgBoxResult = MsgBox("Do you know what folder your Nightfire directory is installed to?", MsgBoxStyle.YesNo)
            If uncharacteristicallyhelpfulbutunnecessarymessageboxresult = MsgBoxResult.No Then
                MsgBox("Please launch Nightfire for the installer to detect which directory the patch should install to.")

                WaitingforProcesses.Show()

                Dim proc As Process()
                Dim singleproc As Process

                next_home.Enabled = False
                ' Reset so that a cancel from an earlier search doesn't end this one at once.
                cancel = False
                Do
                    proc = Process.GetProcesses()
                    For Each singleproc In proc
                        ' DoEvents keeps both windows responsive and lets their closing handlers
                        ' set cancel or killed mid-loop; the 10 ms sleep paces each process check.
                        Application.DoEvents()
                        System.Threading.Thread.Sleep(10)
                        If cancel Then
                            next_home.Enabled = True
                            Exit Sub
                        End If
                        If killed Then
                            ExitApplication()
                            Exit Sub
                        End If
                        ' Both tests ignore case, so a process named Bond with the window title
                        ' NightFire matches.
                        If singleproc.ProcessName.ToLower.StartsWith("bond") And singleproc.MainWindowTitle.ToLower = "nightfire" Then

                            Dim mainLocation As String
                            mainLocation = singleproc.MainModule.FileName
                            ' For C:\Games\Nightfire\Bond.exe, the last part, Bond.exe, is 8
                            ' characters, so 9 are removed, leaving C:\Games\Nightfire.
                            Dim Dirsplit As String() = mainLocation.Split("\"c)
                            ' Drops the file name and its backslash, leaving the game's folder.
                            mainLocation = mainLocation.Remove(mainLocation.Length - Dirsplit(Dirsplit.Length - 1).Length - 1)
                            ' If the kill fails, the detected folder is still used; the user is
                            ' only asked to close the game.
                            Try
                                singleproc.Kill()
                            Catch ex As Exception
                                MsgBox("Failed to close Nightfire, please close the game before continuing.")
                            End Try

                            GetDirectory.Directorybox.Text = mainLocation

                            WaitingforProcesses.Hide()
                            MsgBox("Your Nightfire folder has been detected as " & mainLocation)
                            Exit Do
                        End If
                    Next
                Loop
            Else
                Me.Hide()
                GetDirectory.Show()
            End If

            Me.Hide()
            GetDirectory.Show()
        End If
    End Sub

    Public Function ExitApplication()
        ' Closing raises FormClosing, which also sets killed.
        Me.Close()
        Return 0
    End Function
End Class
