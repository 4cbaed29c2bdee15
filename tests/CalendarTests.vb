Imports System.Reflection

''' <summary>The Calender tab (Form2: month, week, events) and the day-notes calender it opens.</summary>
Public Class CalendarTests

    ''' <summary>The main window as the licence window leaves it when it lets the user through (a sign-in disables it).</summary>
    Private Sub Behind()
        ' Enabled is restored as well as shown, because PerformClick does nothing on a button
        ' whose window is disabled.
        parent_form.Enabled = True
        parent_form.Show()
    End Sub

    ''' <summary>Opens the Calender tab as the sidebar does, then the calender through its Calender button.</summary>
    Private Function OpenCalender() As calender
        ' Each test starts from an empty daytab, with month1 and cal hidden so that select_form
        ' and Button3 show them again; the calender returned is the shared cal instance.
        ResetDatabase()
        month1.Hide()
        cal.Hide()
        Behind()
        main_form.select_form("NT")
        month1.Button3.PerformClick()
        Return cal
    End Function

    ''' <summary>Raises a control's own event, as a mouse click would.</summary>
    Private Sub Raise(ByVal control As Object, ByVal method As String, ByVal e As EventArgs)
        ' Reflection on the runtime type reaches the protected On... method, so the control's own
        ' handlers run as they would for real input.
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Private Sub ClickDay(ByVal c As calender, ByVal day As Integer)
        ' The day cells hold day numbers as text; First takes the first cell with that text and
        ' throws when the shown month has no such day.
        Dim cell = c.DataGridView2.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)).First(Function(x) x.Value = day.ToString)
        ' CurrentCell is set first, so handlers that read the current cell see the clicked day, as
        ' a real click would leave it.
        c.DataGridView2.CurrentCell = cell
        Raise(c.DataGridView2, "OnCellClick", New DataGridViewCellEventArgs(cell.ColumnIndex, cell.RowIndex))
    End Sub

    Private Sub AddNote(ByVal c As calender, ByVal day As Integer, ByVal text As String)
        ClickDay(c, day)
        c.RichTextBox1.Text = text
        ' Button6 saves the text for the chosen day; these tests show it adding a new note, or
        ' changing the one opened from a box.
        c.Button6.PerformClick()
    End Sub

    Private Function Box(ByVal c As calender, ByVal text As String) As RichTextBox
        ' SingleOrDefault gives Nothing when no box shows the text and throws when two do, so each
        ' test gives its notes distinct texts.
        Return c.DataGridView2.Controls.OfType(Of RichTextBox).SingleOrDefault(Function(b) b.Text = text)
    End Function

    Private Function Notes() As String()
        ' Sorting by text makes the assertions independent of insertion order and row ids.
        Return Query("select notetext from daytab order by notetext").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    Private Function MonthDay(ByVal day As Integer) As String
        ' The parts are not zero-padded; month 2 and day 3 give "2/3/" followed by the year, which
        ' is the form the asserts expect in daytab's notedate and in Label20.
        Return Today.Month & "/" & day & "/" & Today.Year
    End Function

    <Fact>
    Public Sub NotesAreAddedAsBoxesInTheirDayAndTheFourthOpensTheMoreList()
        Dim c = OpenCalender()
        For Each t In {"a1", "a2", "a3", "a4"}
            AddNote(c, 1, t)
        Next
        AddNote(c, 2, "b1")
        ' The four day-1 notes are expected with month1 holding the month number as text and
        ' perdate holding the day as the text '1'.
        Assert.Equal(4L, Query("select count(*) from daytab where notedate=@p0 and month1=@p1 and perdate='1'", MonthDay(1), Today.Month.ToString).Rows(0)(0))
        Assert.Equal(MonthDay(2), Query("select notedate from daytab where notetext='b1'").Rows(0)(0))
        ' The three newest notes of day 1 are boxes in its cell, the oldest waits behind "more".
        Dim cell As Rectangle = c.DataGridView2.GetCellDisplayRectangle(New Date(Today.Year, Today.Month, 1).DayOfWeek, 0, False)
        ' Day 1 sits in column DayOfWeek of the 1st (Sunday is 0) of row 0; a month starting on a
        ' Wednesday puts it in column 3.
        For Each t In {"a2", "a3", "a4"}
            Assert.True(cell.Contains(Box(c, t).Location), t)
        Next
        Assert.Null(Box(c, "a1"))
        Assert.NotNull(Box(c, "b1"))
        ' Single holds because only day 1 has more than three notes, so exactly one "more" link
        ' exists.
        Dim more As LinkLabel = c.DataGridView2.Controls.OfType(Of LinkLabel).Single()
        Assert.True(cell.Contains(more.Location))
        Raise(more, "OnClick", EventArgs.Empty)
        Assert.True(c.ListBox1.Visible)
        Assert.Equal({"a1"}, c.ListBox1.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToArray())
    End Sub

    <Fact>
    Public Sub EditingABoxChangesItsNoteAndAnEmptiedTextDeletesIt()
        Dim c = OpenCalender()
        AddNote(c, 3, "x")
        AddNote(c, 3, "y")
        ' Clicking a box loads its text into RichTextBox1 and its date into Label20, so the next
        ' Button6 press changes that note instead of adding one.
        Raise(Box(c, "x"), "OnClick", EventArgs.Empty)
        Assert.Equal("x", c.RichTextBox1.Text)
        Assert.Equal(MonthDay(3), c.Label20.Text)
        c.RichTextBox1.Text = "x edited"
        c.Button6.PerformClick()
        Assert.Equal({"x edited", "y"}, Notes())
        Assert.NotNull(Box(c, "x edited"))

        Raise(Box(c, "y"), "OnClick", EventArgs.Empty)
        ' Whitespace alone counts as empty: saving deletes the note, and its box disappears with
        ' it.
        c.RichTextBox1.Text = "  "
        c.Button6.PerformClick()
        Assert.Equal({"x edited"}, Notes())
        Assert.Equal(1, c.DataGridView2.Controls.OfType(Of RichTextBox).Count)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheOpenedNote()
        Dim c = OpenCalender()
        AddNote(c, 4, "keep")
        AddNote(c, 5, "drop")
        Raise(Box(c, "drop"), "OnClick", EventArgs.Empty)
        ' Button8 deletes the note that was last opened by clicking its box.
        c.Button8.PerformClick()
        Assert.Equal({"keep"}, Notes())
        Assert.Null(Box(c, "drop"))
        Assert.NotNull(Box(c, "keep"))
    End Sub

    <Fact>
    Public Sub ChoosingADateShowsItsMonthWithItsMoreListAndTheBarScrollsTheGrid()
        Dim c = OpenCalender()
        AddNote(c, 1, "this month")
        ' Chosen where dates are written day first; February 1st 2031 is a Saturday.
        Dim chosen As Date = #2/10/2031#
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            ' SetDate alone does not raise DateSelected, so the event is raised by hand with the
            ' same date.
            c.MonthCalendar1.SetDate(chosen)
            Raise(c.MonthCalendar1, "OnDateSelected", New DateRangeEventArgs(chosen, chosen))
        Finally
            ' Restored in Finally so that a failing handler cannot leave later tests running under
            ' en-GB.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal("February 2031", c.Label2.Text)
        ' Saturday is DayOfWeek 6, so the 1st falls in the last column of row 0.
        Assert.Equal("1", c.DataGridView2(6, 0).Value)
        ' The note added earlier belongs to the current month, so February 2031 has no boxes.
        Assert.Empty(c.DataGridView2.Controls.OfType(Of RichTextBox))

        ' The "more" link of a day in the shown month lists that day's oldest note, once however often it is clicked.
        For Each t In {"f1", "f2", "f3", "f4"}
            ' AddNote finds the cell showing "1" in the grid, which now shows February 2031, so
            ' these notes go to that month's 1st.
            AddNote(c, 1, t)
        Next
        Dim more As LinkLabel = c.DataGridView2.Controls.OfType(Of LinkLabel).Single()
        Raise(more, "OnClick", EventArgs.Empty)
        Raise(more, "OnClick", EventArgs.Empty)
        Assert.Equal({"f1"}, c.ListBox1.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToArray())
        ' Two clicks must not duplicate the entry in either list; ListBox2 is expected to hold
        ' exactly one item as well.
        Assert.Equal(1, c.ListBox2.Items.Count)

        c.VScrollBar2.Value = 40
        ' Setting Value does not raise Scroll, so OnScroll is invoked with the same value; a value
        ' of 40 is expected to put the grid's top at -37.
        Raise(c.VScrollBar2, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbTrack, 40))
        Assert.Equal(-37, c.DataGridView2.Top)
    End Sub

    <Fact>
    Public Sub CalenderTabShowsTheMonthTheWeekAndTheEvents()
        ResetDatabase()
        Dim last As Integer = Date.DaysInMonth(Today.Year, Today.Month)
        ' The notes are written straight into daytab: one on the last day, one on day 2 and one
        ' today, with the day, month and year stored as text, as the calender writes them.
        For Each n In {New With {.d = last, .t = "later"}, New With {.d = 2, .t = "sooner"}, New With {.d = Today.Day, .t = "today's"}}
            Query("insert into daytab(notedate,notetext,month1,perdate,year1) values (@p0,@p1,@p2,@p3,@p4)", MonthDay(n.d), n.t, Today.Month.ToString, n.d.ToString, Today.Year.ToString)
        Next
        month1.Hide()
        Behind()
        main_form.select_form("NT")
        Dim g = month1.DataGridView1
        Dim first As Integer = New Date(Today.Year, Today.Month, 1).DayOfWeek
        ' The weeks start on Sunday, so day d sits at column (first + d - 1) Mod 7, row (first + d
        ' - 1) \ 7, and its cell text begins with the number, followed by CRLF and the day's
        ' notes.
        Assert.Equal("Sunday", g.Columns(0).HeaderText)
        Assert.StartsWith("1", g(first, 0).Value)
        ' For example, a month that starts on a Saturday (first = 6) puts day 2 at column 0, row
        ' 1.
        Assert.StartsWith("2" & vbCrLf & "sooner", g((first + 1) Mod 7, (first + 1) \ 7).Value)
        ' Setting Value raises ValueChanged but not Scroll, so the grid is expected to move on the
        ' value change alone, with 20 giving a top of 10.
        month1.VScrollBar3.Value = 20
        Assert.Equal(10, g.Top)

        month1.Button2.PerformClick()
        Assert.Equal(1, g.Rows.Count)
        ' In the week view, column 0 is this week's Sunday; on a Wednesday the 10th, DayOfWeek is
        ' 3 and the cell starts with 7.
        Assert.Equal(Today.AddDays(-Today.DayOfWeek).Day.ToString, CStr(g(0, 0).Value).Split(vbCr)(0))
        Assert.StartsWith(Today.Day & vbCrLf, g(Today.DayOfWeek, 0).Value)
        Assert.EndsWith("today's", g(Today.DayOfWeek, 0).Value)

        month1.Button4.PerformClick()
        Dim listed = g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value).ToList()
        Assert.Equal(3, listed.Count)
        ' Today's note is filtered out because today may also be day 2 or the last day; the other
        ' two notes are expected in date order.
        Assert.Equal({MonthDay(2) & " sooner", MonthDay(last) & " later"}, listed.Where(Function(x) Not x.EndsWith("today's")))

        ' The calender's Month button shows the month again, with a note just added there.
        cal.Hide()
        month1.Button3.PerformClick()
        AddNote(cal, 3, "added")
        cal.Button9.PerformClick()
        ' Button9 returns to the month view, where day 3 sits two cells after the 1st, at column
        ' (first + 2) Mod 7, row (first + 2) \ 7.
        Assert.EndsWith("added", g((first + 2) Mod 7, (first + 2) \ 7).Value)
    End Sub

End Class
