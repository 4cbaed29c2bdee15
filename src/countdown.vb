''' <summary>
''' Counts secondsleft down by one on each Timer1 tick and shows it as hh:mm:ss. Button1 always
''' reloads the full minute count, so Button2 only pauses and a paused count restarts from the top.
''' The tick that reaches zero or below stops the timer with a message.
''' </summary>
Public Class countdown
    ' Seconds still to count; set from the minutes box by Start.
    Friend secondsleft As Integer

    Sub showtime()
        ' Integer division splits the seconds: 3725 gives 3725 \ 3600 = 1, (3725 \ 60) Mod 60 = 2
        ' and 3725 Mod 60 = 5, shown as 01:02:05.
        Label2.Text = Format(secondsleft \ 3600, "00") & ":" & Format((secondsleft \ 60) Mod 60, "00") & ":" & Format(secondsleft Mod 60, "00")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        secondsleft = NumericUpDown1.Value * 60
        showtime()
        Timer1.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        secondsleft -= 1
        showtime()
        If secondsleft <= 0 Then
            Timer1.Enabled = False
            MsgBox("Time is up", MsgBoxStyle.Information, "Miterel")
        End If
    End Sub
End Class
