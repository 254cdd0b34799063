' Wraps a Win32 timer-queue timer that calls a managed delegate on a schedule. Start creates the
' timer on the default queue and records its handle and a running flag. Stop deletes the timer by
' that handle and clears the flag, and Dispose just calls Stop. Start is ignored while the flag is
' set, and Stop is ignored while it is clear. Failures raise an Exception whose message combines a
' resource string with the Win32 last-error code.
Imports System.Runtime.InteropServices

Friend NotInheritable Class TimerQueueWrapper
    Implements IDisposable

    <DllImport("kernel32.dll", SetLastError:=True)> _
    Private Shared Function CreateTimerQueueTimer(ByRef phNewTimer As IntPtr, TimerQueue As IntPtr, Callback As TimerTickHandler, Parameter As IntPtr, DueTime As UInteger, Period As UInteger, Flags As UInteger) As Boolean
    End Function

    <DllImport("kernel32.dll", SetLastError:=True)> _
    Private Shared Function DeleteTimerQueueTimer(TimerQueue As IntPtr, Timer As IntPtr, CompletionEvent As IntPtr) As Boolean
    End Function

    Public Sub New()
    End Sub

    Private isRunning As Boolean
    Private timerHandle As IntPtr
    ''' <summary>
    ''' Holding the delegate in a field keeps it reachable, so the garbage collector does not
    ''' reclaim it while native code can still call it.
    ''' </summary>
    Private callback As TimerTickHandler

    Public Function IsActive() As Boolean
        Return isRunning
    End Function

    Public Sub Start(dueTime As UInteger, period As UInteger, handler As TimerTickHandler)
        If isRunning Then
            Return
        End If
        callback = handler
        ' A zero queue handle selects the default timer queue, and a period of zero makes the
        ' timer fire once after dueTime milliseconds.
        Dim created As Boolean = CreateTimerQueueTimer(timerHandle, IntPtr.Zero, callback, IntPtr.Zero, dueTime, period, &H0)
        If Not created Then
            ThrowWin32Error(ResourceStrings.uc(857900821))
        End If
        isRunning = created
    End Sub

    Public Sub [Stop]()
        If Not (isRunning) Then
            Return
        End If
        Dim deleted As Boolean = DeleteTimerQueueTimer(IntPtr.Zero, timerHandle, IntPtr.Zero)
        ' From MSDN: Windows 2000: The function fails and GetLastError returns ERROR_IO_PENDING 
        ' if the timer callback function is in execution when DeleteTimerQueueTimer is called. 
        ' The timer is still deleted, and no further callbacks are queued.
        If Not (deleted OrElse Marshal.GetLastWin32Error = 997) Then ' ERROR_IO_PENDING = 997
            ThrowWin32Error(ResourceStrings.uc(857900809))
        End If
        isRunning = False
    End Sub

    Private Sub ThrowWin32Error(message As String)
        Throw New Exception(String.Format(ResourceStrings.uc(857900269), message, Marshal.GetLastWin32Error))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
    End Sub

    Public Delegate Sub TimerTickHandler(parameter As IntPtr, timerOrWaitFired As Boolean)

End Class
