''' <summary>
''' A form whose timer periodically forces a full garbage collection, waits for pending finalizers,
''' and then asks Windows to trim the process's working set.
''' </summary>
Public Class chatbox
    ''' <summary>
    ''' Passing -1 for both sizes, as the timer does, asks Windows to remove as many pages as it can
    ''' from the working set.
    ''' </summary>
    <System.Runtime.InteropServices.DllImportAttribute("kernel32.dll", EntryPoint:="SetProcessWorkingSetSize", ExactSpelling:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)> _
    Private Shared Function SetProcessWorkingSetSize(ByVal process As IntPtr, _
                                                     ByVal minimumWorkingSetSize As Integer, _
                                                     ByVal maximumWorkingSetSize As Integer) As Integer
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        GC.Collect()
        ' Blocks until pending finalizers have run, so their work is done before the trim.
        GC.WaitForPendingFinalizers()
        ' The trim runs only on Windows NT-family platforms, where this kernel32 function exists.
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            SetProcessWorkingSetSize(Process.GetCurrentProcess.Handle, -1, -1)
        End If
    End Sub
End Class
