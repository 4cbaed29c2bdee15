Imports System.Data.OleDb
Public Class Time

    ''' <summary>
    ''' "y" when the clock is to be shown at start, "n" otherwise; read from the single row of
    ''' timeset. mainform calls it before this form is ever shown.
    ''' </summary>
    Public Function gettime() As String
        ' Fill opens and closes the connection itself. Only the first row counts, and no row, or
        ' any value other than "y", gives "n".
        Dim da As New OleDbDataAdapter("select showclock from timeset", New OleDbConnection(ASConnection))
        Dim ds As New DataSet
        da.Fill(ds)
        If ds.Tables(0).Rows.Count > 0 AndAlso ds.Tables(0).Rows(0).Item(0).ToString = "y" Then
            Return "y"
        End If
        Return "n"
    End Function

    Private Sub Time_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When this turns the box on, CheckedChanged fires and writes the same "y" back to the
        ' table.
        CheckBox1.Checked = (gettime() = "y")
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Dim db As New OleDbConnection(ASConnection)
        ' With no where clause, this sets showclock on every timeset row.
        Dim com As New OleDbCommand("update timeset set showclock = ?", db)
        ' The single ? is filled by position with "y" or "n".
        com.Parameters.AddWithValue("?", If(CheckBox1.Checked, "y", "n"))
        db.Open()
        com.ExecuteNonQuery()
        db.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The clock is one window for the whole run: it hides instead of closing.
        If clockobj.Visible = False Then
            clockobj.Show()
        End If
        ' TopMost is set on every click, so the clock comes above other windows whether or not it
        ' was just shown.
        clockobj.TopMost = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' stopwatchobj is one shared window. A visible one is raised; otherwise a new stopwatch
        ' takes its place.
        If stopwatchobj.Visible Then
            stopwatchobj.BringToFront()
        Else
            stopwatchobj = New stopwatch
            stopwatchobj.ShowInTaskbar = False
            stopwatchobj.Show()
            stopwatchobj.StartPosition = FormStartPosition.Manual
            stopwatchobj.MdiParent = parent_form
            ' The stopwatch sits at left 60 and the countdown at 420 on the same row, so the two
            ' open side by side.
            stopwatchobj.Location = New Point(60, 240)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The same reuse rule as the stopwatch applies to the shared countdown window.
        If countdownobj.Visible Then
            countdownobj.BringToFront()
        Else
            countdownobj = New countdown
            countdownobj.ShowInTaskbar = False
            countdownobj.Show()
            countdownobj.StartPosition = FormStartPosition.Manual
            countdownobj.MdiParent = parent_form
            countdownobj.Location = New Point(420, 240)
        End If
    End Sub
End Class
