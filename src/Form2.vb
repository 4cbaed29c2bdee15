Imports System.Data.OleDb
Public Class Form2

    ''' <summary>
    ''' Shared by getnotes and every view. Its connection string is set in Form2_Load, so no view
    ''' may run before Load. Fill opens and closes it as needed.
    ''' </summary>
    Dim conn As New OleDbConnection
    Dim cmd As OleDbCommand
    Dim da As OleDbDataAdapter

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        conn.ConnectionString = Connection.ASConnection
        months()
    End Sub

    ''' <summary>
    ''' The daytab notes of the month holding day, oldest first.
    ''' </summary>
    Function getnotes(ByVal day As Date) As DataTable
        ' Fetches the whole month of day, not just that day, and callers pick single days out with
        ' Select. Month and year are bound as text, in the order of the two ? markers.
        cmd = New OleDbCommand("select noteno,notedate,perdate,notetext from daytab where month1=? and year1=? order by noteno", conn)
        cmd.Parameters.AddWithValue("?", day.Month.ToString)
        cmd.Parameters.AddWithValue("?", day.Year.ToString)
        Dim notes As New DataTable
        da = New OleDbDataAdapter(cmd)
        da.Fill(notes)
        Return notes
    End Function

    ''' <summary>
    ''' The text of one day's cell: the day number, then that day's notes a line each.
    ''' </summary>
    Function daytext(ByVal notes As DataTable, ByVal day As Date) As String
        Dim s As String = day.Day.ToString
        ' Filters the month's rows by perdate compared as text, in noteno order. For day 7 the
        ' filter is perdate='7'.
        For Each row As DataRow In notes.Select("perdate='" & day.Day & "'", "noteno")
            s = s & vbCrLf & row("notetext")
        Next
        Return s
    End Function

    ''' <summary>
    ''' Empties the grid and gives it one column for each heading.
    ''' </summary>
    Sub setgrid(ByVal ParamArray heads() As String)
        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        For Each head As String In heads
            Dim i As Integer = DataGridView1.Columns.Add(head, head)
            ' Sorting is off because rows are calendar positions, not records.
            DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(i).Width = 115
        Next
    End Sub

    ''' <summary>
    ''' The current month, Sunday to Saturday, each day with its notes.
    ''' </summary>
    Public Sub months()
        Dim first As Date = New Date(Today.Year, Today.Month, 1)
        Dim notes As DataTable = getnotes(first)
        setgrid("Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday")
        ' Six rows hold any month. A 31-day month starting on a Saturday puts its last day at cell
        ' 6 + 30 = 36, which is row 5.
        DataGridView1.Rows.Add(6)
        For i As Integer = 0 To Date.DaysInMonth(first.Year, first.Month) - 1
            ' The cell count starts at the Sunday of the first week, so the column is cell Mod 7
            ' and the row is cell \ 7. If the 1st is a Wednesday (3), day 10 gives cell 12, which
            ' is row 1, Friday.
            Dim cell As Integer = first.DayOfWeek + i
            DataGridView1(cell Mod 7, cell \ 7).Value = daytext(notes, first.AddDays(i))
        Next
        Label1.Text = MonthName(first.Month) & " " & first.Year
    End Sub

    ''' <summary>
    ''' Only the week (Sunday to Saturday) holding today.
    ''' </summary>
    Public Sub week()
        ' DayOfWeek counts Sunday as 0, so subtracting it lands on this week's Sunday. On a Sunday
        ' the offset is 0.
        Dim sunday As Date = Today.AddDays(-Today.DayOfWeek)
        ' Resetting a nonzero value raises ValueChanged, which puts the grid back at Top 30.
        VScrollBar3.Value = 0
        setgrid("Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday")
        DataGridView1.Rows.Add()
        DataGridView1.Rows(0).Height = 200
        For i As Integer = 0 To 6
            ' Each day queries its own month, so a week crossing a month end still shows notes
            ' from both months, at the cost of seven queries.
            DataGridView1(i, 0).Value = daytext(getnotes(sunday.AddDays(i)), sunday.AddDays(i))
        Next
        Label1.Text = "Week " & sunday.ToShortDateString & " - " & sunday.AddDays(6).ToShortDateString
    End Sub

    ''' <summary>
    ''' The current month's notes as a list in date order.
    ''' </summary>
    Public Sub eventss()
        Dim first As Date = New Date(Today.Year, Today.Month, 1)
        Dim notes As DataTable = getnotes(first)
        setgrid("Date", "Note")
        DataGridView1.Columns(0).Width = 100
        DataGridView1.Columns(1).Width = 705
        ' Walking days 1 to the month's length groups the list by day, and by noteno within a day.
        For i As Integer = 1 To Date.DaysInMonth(first.Year, first.Month)
            For Each row As DataRow In notes.Select("perdate='" & i & "'", "noteno")
                ' Rows.Add returns the new row's index, which is used at once to set its height.
                DataGridView1.Rows(DataGridView1.Rows.Add(row("notedate"), row("notetext"))).Height = 22
            Next
        Next
        Label1.Text = "Events, " & MonthName(first.Month) & " " & first.Year
    End Sub

    Private Sub VScrollBar3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar3.ValueChanged
        ' The grid rests 30 pixels down at value 0. A value of 50 moves its top to -20.
        DataGridView1.Top = 30 - VScrollBar3.Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The scroll bar serves only the month view, and the week view hides it.
        VScrollBar3.Visible = True
        months()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        VScrollBar3.Visible = False
        week()
    End Sub

    ''' <summary>
    ''' Shows the day-notes calender in the main window, as calender.Button11 does.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' cal is one shared window. A visible one is raised; otherwise a fresh calender replaces
        ' it.
        If cal.Visible = True Then
            cal.BringToFront()
        Else
            cal = New calender
            cal.Location = New Point(0, 0)
            cal.Height = 523
            cal.Width = 825
            cal.ShowInTaskbar = False
            cal.Show()
            cal.StartPosition = FormStartPosition.Manual
            cal.Padding = New Padding(0, 0, 0, 0)
            cal.TopMost = True
            cal.MdiParent = parent_form
            cal.FormBorderStyle = FormBorderStyle.None
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        eventss()
    End Sub

End Class
