Imports System.Reflection

Public Class NotesTests

    ''' <summary>The program's sidebar, as at a start on a fresh database, with the main window shown as after sign-in (notes and reminders open inside it).</summary>
    Private Shared Function Sidebar() As mainform
        ' The old sidebar is hidden and a new mainform replaces it, so each test's grids are built
        ' from the freshly reset database rather than from an earlier test's window.
        ResetDatabase()
        parent_form.Enabled = True
        parent_form.Show()
        main_form.Hide()
        main_form = New mainform
        main_form.Show()
        Return main_form
    End Function

    ''' <summary>Double-clicks a row of a grid as the user does.</summary>
    Private Shared Sub DoubleClickRow(ByVal grid As DataGridView, ByVal row As Integer)
        ' The current cell is set in the same row so that handlers reading the current row see it;
        ' OnCellDoubleClick is protected and is reached by reflection.
        grid.CurrentCell = grid.Rows(row).Cells(1)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, row)})
    End Sub

    Private Shared Function Newest(Of T As Form)() As T
        ' Last gives the most recently opened window of type T and throws when none is open.
        Return Application.OpenForms.OfType(Of T).Last
    End Function

    <Fact>
    Public Sub NotesAreMadeEditedListedAndDeleted()
        Dim side As mainform = Sidebar()
        For Each text As String In {"buy milk", "call Bob"}
            Press(side.Button2)
            Dim note As notefrm = Newest(Of notefrm)()
            note.TextBox1.Text = text
            note.ComboBox1.SelectedItem = "Gold"
            ' Closing a note saves it; the test then expects two rows in the sidebar's list.
            note.CloseToolStripMenuItem.PerformClick()
        Next
        ' Closing a note refreshes the sidebar's list.
        Assert.Equal(2, side.DataGridView1.Rows.Count)
        ' Row 1 is the second note made ("call Bob"), so the list is expected in creation order.
        DoubleClickRow(side.DataGridView1, 1)
        Dim edit As notefrm = Newest(Of notefrm)()
        Assert.Equal("call Bob", edit.TextBox1.Text)
        Assert.Equal("Gold", edit.ComboBox1.Text)
        edit.TextBox1.Text = "call Bob at six"
        edit.CloseToolStripMenuItem.PerformClick()
        ' Row 0 ("buy milk") is selected so that Button3 deletes it, leaving only the edited note,
        ' whose text is expected in column 2.
        side.DataGridView1.CurrentCell = side.DataGridView1.Rows(0).Cells(1)
        Press(side.Button3)
        Dim left As DataTable = Query("select notes, colr from notestable")
        Assert.Equal(1, left.Rows.Count)
        Assert.Equal("call Bob at six", left.Rows(0)(0))
        Assert.Equal("Gold", left.Rows(0)(1))
        Assert.Equal("call Bob at six", side.DataGridView1.Rows(0).Cells(2).Value)
    End Sub

    ''' <summary>
    ''' Button6 opens a reminder window, which is filled with the title, "&lt;title&gt; now" as
    ''' content and an interval of 5, then saved with OK.
    ''' </summary>
    Private Shared Sub NewReminder(ByVal side As mainform, ByVal title As String, ByVal enabled As Boolean)
        Press(side.Button6)
        Dim r As remind = Newest(Of remind)()
        r.txttitle.Text = title
        r.txtcontent.Text = title & " now"
        r.intervalbox.Value = 5
        r.chkenable.Checked = enabled
        Press(r.OK)
    End Sub

    <Fact>
    Public Sub RemindersAreMadeEditedListedAndDeletedAndAnEnabledOnePopsUp()
        Dim side As mainform = Sidebar()
        ' A popup is counted as any top-most open window that has a label showing the notifier's
        ' title text, which is how the stub notifier builds its window.
        Dim popups = Function() Application.OpenForms.Cast(Of Form).Count(Function(f) f.TopMost AndAlso f.Controls.OfType(Of Label).Any(Function(l) l.Text = side.PopupNotifier1.TitleText))
        ' Saving a reminder refreshes the sidebar's list.
        NewReminder(side, "Stretch", True)
        ' Pump gives the enabled reminder's timer time to fire and open its popup before the count
        ' is checked.
        Pump(1500)
        Assert.True(popups() > 0)
        NewReminder(side, "Water", False)
        Assert.Equal(2, side.DataGridView2.Rows.Count)
        DoubleClickRow(side.DataGridView2, 1)
        Dim edit As remind = Newest(Of remind)()
        Assert.Equal("Water", edit.txttitle.Text)
        Assert.Equal(5, edit.intervalbox.Value)
        edit.txttitle.Text = "Drink water"
        edit.chksound.Checked = True
        Press(edit.OK)
        Dim rows As DataTable = Query("select retitle, reinterval, reenabled, resound from remindertable order by reno")
        ' Interval and flags are read back as text ("5", "true", "false"), in reno order, which is
        ' the order the reminders were made.
        Assert.Equal({"Stretch", "5", "true", "false"}, rows.Rows(0).ItemArray.Select(Function(v) v.ToString).ToArray)
        Assert.Equal({"Drink water", "5", "false", "true"}, rows.Rows(1).ItemArray.Select(Function(v) v.ToString).ToArray)

        ' Once the first reminder is disabled, its timer's next tick shows no popup.
        DoubleClickRow(side.DataGridView2, 0)
        Dim off As remind = Newest(Of remind)()
        off.chkenable.Checked = False
        Press(off.OK)
        Dim shownBefore As Integer = popups()
        ' The protected OnTick is invoked directly rather than waiting; an unchanged count shows
        ' that the disabled reminder popped nothing up.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(side.Timer5, {EventArgs.Empty})
        Assert.Equal(shownBefore, popups())
        side.DataGridView2.CurrentCell = side.DataGridView2.Rows(1).Cells(1)
        ' Row 1 is selected so that Button4 deletes "Drink water", leaving one row both in the
        ' table and in the grid.
        Press(side.Button4)
        Assert.Equal(1, Query("select * from remindertable").Rows.Count)
        Assert.Equal(1, side.DataGridView2.Rows.Count)
    End Sub

    <Fact>
    Public Sub AReminderWithoutTitleIsNotSavedAndAFailedSaveCanBeRetried()
        Dim side As mainform = Sidebar()
        ' An empty title gives exactly one message and saves nothing, and the reminder window
        ' stays open, so Newest finds it for the retry.
        Dim shown = Messages(Sub() NewReminder(side, "", True))
        Assert.Equal({"Enter the Title"}, shown.ToArray)
        Assert.Equal(0, Query("select * from remindertable").Rows.Count)

        Dim r As remind = Newest(Of remind)()
        r.txttitle.Text = "Stretch"
        ' The first save fails in the database; the second one, after that is over, goes through.
        Query("create trigger refuse before insert on remindertable begin select raise(abort, 'refused'); end")
        ' The SQLite trigger aborts every insert, so the first OK is expected to show one message
        ' and store nothing.
        Assert.Single(Messages(Sub() Press(r.OK)))
        Query("drop trigger refuse")
        ' Once the trigger is dropped, the same window saves without any message.
        Assert.Empty(Messages(Sub() Press(r.OK)))
        Assert.Equal(1, Query("select * from remindertable").Rows.Count)
    End Sub
End Class
