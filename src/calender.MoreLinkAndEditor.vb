' Adds "more" links to the month grid, lists a day's extra notes, and saves notes typed in the
' editor panel to the daytab table through OleDb. create_link places a LinkLabel on DataGridView2
' at the cell named by Label15 (row) and Label4 (column). Clicking the link runs lin_click, which
' turns the link's pixel position back into a cell, builds a month/day/year string and lists the
' day's notes after the first three. Button6 updates or deletes note intNoteno when strOp is
' "editmonth", and otherwise inserts a note for the grid's current cell. Each query uses the
' form's shared conn, cmd, da and ds fields and opens and closes conn around its work.
Imports System.Data.OleDb
Partial Public Class calender
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one "more" link for the cell given by Label15 (row 0–5) and Label4 (column 0–6), and
    ''' returns 0. The table gives x = 5 + 94 × column and y = 80 × (row + 1). For row 2, column 3
    ''' that is (287, 240), which is placed on the grid at (350, 240). Because x and y are Static,
    ''' label text outside the table reuses the previous call's position, or (5, 0) on the first
    ''' call.
    ''' </summary>
    Function create_link(ByVal i1 As Integer)
        Dim link As New LinkLabel
        Static x As Integer
        Static y As Integer
        ' i1 only affects the link's name. Its position, and so the cell it stands for, comes only
        ' from the two labels.
        link.Name = "noteno2" + i1.ToString
        link.Text = "more"
        link.Font = New Font("Verdana", 8.25, FontStyle.Bold, GraphicsUnit.Point, 0)
        link.Width = 50
        link.LinkBehavior = LinkBehavior.AlwaysUnderline
        link.Height = 15
        ' Every link shares lin_click, which finds its cell from the link's location, not from its
        ' name.
        AddHandler link.Click, AddressOf lin_click
        If Label15.Text = "0" And Label4.Text = "0" Then
            x = 5
            y = 80
        ElseIf Label15.Text = "0" And Label4.Text = "1" Then
            x = 99
            y = 80
        ElseIf Label15.Text = "0" And Label4.Text = "2" Then
            x = 193
            y = 80
        ElseIf Label15.Text = "0" And Label4.Text = "3" Then
            x = 287
            y = 80
        ElseIf Label15.Text = "0" And Label4.Text = "4" Then
            x = 381
            y = 80
        ElseIf Label15.Text = "0" And Label4.Text = "5" Then
            x = 475
            y = 80
        ElseIf Label15.Text = "0" And Label4.Text = "6" Then
            x = 569
            y = 80
        ElseIf Label15.Text = "1" And Label4.Text = "0" Then
            x = 5
            y = 160
        ElseIf Label15.Text = "1" And Label4.Text = "1" Then
            x = 99
            y = 160
        ElseIf Label15.Text = "1" And Label4.Text = "2" Then
            x = 193
            y = 160
        ElseIf Label15.Text = "1" And Label4.Text = "3" Then
            x = 287
            y = 160
        ElseIf Label15.Text = "1" And Label4.Text = "4" Then
            x = 381
            y = 160
        ElseIf Label15.Text = "1" And Label4.Text = "5" Then
            x = 475
            y = 160
        ElseIf Label15.Text = "1" And Label4.Text = "6" Then
            x = 569
            y = 160
        ElseIf Label15.Text = "2" And Label4.Text = "0" Then
            x = 5
            y = 240
        ElseIf Label15.Text = "2" And Label4.Text = "1" Then
            x = 99
            y = 240
        ElseIf Label15.Text = "2" And Label4.Text = "2" Then
            x = 193
            y = 240
        ElseIf Label15.Text = "2" And Label4.Text = "3" Then
            x = 287
            y = 240
        ElseIf Label15.Text = "2" And Label4.Text = "4" Then
            x = 381
            y = 240
        ElseIf Label15.Text = "2" And Label4.Text = "5" Then
            x = 475
            y = 240
        ElseIf Label15.Text = "2" And Label4.Text = "6" Then
            x = 569
            y = 240
        ElseIf Label15.Text = "3" And Label4.Text = "0" Then
            x = 5
            y = 320
        ElseIf Label15.Text = "3" And Label4.Text = "1" Then
            x = 99
            y = 320
        ElseIf Label15.Text = "3" And Label4.Text = "2" Then
            x = 193
            y = 320
        ElseIf Label15.Text = "3" And Label4.Text = "3" Then
            x = 287
            y = 320
        ElseIf Label15.Text = "3" And Label4.Text = "4" Then
            x = 381
            y = 320
        ElseIf Label15.Text = "3" And Label4.Text = "5" Then
            x = 475
            y = 320
        ElseIf Label15.Text = "3" And Label4.Text = "6" Then
            x = 569
            y = 320
        ElseIf Label15.Text = "4" And Label4.Text = "0" Then
            x = 5
            y = 400
        ElseIf Label15.Text = "4" And Label4.Text = "1" Then
            x = 99
            y = 400
        ElseIf Label15.Text = "4" And Label4.Text = "2" Then
            x = 193
            y = 400
        ElseIf Label15.Text = "4" And Label4.Text = "3" Then
            x = 287
            y = 400
        ElseIf Label15.Text = "4" And Label4.Text = "4" Then
            x = 381
            y = 400
        ElseIf Label15.Text = "4" And Label4.Text = "5" Then
            x = 475
            y = 400
        ElseIf Label15.Text = "4" And Label4.Text = "6" Then
            x = 569
            y = 400
        ElseIf Label15.Text = "5" And Label4.Text = "0" Then
            x = 5
            y = 480
        ElseIf Label15.Text = "5" And Label4.Text = "1" Then
            x = 99
            y = 480
        ElseIf Label15.Text = "5" And Label4.Text = "2" Then
            x = 193
            y = 480
        ElseIf Label15.Text = "5" And Label4.Text = "3" Then
            x = 287
            y = 480
        ElseIf Label15.Text = "5" And Label4.Text = "4" Then
            x = 381
            y = 480
        ElseIf Label15.Text = "5" And Label4.Text = "5" Then
            x = 475
            y = 480
        ElseIf Label15.Text = "5" And Label4.Text = "6" Then
            x = 569
            y = 480
        End If
        ' The table's x steps 94 apart; the link is moved onto the grid's 115-pixel columns, and
        ' lin_click maps it back before reading the table, so both tables must change together.
        link.Location = New Point(5 + ((x - 5) \ 94) * 115, y)
        ' The link is a child of DataGridView2, so its location is in the grid's client pixels,
        ' the same coordinates lin_click reads back.
        DataGridView2.Controls.Add(link)
        Return 0
    End Function
    ''' <summary>
    ''' Lists every note for the clicked day beyond the first three. The cell comes from the link's
    ''' pixel position, and the date comes from the shown month and year plus the day in Label8.
    ''' </summary>
    Private Sub lin_click(ByVal sender As Object, ByVal e As System.EventArgs)
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ' link1 is a form field, so the clicked link stays reachable after this handler returns.
        link1 = DirectCast(sender, LinkLabel)
        ' Month and year are those of the shown month (Label10, Label1).
        Dim shown As Date = New Date(Label1.Text, Label10.Text, 1)
        ' New Date above converts the label texts to integers and throws on text that is not a
        ' valid year or month. Writing Month and Year back stores plain integers, so "03" becomes
        ' "3" before it is used in the date string.
        Label10.Text = shown.Month
        Label11.Text = shown.Year
        Dim column As Integer
        Dim rowIndex As Integer
        Dim x As Integer
        Dim y As Integer
        x = link1.Location.X
        ' For example, a link at x = 350 gives (345 \ 115) = 3, and 5 + 3 × 94 = 287, which
        ' matches column 3 below. y is used unchanged.
        x = 5 + ((x - 5) \ 115) * 94
        y = link1.Location.Y
        ' This reverses the table in create_link. A location that matches no entry leaves rowIndex
        ' and column at 0.
        If x = 5 And y = 80 Then
            rowIndex = 0
            column = 0
        ElseIf x = 99 And y = 80 Then
            rowIndex = 0
            column = 1
        ElseIf x = 193 And y = 80 Then
            rowIndex = 0
            column = 2
        ElseIf x = 287 And y = 80 Then
            rowIndex = 0
            column = 3
        ElseIf x = 381 And y = 80 Then
            rowIndex = 0
            column = 4
        ElseIf x = 475 And y = 80 Then
            rowIndex = 0
            column = 5
        ElseIf x = 569 And y = 80 Then
            rowIndex = 0
            column = 6
        ElseIf x = 5 And y = 160 Then
            rowIndex = 1
            column = 0
        ElseIf x = 99 And y = 160 Then
            rowIndex = 1
            column = 1
        ElseIf x = 193 And y = 160 Then
            rowIndex = 1
            column = 2
        ElseIf x = 287 And y = 160 Then
            rowIndex = 1
            column = 3
        ElseIf x = 381 And y = 160 Then
            rowIndex = 1
            column = 4
        ElseIf x = 475 And y = 160 Then
            rowIndex = 1
            column = 5
        ElseIf x = 569 And y = 160 Then
            rowIndex = 1
            column = 6
        ElseIf x = 5 And y = 240 Then
            rowIndex = 2
            column = 0
        ElseIf x = 99 And y = 240 Then
            rowIndex = 2
            column = 1
        ElseIf x = 193 And y = 240 Then
            rowIndex = 2
            column = 2
        ElseIf x = 287 And y = 240 Then
            rowIndex = 2
            column = 3
        ElseIf x = 381 And y = 240 Then
            rowIndex = 2
            column = 4
        ElseIf x = 475 And y = 240 Then
            rowIndex = 2
            column = 5
        ElseIf x = 569 And y = 240 Then
            rowIndex = 2
            column = 6
        ElseIf x = 5 And y = 320 Then
            rowIndex = 3
            column = 0
        ElseIf x = 99 And y = 320 Then
            rowIndex = 3
            column = 1
        ElseIf x = 193 And y = 320 Then
            rowIndex = 3
            column = 2
        ElseIf x = 287 And y = 320 Then
            rowIndex = 3
            column = 3
        ElseIf x = 381 And y = 320 Then
            rowIndex = 3
            column = 4
        ElseIf x = 475 And y = 320 Then
            rowIndex = 3
            column = 5
        ElseIf x = 569 And y = 320 Then
            rowIndex = 3
            column = 6
        ElseIf x = 5 And y = 400 Then
            rowIndex = 4
            column = 0
        ElseIf x = 99 And y = 400 Then
            rowIndex = 4
            column = 1
        ElseIf x = 193 And y = 400 Then
            rowIndex = 4
            column = 2
        ElseIf x = 287 And y = 400 Then
            rowIndex = 4
            column = 3
        ElseIf x = 381 And y = 400 Then
            rowIndex = 4
            column = 4
        ElseIf x = 475 And y = 400 Then
            rowIndex = 4
            column = 5
        ElseIf x = 569 And y = 400 Then
            rowIndex = 4
            column = 6
        ElseIf x = 5 And y = 480 Then
            rowIndex = 5
            column = 0
        ElseIf x = 99 And y = 480 Then
            rowIndex = 5
            column = 1
        ElseIf x = 193 And y = 480 Then
            rowIndex = 5
            column = 2
        ElseIf x = 287 And y = 480 Then
            rowIndex = 5
            column = 3
        ElseIf x = 381 And y = 480 Then
            rowIndex = 5
            column = 4
        ElseIf x = 475 And y = 480 Then
            rowIndex = 5
            column = 5
        ElseIf x = 569 And y = 480 Then
            rowIndex = 5
            column = 6
        End If
        ListBox1.Visible = True
        ' The cell value is the day number shown in that cell. The resulting month/day/year text
        ' is built the same way as the notedate that Button6 inserts, so the lookup finds those
        ' rows.
        Label8.Text = DataGridView2.Rows(rowIndex).Cells(column).Value
        Label12.Text = Label10.Text & "/" & Label8.Text & "/" & Label11.Text
        ds.Clear()
        conn.ConnectionString = ASConnection
        ' conn.Open is outside the Try, so a failure to open escapes this handler instead of
        ' reaching the message box.
        conn.Open()
        Try
            ' Notes come back ordered by noteno, highest first, so rows 0–2 are the three
            ' highest-numbered notes.
            cmd = New OleDbCommand("select notetext,noteno from daytab where notedate=? order by noteno desc", conn)
            cmd.Parameters.AddWithValue("@notedate", Label12.Text)
            da = New OleDbDataAdapter(cmd)
            ds = New DataSet
            da.Fill(ds)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            conn.Close()
        End Try
        ' Starting at 3 skips those three rows, so a day with three or fewer notes leaves both
        ' lists empty. ListBox2 receives each noteno at the same index as its text in ListBox1, so
        ' one index addresses both lists.
        For i As Integer = 3 To ds.Tables(0).Rows.Count - 1
            ListBox1.Items.Add(ds.Tables(0).Rows(i).Item(0))
            ListBox2.Items.Add(ds.Tables(0).Rows(i).Item(1))
        Next i
        ListBox1.Location = New Point(0, 287)
    End Sub


    ''' <summary>
    ''' Saves the editor panel. In "editmonth" mode it rewrites or removes note intNoteno. Otherwise
    ''' it inserts a note for DataGridView2's current cell and recomputes noteoffset from the day's
    ''' note count.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If strOp = "editmonth" Then
            conn.ConnectionString = ASConnection
            ' textbox is given the new text before the database changes, so the on-grid control
            ' shows the edit at once.
            textbox.Text = RichTextBox1.Text
            conn.Open()
            ' Because of Trim, text made only of spaces counts as empty and deletes the note
            ' instead of saving blanks.
            If Trim(RichTextBox1.Text) <> "" Then
                ' intNoteno is joined into the SQL text, so it must already hold the number of the
                ' note being edited. Only the note text is bound as a parameter.
                cmd = New OleDbCommand("update daytab set notetext=? where noteno=" & intNoteno, conn)
                cmd.Parameters.AddWithValue("@notetext", RichTextBox1.Text)
            Else
                cmd = New OleDbCommand("delete from daytab where noteno=" & intNoteno, conn)
                ' A deleted note's control is disposed, since nothing in the table backs it any
                ' more.
                textbox.Dispose()
            End If
            cmd.ExecuteNonQuery()
            conn.Close()
            ' The grid reloads only after conn is closed. strOp is cleared so the next click
            ' inserts instead of editing.
            getdata()
            gettm()
            strOp = ""
            Me.Panel1.SendToBack()
        Else
            ' Only a truly empty text is refused here; unlike the edit branch, text made only of
            ' spaces is inserted.
            If RichTextBox1.Text <> "" Then
                Me.Panel1.SendToBack()
                Dim daynumber As Integer
                ' Column index 0 maps to Sunday through 6 to Saturday. Any other index leaves
                ' dayname empty.
                daynumber = Me.DataGridView2.CurrentCell.ColumnIndex
                Dim dayname As String
                dayname = ""
                If daynumber = 0 Then
                    dayname = "Sunday"
                ElseIf daynumber = 1 Then
                    dayname = "Monday"
                ElseIf daynumber = 2 Then
                    dayname = "Tuesday"
                ElseIf daynumber = 3 Then
                    dayname = "Wednesday"
                ElseIf daynumber = 4 Then
                    dayname = "Thursday"
                ElseIf daynumber = 5 Then
                    dayname = "Friday"
                ElseIf daynumber = 6 Then
                    dayname = "Saturday"
                End If
                Me.TextBox4.Text = dayname
                ' Label17 and Label18 keep copies of the row and column labels that create_link
                ' reads.
                Label17.Text = Label15.Text
                Label18.Text = Label4.Text
                Label8.Text = Me.DataGridView2.CurrentCell.Value.ToString
                Label9.Text = Label10.Text
                Label11.Text = Label1.Text
                Label12.Text = Label10.Text & "/" & Label8.Text & "/" & Label11.Text
                ' Fixed texts are stored as the note's start and end times.
                Label27.Text = "112233"
                Label28.Text = "445566"
                conn.ConnectionString = ASConnection
                ' OleDb binds ? markers by position, so the AddWithValue calls must follow the
                ' column list order. Their names are not used for matching.
                cmd = New OleDbCommand("insert into daytab(notedate,notestarttime,noteendtime,notetext,month1,perdate,year1,dayw) values (?,?,?,?,?,?,?,?)", conn)
                cmd.Parameters.AddWithValue("@notedate", Label12.Text)
                cmd.Parameters.AddWithValue("@notestarttime", Label27.Text)
                cmd.Parameters.AddWithValue("@noteendtime", Label28.Text)
                cmd.Parameters.AddWithValue("@notetext", Me.RichTextBox1.Text)
                cmd.Parameters.AddWithValue("@month1", Label10.Text)
                cmd.Parameters.AddWithValue("@perdate", Label8.Text)
                cmd.Parameters.AddWithValue("@year1", Label11.Text)
                cmd.Parameters.AddWithValue("@dayw", Me.TextBox4.Text)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
                ' After getmonth, the day's rows are read again to count how many notes the date
                ' now has.
                getmonth()
                ds.Clear()
                conn.Open()
                cmd = New OleDbCommand("select * from daytab where notedate=?", conn)
                cmd.Parameters.AddWithValue("@notedate", Label12.Text)
                da = New OleDbDataAdapter(cmd)
                ds = New DataSet
                da.Fill(ds)
                conn.Close()
                ' Each note beyond the first adds 20 pixels: one note gives 0, and three notes
                ' give 40.
                noteoffset = 0
                If ds.Tables(0).Rows.Count - 1 = 0 Then
                    noteoffset = 0
                Else
                    noteoffset = (ds.Tables(0).Rows.Count - 1) * 20
                End If
            Else
                ' After this message, execution still falls through to create_controlok(0),
                ' getdata and gettm below.
                MessageBox.Show("Enter the notes")
            End If

            create_controlok(0)
            getdata()
            gettm()
        End If
    End Sub

    ''' <summary>
    ''' Hides the editor without saving. strOp is left unchanged, so a pending "editmonth" mode
    ''' stays set for the next Button6 click.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Panel1.SendToBack()
    End Sub

End Class
