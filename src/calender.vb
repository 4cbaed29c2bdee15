Imports System
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient
Partial Public Class calender
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Puts one read-only box showing Label16's text into the grid cell picked by Label15
    ''' (week row, "0" to "5") and Label4 (weekday column, "0" to "6"). It always returns 0.
    ''' </summary>
    Public Function create_controls2(ByVal i1 As Integer) As Object

        Dim box As New System.Windows.Forms.TextBox
        Static first As Integer = 1
        ' f1 and f2 are Static, so they keep the last position between calls. If the labels match
        ' no branch, the box lands where the previous one did, or at 0,0 on the first call.
        Static f1 As Integer
        Static f2 As Integer

        ' The index is added after the "1", so i1 = 3 gives "noteno13".
        box.Name = "noteno1" + (i1).ToString()

        box.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        ' This copies the label's text at this moment. Later changes to Label16 do not update the
        ' box.
        box.Text = Label16.Text
        box.Font = New Font("Verdana", 8.25, FontStyle.Bold, GraphicsUnit.Point, 0)
        box.Width = 70
        box.ReadOnly = True
        ' A single-line TextBox takes its height from the font. With Multiline on, the Height of
        ' 18 set below is used.
        box.Multiline = True
        box.BackColor = Color.Violet
        box.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D


        box.Height = 18
        ' The labels are compared as exact strings, so "01" or " 1" matches nothing. In rows 0 to
        ' 2 and in row 5, x grows by 115 per column: column 3 gives 6 + 3 × 115 = 345.
        If (Label15.Text = "0") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "1") Then
            f1 = 115
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "2") Then
            f1 = 230
            f2 = 6
        ElseIf (Label15.Text = "0") And (Label4.Text = "3") Then
            f1 = 345
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "4") Then
            f1 = 460
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "5") Then
            f1 = 575
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "6") Then
            f1 = 690
            f2 = 6
        ElseIf (Label15.Text = "1") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "1") Then
            f1 = 115
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "2") Then
            f1 = 230
            f2 = 80
        ElseIf (Label15.Text = "1") And (Label4.Text = "3") Then
            f1 = 345
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "4") Then
            f1 = 460
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "5") Then
            f1 = 575
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "6") Then
            f1 = 690
            f2 = 80
        ElseIf (Label15.Text = "2") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "1") Then
            f1 = 115
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "2") Then
            f1 = 230
            f2 = 155
        ElseIf (Label15.Text = "2") And (Label4.Text = "3") Then
            f1 = 345
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "4") Then
            f1 = 460
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "5") Then
            f1 = 575
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "6") Then
            f1 = 690
            f2 = 155
        ElseIf (Label15.Text = "3") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "1") Then
            f1 = 110
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "2") Then
            f1 = 210
            f2 = 270
        ElseIf (Label15.Text = "3") And (Label4.Text = "3") Then
            f1 = 310
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "4") Then
            f1 = 410
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "5") Then
            f1 = 510
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "6") Then
            f1 = 610
            f2 = 270

        ElseIf (Label15.Text = "4") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "1") Then
            f1 = 110
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "2") Then
            f1 = 210
            f2 = 345
        ElseIf (Label15.Text = "4") And (Label4.Text = "3") Then
            f1 = 310
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "4") Then
            f1 = 410
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "5") Then
            f1 = 510
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "6") Then
            f1 = 610
            f2 = 345

        ElseIf (Label15.Text = "5") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "1") Then
            f1 = 115
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "2") Then
            f1 = 230
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "3") Then
            f1 = 345
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "4") Then
            f1 = 460
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "5") Then
            f1 = 575
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "6") Then
            f1 = 690
            f2 = 380




        End If

        ' The point is relative to DataGridView2, because the box is added to its Controls.
        box.Location = New System.Drawing.Point(f1, f2)


        DataGridView2.Controls.Add(box)

        Return 0

    End Function

    Dim ds As New DataSet
    Dim da As OleDb.OleDbDataAdapter
    Dim link1 As LinkLabel

    ''' <summary>
    ''' Shows the current month with its notes; the editor panel stays behind the grid until a day
    ''' is clicked.
    ''' </summary>
    Private Sub calender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        conn = New OleDb.OleDbConnection(Connection.ASConnection)
        DataGridView2.Rows.Add(6)
        d = Today
        getdate(d)
        ai(getday(New Date(d.Year, d.Month, 1)))
        getdata()
        gettm()
    End Sub

    ''' <summary>
    ''' Keeps the editor behind the grid. Joining the main window rebuilds the panel's window last,
    ''' on top (Mono), so once that is done the panel is moved to the front and back again:
    ''' SendToBack alone does nothing while the panel is already last in order.
    ''' </summary>
    Private Sub Panel1_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.HandleCreated
        BeginInvoke(New MethodInvoker(Sub()
                                          Panel1.BringToFront()
                                          Panel1.SendToBack()
                                      End Sub))
    End Sub

    ''' <summary>
    ''' A click on a day cell opens the editor for a new note on that day. Label15 and Label4 keep
    ''' the cell's row and column for Button6_Click.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex < 0 OrElse DataGridView2(e.ColumnIndex, e.RowIndex).Value = "" Then Exit Sub
        Label15.Text = e.RowIndex
        Label4.Text = e.ColumnIndex
        Label8.Text = DataGridView2(e.ColumnIndex, e.RowIndex).Value
        Label20.Text = Label10.Text & "/" & Label8.Text & "/" & Label1.Text
        strOp = ""
        RichTextBox1.Text = ""
        ListBox1.Visible = False
        Panel1.BringToFront()
        RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Makes d's month the shown one: Label10 the month, Label1 and Label11 the year, Label8 the day.
    ''' </summary>
    Sub getdate(ByVal d As Date)
        Label10.Text = d.Month
        Label1.Text = d.Year
        Label11.Text = d.Year
        Label8.Text = d.Day
        getmonth()
    End Sub

    ''' <summary>
    ''' The weekday of d as the grid's column: 0 is Sunday, 6 is Saturday.
    ''' </summary>
    Function getday(ByVal d As Date) As Integer
        Return d.DayOfWeek
    End Function

    ''' <summary>
    ''' Writes the day numbers of the shown month into the grid, day 1 in column first of row 0.
    ''' Cells outside the month are emptied.
    ''' </summary>
    Sub ai(ByVal first As Integer)
        Dim last As Integer = Date.DaysInMonth(Label1.Text, Label10.Text)
        For i As Integer = 0 To 41
            Dim day As Integer = i - first + 1
            If day >= 1 And day <= last Then
                DataGridView2(i Mod 7, i \ 7).Value = day.ToString
            Else
                DataGridView2(i Mod 7, i \ 7).Value = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Redraws the shown month's notes: the old boxes and links go, then each day gets a box for
    ''' each of its three newest notes and a "more" link when it has more (lin_click lists the rest).
    ''' </summary>
    Sub getdata()
        For i As Integer = DataGridView2.Controls.Count - 1 To 0 Step -1
            If TypeOf DataGridView2.Controls(i) Is RichTextBox Or TypeOf DataGridView2.Controls(i) Is LinkLabel Then
                DataGridView2.Controls(i).Dispose()
            End If
        Next
        cmd = New OleDb.OleDbCommand("select noteno,perdate,notetext from daytab where month1=? and year1=? order by noteno desc", conn)
        cmd.Parameters.AddWithValue("?", Label10.Text)
        cmd.Parameters.AddWithValue("?", Label1.Text)
        Dim notes As New DataTable
        da = New OleDb.OleDbDataAdapter(cmd)
        da.Fill(notes)
        Dim first As Integer = getday(New Date(Label1.Text, Label10.Text, 1))
        Dim count(31) As Integer
        For Each row As DataRow In notes.Rows
            Dim day As Integer = row("perdate")
            Label15.Text = (first + day - 1) \ 7
            Label4.Text = (first + day - 1) Mod 7
            If count(day) < 3 Then
                noteoffset = count(day) * 20
                Label16.Text = row("notetext")
                Label29.Text = row("noteno")
                create_controlss(row("noteno"))
            ElseIf count(day) = 3 Then
                Label31.Text = "k"
                create_controlss(day)
            End If
            count(day) += 1
        Next
    End Sub

    ''' <summary>
    ''' Marks today's cell when the shown month is the current one.
    ''' </summary>
    Sub gettm()
        For Each row As DataGridViewRow In DataGridView2.Rows
            For Each cell As DataGridViewCell In row.Cells
                If Label10.Text = Today.Month.ToString And Label1.Text = Today.Year.ToString And cell.Value = Today.Day.ToString Then
                    cell.Style.BackColor = Color.LightYellow
                Else
                    cell.Style.BackColor = Color.White
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Writes the shown month and year as the title.
    ''' </summary>
    Sub getmonth()
        Label2.Text = MonthName(Label10.Text) & " " & Label1.Text
    End Sub

    ''' <summary>
    ''' Puts the note just saved into its cell (Label17 row, Label18 column) below the day's earlier
    ''' notes, noteoffset apart; the fourth becomes the "more" link. getdata then redraws the month.
    ''' </summary>
    Sub create_controlok(ByVal i As Integer)
        If RichTextBox1.Text = "" Then Exit Sub
        Label15.Text = Label17.Text
        Label4.Text = Label18.Text
        Label16.Text = RichTextBox1.Text
        If noteoffset >= 60 Then Label31.Text = "k"
        create_controlss(i)
    End Sub

End Class
