' Suspends or resumes every thread of a process: suspend PID, or resume PID.
Module Program
    Sub Main(ByVal args As String())
        Select Case If(args.Length = 2, args(0), "")
            Case "suspend"
                SuspendProcess(CInt(args(1)))
            Case "resume"
                ResumeProcess(CInt(args(1)))
            Case Else
                Console.WriteLine("usage: suspend PID | resume PID")
                Environment.ExitCode = 2
        End Select
    End Sub
End Module
