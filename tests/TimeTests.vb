''' <summary>The Time tab: clock at start, stopwatch and countdown, opened from Time as the program does.</summary>
Public Class TimeTests

    Private Sub OpenTimeTab()
        ' As after the licence window lets the user through (Frm_Login enables both again).
        parent_form.Enabled = True
        parent_form.Show()
        timeobj = New Time
        timeobj.Show()
    End Sub

    <Fact>
    Public Sub ClockAtStartIsKeptInTheDatabase()
        ResetDatabase()
        OpenTimeTab()
        Assert.Equal("n", timeobj.gettime())
        timeobj.CheckBox1.Checked = True
        timeobj.Close()

        ' mainform asks a Time that has never been shown.
        Assert.Equal("y", New Time().gettime())
        timeobj = New Time
        timeobj.Show()
        Assert.True(timeobj.CheckBox1.Checked)
        timeobj.Close()
    End Sub

    <Fact>
    Public Sub StopwatchCountsOnlyWhileRunning()
        OpenTimeTab()
        timeobj.Button2.PerformClick()
        stopwatchobj.Button1.PerformClick()
        Pump(2300)
        stopwatchobj.Button2.PerformClick()
        Assert.Equal("00:00:02", stopwatchobj.Label1.Text)
        Pump(1200)
        Assert.Equal("00:00:02", stopwatchobj.Label1.Text)
        stopwatchobj.Button3.PerformClick()
        Assert.Equal("00:00:00", stopwatchobj.Label1.Text)
        stopwatchobj.Close()
        timeobj.Close()
    End Sub

    <Fact>
    Public Sub CountdownWarnsAtZeroAndStops()
        OpenTimeTab()
        timeobj.Button3.PerformClick()
        countdownobj.NumericUpDown1.Value = 1
        countdownobj.Button1.PerformClick()
        Assert.Equal("00:01:00", countdownobj.Label2.Text)

        countdownobj.secondsleft = 2
        Dim shown As List(Of String) = Messages(Sub() Pump(3500))
        Assert.Equal({"Time is up"}, shown)
        Assert.Equal("00:00:00", countdownobj.Label2.Text)
        Assert.False(countdownobj.Timer1.Enabled)
        countdownobj.Close()
        timeobj.Close()
    End Sub
End Class
