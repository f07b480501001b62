' Suspends or resumes all threads of a process chosen by ID, calling kernel32 per thread. Each
' thread is opened with suspend/resume access, suspended or resumed, then its handle is closed.
' Windows counts suspensions per thread, so each SuspendProcess call needs a matching
' ResumeProcess before the threads run again.
Imports System.Runtime.InteropServices

Module ProcessSuspend
    ''' <summary>
    ''' Flags attribute lets these access rights be combined with Or into one mask.
    ''' </summary>
    <Flags()> Public Enum ThreadAccess As Integer
        TERMINATE = (&H1)
        SUSPEND_RESUME = (&H2)
        GET_CONTEXT = (&H8)
        SET_CONTEXT = (&H10)
        SET_INFORMATION = (&H20)
        QUERY_INFORMATION = (&H40)
        SET_THREAD_TOKEN = (&H80)
        IMPERSONATE = (&H100)
        DIRECT_IMPERSONATION = (&H200)
    End Enum

    <DllImport("kernel32.dll")> _
    Private Function OpenThread(ByVal dwDesiredAccess As ThreadAccess, ByVal bInheritHandle As Boolean, ByVal dwThreadId As UInt32) As IntPtr
    End Function

    <DllImport("kernel32.dll")> _
    Private Function SuspendThread(ByVal hThread As IntPtr) As UInt32
    End Function

    <DllImport("kernel32.dll")> _
    Private Function ResumeThread(ByVal hThread As IntPtr) As Integer
    End Function

    <DllImport("kernel32.dll")> _
    Private Function CloseHandle(ByVal hObject As IntPtr) As Boolean
    End Function

    Sub SuspendProcess(ByVal PID As Integer)
        ' GetProcessById throws if no process has this ID.
        Dim proc As Process = Process.GetProcessById(PID)

        ' An empty process name ends the call before any thread is touched.
        If proc.ProcessName = String.Empty Then Exit Sub

        Dim pOpenThread As IntPtr
        For Each pT As ProcessThread In proc.Threads
            pOpenThread = OpenThread(ThreadAccess.SUSPEND_RESUME, False, CUInt(pT.Id))

            ' A thread that cannot be opened ends the whole loop, so threads handled earlier keep
            ' their new state.
            If pOpenThread = IntPtr.Zero Then
                Exit Sub
            End If

            SuspendThread(pOpenThread)
            CloseHandle(pOpenThread)
        Next
    End Sub

    Sub ResumeProcess(ByVal PID As Integer)
        Dim proc As Process = Process.GetProcessById(PID)

        If proc.ProcessName = String.Empty Then Exit Sub

        Dim pOpenThread As IntPtr
        For Each pT As ProcessThread In proc.Threads
            pOpenThread = OpenThread(ThreadAccess.SUSPEND_RESUME, False, CUInt(pT.Id))

            If pOpenThread = IntPtr.Zero Then
                Exit Sub
            End If

            ResumeThread(pOpenThread)
            CloseHandle(pOpenThread)
        Next
    End Sub

End Module
