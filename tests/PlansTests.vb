Imports System.IO
Imports System.Reflection

''' <summary>The plans list on the Home tab (plnfrm), the plan editor (plans) and the export of the plans.</summary>
Public Class PlansTests

    ''' <summary>
    ''' Opens the Home tab's list as the sidebar does, on a fresh database. A sign-in leaves the main
    ''' window disabled behind the licence window; it is enabled as that window's Continue does.
    ''' </summary>
    Private Function OpenList() As plnfrm
        ResetDatabase()
        parent_form.Enabled = True
        parent_form.Show()
        main_form.select_form("HM")
        ' getplandata is called so that the list reflects the reset plantable.
        plnfrmobj.getplandata()
        Return plnfrmobj
    End Function

    ''' <summary>Saves a plan through the editor that the list's New button opens.</summary>
    Private Sub AddPlan(ByVal list As plnfrm, ByVal at As Date, ByVal text As String)
        list.Button1.PerformClick()
        Dim editor As plans = Application.OpenForms.OfType(Of plans).Last()
        ' DateTimePicker3 supplies the date and DateTimePicker1 the time; the edit test shows a
        ' 10:00 plan moved to 5/1 stored with planstime 5/1 10:00.
        editor.DateTimePicker3.Value = at
        editor.DateTimePicker1.Value = at
        editor.TextBox1.Text = text
        editor.TextBox2.Text = "note " & text
        ' Button1 saves and closes the editor, which is why no plans window is expected
        ' afterwards.
        editor.Button1.PerformClick()
    End Sub

    Private Function Listed(ByVal list As plnfrm) As String()
        ' Column 4 holds the plan's text.
        Return list.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(4).Value)).ToArray()
    End Function

    <Fact>
    Public Sub NewPlansAreListedByDateThenTime()
        Dim list = OpenList()
        ' The plans are added out of order; the time only decides within a date, so a (5/10 9:00)
        ' comes before b (5/10 15:30), which comes before c (5/20).
        AddPlan(list, #5/20/2030 10:00:00 AM#, "c")
        AddPlan(list, #5/10/2030 3:30:00 PM#, "b")
        AddPlan(list, #5/10/2030 9:00:00 AM#, "a")
        Assert.Equal({"a", "b", "c"}, Listed(list))
        Assert.Empty(Application.OpenForms.OfType(Of plans))
    End Sub

    <Fact>
    Public Sub EditColumnOpensThePlanAndSaveUpdatesIt()
        Dim list = OpenList()
        AddPlan(list, #5/10/2030 9:00:00 AM#, "a")
        AddPlan(list, #5/20/2030 10:00:00 AM#, "b")
        ' A click on row 1's Edit image, which plnfrm handles in CellContentClick.
        list.DataGridView1.CurrentCell = list.DataGridView1.Rows(1).Cells(0)
        ' OnCellContentClick is protected, so it is invoked by reflection for column 0, the Edit
        ' image, of row 1.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list.DataGridView1, {New DataGridViewCellEventArgs(0, 1)})
        Dim editor As plans = Application.OpenForms.OfType(Of plans).Last()
        Assert.Equal("note b", editor.TextBox2.Text)
        ' Moving b to 5/1 sorts it ahead of a, while its time of 10:00 is kept with the new date.
        editor.DateTimePicker3.Value = #5/1/2030#
        editor.TextBox1.Text = "b edited"
        editor.Button1.PerformClick()

        Assert.Equal({"b edited", "a"}, Listed(list))
        Dim rows = Query("select plandate, planstime from plantable where plantext = 'b edited'").Rows
        Assert.Equal(1, rows.Count)
        Assert.Equal(#5/1/2030#, rows(0)(0))
        Assert.Equal(#5/1/2030 10:00:00 AM#, rows(0)(1))
        ' Still two rows: saving from the Edit column updates the plan and does not insert a new
        ' one.
        Assert.Equal(2L, Query("select count(*) from plantable").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedPlanAndWarnsOnAnEmptyList()
        Dim list = OpenList()
        AddPlan(list, #5/10/2030 9:00:00 AM#, "a")
        AddPlan(list, #5/20/2030 10:00:00 AM#, "b")
        list.DataGridView1.CurrentCell = list.DataGridView1.Rows(0).Cells(4)
        list.Button2.PerformClick()
        Assert.Equal({"b"}, Listed(list))
        Assert.Equal("b", Query("select plantext from plantable").Rows.Cast(Of DataRow).Single()(0))

        ' This press deletes b and empties the list; the third press on the empty list is expected
        ' to warn.
        list.Button2.PerformClick()
        Assert.Equal({"No Notes to delete"}, Messages(Sub() list.Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub DefaultColourIsStoredAndDatesAlternateWithTheOtherColour()
        Dim list = OpenList()
        AddPlan(list, #5/10/2030 9:00:00 AM#, "a")
        AddPlan(list, #5/20/2030 10:00:00 AM#, "b")
        AddPlan(list, #5/20/2030 11:00:00 AM#, "c")
        ' Setting Text alone stores the default colour; a (5/10) takes Khaki, while b and c share
        ' 5/20 and so both take the alternate colour.
        list.ComboBox1.Text = "Khaki"
        Assert.Equal("Khaki", Query("select decolor from plancolor").Rows(0)(0))
        Dim alternate As Color = Color.FromName(Query("select alcolor from plancolor").Rows(0)(0))
        Assert.Equal({Color.Khaki.ToArgb(), alternate.ToArgb(), alternate.ToArgb()}, list.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.DefaultCellStyle.BackColor.ToArgb()))
    End Sub

    <Fact>
    Public Sub HoveringAPlanShowsItsNote()
        Dim list = OpenList()
        AddPlan(list, #5/10/2030 9:00:00 AM#, "a")
        AddPlan(list, #5/20/2030 10:00:00 AM#, "b")
        Dim grid = list.DataGridView1
        ' The mouse enters cell (3, 0) and then moves within it; tooltips are expected on row 0
        ' column 3 and on row 1 column 2 as well.
        GetType(DataGridView).GetMethod("OnCellMouseEnter", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(3, 0)})
        GetType(DataGridView).GetMethod("OnCellMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellMouseEventArgs(3, 0, 5, 5, New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))})
        Assert.Equal("note a", grid.Rows(0).Cells(3).ToolTipText)
        Assert.Equal("note b", grid.Rows(1).Cells(2).ToolTipText)
    End Sub

    <Fact>
    Public Sub BothExportButtonsWriteTheTitleColumnsAndEveryPlan()
        Dim list = OpenList()
        ' plnfrm's Excel button lies inside its window, where a user can click it.
        Assert.True(list.ClientRectangle.Contains(list.RectangleToClient(list.Button5.RectangleToScreen(list.Button5.ClientRectangle))))
        AddPlan(list, #5/10/2030 9:00:00 AM#, "a")
        AddPlan(list, #5/20/2030 10:00:00 AM#, "b")
        ' parent's Button3 is hidden by its designer, so its click is raised directly.
        Dim clicks As Action() = {Sub() list.Button5.PerformClick(),
                                  Sub() GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(parent_form.Button3, {EventArgs.Empty})}
        For Each click In clicks
            ' The old export folder is removed, so Single sees only the file this click writes.
            If Directory.Exists("Excel_Reports") Then Directory.Delete("Excel_Reports", True)
            click()
            Dim saved = Directory.GetFiles(IO.Path.Combine("Excel_Reports", "disposition"), "disposition@*_*_*.xls").Single()
            ' The .xls file is read as tab-separated text lines.
            Dim lines = File.ReadAllLines(saved).Select(Function(l) l.Split(vbTab(0))).ToArray()
            Assert.Equal(6, lines.Length)
            Assert.Equal(".....PLAN LIST....", lines(1)(1))
            Assert.Equal({"planno", "plandate", "planstime", "plantext", "plannote"}, lines(3))
            Assert.Equal({"a", "note a"}, lines(4).Skip(3))
            Assert.Equal({"b", "note b"}, lines(5).Skip(3))
        Next
    End Sub
End Class
