Imports System
Imports System.Windows.Forms
Imports System.Data.OleDb
Partial Public Class calender
    Inherits System.Windows.Forms.Form

    Dim conn As OleDbConnection
    Dim cmd As OleDbCommand
    Dim d As Date
    ''' <summary>
    ''' newi and oldi choose the direction in VScrollBar2_ValueChanged. intNoteno is the note the
    ''' editor panel works on.
    ''' </summary>
    Dim newi, oldi, intNoteno As Integer
    ''' <summary>
    ''' The editor mode is "editmonth" for a note box in the grid, "editlist" for the extra-notes
    ''' list, and empty otherwise. Button6 and Button8 branch on it.
    ''' </summary>
    Dim strOp As String
    ''' <summary>
    ''' The grid note box being edited in "editmonth" mode. It is disposed when its note is deleted.
    ''' </summary>
    Dim textbox As RichTextBox

    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents txtrow As System.Windows.Forms.TextBox
    Friend WithEvents txtcolumn As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents VScrollBar2 As System.Windows.Forms.VScrollBar
    Friend WithEvents Button12 As System.Windows.Forms.Button


    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick
        ' Stores the clicked cell's row and column as text.
        txtrow.Text = DataGridView2.CurrentRow.Index
        txtcolumn.Text = DataGridView2.CurrentCell.ColumnIndex
    End Sub
    Private Sub textboxmonth_click(ByVal sender As Object, ByVal e As System.EventArgs)

        strOp = "editmonth"
        ' The sender is the note box that was clicked, and its Tag holds its noteno.
        textbox = DirectCast(sender, RichTextBox)


        RichTextBox1.Text = textbox.Text
        intNoteno = textbox.Tag
        RichTextBox1.Focus()
        conn.ConnectionString = Connection.ASConnection
        conn.Open()
        ' Looks up the note's stored date for the editor heading. noteno is numeric, so it is
        ' joined into the SQL directly.
        cmd = New OleDbCommand("select notedate from daytab where noteno=" & intNoteno, conn)
        Label20.Text = cmd.ExecuteScalar()
        conn.Close()
        ' Panel1 is the editor: bringing it forward opens it, and SendToBack closes it.
        Panel1.BringToFront()

    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If strOp = "editlist" Then
            Dim selected, noteno As Integer
            selected = ListBox1.SelectedIndex
            ' ListBox2 holds the noteno of each ListBox1 entry at the same index, so a selection
            ' in ListBox1 is required here.
            noteno = ListBox2.Items.Item(selected)
            conn.ConnectionString = Connection.ASConnection
            conn.Open()
            cmd = New OleDbCommand("delete * from daytab where noteno=" & noteno, conn)
            cmd.ExecuteNonQuery()
            conn.Close()

            ' Both lists lose the same index, so they stay aligned.
            ListBox1.Items.RemoveAt(selected)
            ListBox2.Items.RemoveAt(selected)
            Panel1.SendToBack()
        Else
            conn.ConnectionString = Connection.ASConnection
            conn.Open()
            cmd = New OleDbCommand("delete from daytab where noteno=" & intNoteno, conn)
            cmd.ExecuteNonQuery()
            conn.Close()
            ' The deleted note's box leaves the grid before the grid is rebuilt.
            textbox.Dispose()
            getdata()
            gettm()
            strOp = ""
            Panel1.SendToBack()
        End If
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' In this mode Button8 deletes through ListBox1's selected index.
        strOp = "editlist"
        RichTextBox1.Text = ListBox1.SelectedItem.ToString
        RichTextBox1.Focus()
        Panel1.BringToFront()

    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected

        ' Removes the links and note boxes placed on the grid for the previous month.
        DataGridView2.Controls.Clear()
        ListBox1.Visible = False
        d = MonthCalendar1.SelectionStart
        getdate(d)
        ' Builds the 1st of the selected month as month/day/year text, which the invariant culture
        ' parses in that order. For 14 March 2015 this is "3/1/2015".
        Dim s2 As String = d.Month & "/" & "1" & "/" & d.Year
        ai(getday(DateTime.Parse(s2, Globalization.CultureInfo.InvariantCulture)))
        getdata()
        gettm()
    End Sub

    Private Sub MonthCalendar1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar1.Validated
        Label32.Text = MonthCalendar1.SelectionEnd.Month.ToString()
    End Sub

    Private Sub VScrollBar2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar2.Scroll

        Dim x As Integer = VScrollBar2.Value
        ' A scroll value of x places the grid top at 3 - x, so a value of 40 gives -37.
        DataGridView2.Location = New Point(-1, -x + 3)

    End Sub

    Private Sub VScrollBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar2.ValueChanged
        Dim y As Integer
        Dim x As Integer
        x = DataGridView2.Location.X
        y = DataGridView2.Location.Y
        Dim i As Integer = VScrollBar2.Value
        ' ValueChanged also moves the grid, by the whole value from where it is now: up when newi
        ' exceeds oldi, down when it is less, and not at all when they are equal.
        If newi > oldi Then
            DataGridView2.Location = New Point(x, y - i)
        ElseIf newi = oldi Then
        Else
            DataGridView2.Location = New Point(x, y + i)
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' month1 is one shared Form2. A visible one is reused and switched to the month view.
        If month1.Visible = True Then
            month1.BringToFront()
            month1.months()

        Else

            ' A new Form2 draws the month view in its own Load, so no months call is needed here.
            month1 = New Form2()
            month1.Location = New Point(0, 0)
            month1.Height = 523
            month1.Width = 825
            month1.ShowInTaskbar = False
            month1.Show()
            month1.StartPosition = FormStartPosition.Manual
            month1.Padding = New Padding(0, 0, 0, 0)
            month1.TopMost = True
            month1.MdiParent = parent_form
            month1.FormBorderStyle = FormBorderStyle.None
            month1.VScrollBar3.Visible = True
            ' Top 30 matches the resting offset used by Form2's scroll handler.
            month1.DataGridView1.Location = New Point(4, 30)

        End If
        ' Button12 shows the events list and disables itself, so each other view turns it back on.
        Button12.Enabled = True

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If month1.Visible = True Then
            month1.BringToFront()
            month1.week()

        Else

            month1 = New Form2()
            month1.Location = New Point(0, 0)
            month1.Height = 523
            month1.Width = 825
            month1.ShowInTaskbar = False
            month1.Show()
            month1.StartPosition = FormStartPosition.Manual
            month1.Padding = New Padding(0, 0, 0, 0)
            month1.TopMost = True
            month1.MdiParent = parent_form
            month1.VScrollBar3.Visible = False
            month1.FormBorderStyle = FormBorderStyle.None
            ' Load has drawn the month view by this point, and week replaces it.
            month1.week()
        End If
        Button12.Enabled = True

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If cal.Visible = True Then
            cal.BringToFront()

        Else

            ' A hidden or closed calender is replaced by a new instance instead of being shown
            ' again.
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
        Button12.Enabled = True

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If month1.Visible = True Then
            month1.BringToFront()
            month1.eventss()
        Else


            month1 = New Form2()
            month1.Location = New Point(0, 0)
            month1.Height = 523
            month1.Width = 825
            month1.ShowInTaskbar = False
            month1.Show()
            month1.StartPosition = FormStartPosition.Manual
            month1.Padding = New Padding(0, 0, 0, 0)
            month1.TopMost = True
            month1.MdiParent = parent_form
            month1.FormBorderStyle = FormBorderStyle.None

            ' Replaces the month view drawn by Load with the events list.
            month1.eventss()
        End If
        Button12.Enabled = False

    End Sub

End Class
