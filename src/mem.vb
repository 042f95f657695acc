''' <summary>
''' Forces a full garbage collection and waits for queued finalizers, then, on Windows NT platforms
''' only, asks the OS to trim the current process's working set.
''' </summary>
Public Class mem
    Public Shared Sub FlushMemory()
        GC.Collect()
        ' Blocks until queued finalizers have run, so the trim comes after they finish.
        GC.WaitForPendingFinalizers()
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            ' Passing -1 for both sizes asks Windows to trim this process's working set.
            Using currentProcess As Process = Process.GetCurrentProcess()
                SetProcessWorkingSetSize(currentProcess.Handle, New IntPtr(-1), New IntPtr(-1))
            End Using
        End If
    End Sub
    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As IntPtr, ByVal maximumWorkingSetSize As IntPtr) As Integer
End Class
