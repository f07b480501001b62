''' <summary>
''' Closing this waiting window sets WelcomeScreen.cancel, which ends the welcome screen's process
''' search.
''' </summary>
Public Class WaitingforProcesses
    Private Sub WaitingforProcesses_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WelcomeScreen.cancel = True
    End Sub
End Class
