''' <summary>
''' Measures wall-clock time across runs. total holds the time of finished runs and started marks
''' the current run, so elapsed adds the two only while Timer1 is enabled. The timer just refreshes
''' the display and counts nothing itself.
''' </summary>
Public Class stopwatch
    ' Time counted before the last Start, and when the current run started.
    Dim total As TimeSpan = TimeSpan.Zero
    Dim started As Date

    Function elapsed() As TimeSpan
        If Timer1.Enabled Then
            Return total + (Now - started)
        End If
        Return total
    End Function

    Sub showtime()
        Dim t As TimeSpan = elapsed()
        ' TotalHours keeps runs longer than a day whole, so 25 h 3 min 4 s shows 25:03:04.
        Label1.Text = Format(Int(t.TotalHours), "00") & ":" & Format(t.Minutes, "00") & ":" & Format(t.Seconds, "00")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not Timer1.Enabled Then
            started = Now
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Timer1.Enabled Then
            total = elapsed()
            Timer1.Enabled = False
        End If
        showtime()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        total = TimeSpan.Zero
        ' Resetting started keeps a running watch counting on from zero. While it is stopped,
        ' started is unused until Button1 sets it again.
        started = Now
        showtime()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        showtime()
    End Sub
End Class
