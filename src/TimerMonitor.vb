' An interval gate that returns True once more than Delay milliseconds have passed since Executed,
' but only while Enabled. Check restarts the interval when it fires. CheckNoReset only looks, and
' ResetTime restarts the interval by hand.
Imports System.Math

Friend Class TimerMonitor
    Friend Executed As Date = Now
    Friend Delay As Integer = 0
    Friend Enabled As Boolean = False
    Friend Function Check() As Boolean
        If Enabled Then
            ' The test is strictly greater: with Delay 1000, a call 1000 ms after Executed returns
            ' False and one at 1001 ms returns True.
            If TimeDiff(Executed, Now) > Delay Then
                Executed = Now
                Check = True
            Else
                Check = False
            End If
        Else
            Check = False
        End If
    End Function

    Friend Function CheckNoReset() As Boolean
        If Enabled Then
            If TimeDiff(Executed, Now) > Delay Then
                CheckNoReset = True
            Else
                CheckNoReset = False
            End If
        Else
            CheckNoReset = False
        End If
    End Function

    Friend Sub ResetTime()
        Executed = Now
    End Sub

    Private Function TimeDiff(ByVal PrevTime As Date, ByVal CurrTime As Date) As Long
        ' The result is rounded to whole milliseconds and is negative if CurrTime is earlier than
        ' PrevTime.
        TimeDiff = CLng(CurrTime.Subtract(PrevTime).TotalMilliseconds)
    End Function
End Class
