' Serves as the main toolbar window: each button opens or reuses a child form, launches an outside
' program, or exports data. The hover handlers swap each button's image between a pair in
' ImageList1, an even index at rest and the next odd index while the pointer is over it. The
' plan-list export reads plantable through OleDb using ASConnection and writes it into a new Excel
' workbook, saved under the working directory. The account button copies the first row of login2
' into the info form. Closing the window asks for confirmation, then either ends the program or
' cancels the close.
Imports System.Data.OleDb
Public Class parent
    Dim db As New OleDbConnection
    Dim com As New OleDbCommand
    Dim bul, min As Boolean
    ''' <summary>
    ''' Creating the ApplicationClass starts an Excel instance when the form is constructed, and
    ''' Button3_Click replaces it with a new one on each export.
    ''' </summary>
    Dim xlApp As Excel.Application = New Excel.ApplicationClass
    Dim xlBook As Excel.Workbook
    ''' <summary>
    ''' Hides the five shared child forms so that only the form about to be shown stays in front.
    ''' Nothing is returned, so the Integer result is the default 0, and callers ignore it.
    ''' </summary>
    Function hideall() As Integer
        remindobj.Hide()
        notefrmobj.Hide()
        plnfrmobj.Hide()
        plansobj.Hide()
        hom.Hide()

    End Function
    Private Sub parent_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' End stops the whole process at once, so other open forms get no closing events.
        ' Answering No sets e.Cancel, which keeps the window open.
        If MsgBox("Are you sure you want to close Desktop Rose?", MsgBoxStyle.YesNo, "Exit") = MsgBoxResult.Yes Then
            End
        Else
            e.Cancel = True
        End If

    End Sub
    Private Sub parent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The sharing panel and Button4 start hidden, and nothing in this class sets Button4
        ' visible again.
        db = New OleDbConnection(ASConnection)
        PnlSharing.Visible = False
        Button4.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'scr-help
        If about.Visible Then
            hideall()
            about.BringToFront()
        Else

            hideall()
            about = New About1
            about.Show()
            about.Location = New Point(2, 2)
            about.Height = 414
            about.Width = 589
            about.ShowInTaskbar = False
            about.StartPosition = FormStartPosition.Manual
            about.Padding = New Padding(0, 0, 0, 0)

            about.TopMost = True
            about.MdiParent = parent_form
        End If
    End Sub
    Private Sub Button1_MouseEnter1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = ImageList1.Images(1)
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = ImageList1.Images(0)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' parent_form follows mainform's state as it was before the export minimizes mainform. A
        ' maximized mainform leaves parent_form's visibility unchanged.
        If mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False
        ElseIf mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True
        End If

        xlApp = New Excel.ApplicationClass
        xlBook = xlApp.Workbooks.Add
        xlApp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized

        xlBook.Application.Visible = True
        xlBook.Windows.Item(1).Visible = True
        xlBook.Windows.Item(1).WindowState = Excel.XlWindowState.xlMaximized
        ' The cell is looked up by the sheet name Sheet1, which a new workbook normally has. The
        ' title lands in cell B2.
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....PLAN LIST...."
        Dim ds As New DataSet()
        db = New OleDbConnection(ASConnection)
        ' Fill opens the closed connection for the query and closes it again afterwards.
        Dim da As New OleDbDataAdapter("select * from plantable  ", db)
        da.Fill(ds, "plantable")
        Dim r, c, lastrow As Integer
        ' Records start on row 5 and headers go on row 4, so the last row is the record count plus
        ' 4. With 3 records, lastrow = 7 and rows 5 to 7 hold records 0 to 2. With no records the
        ' loop never runs, and the sheet gets only the title.
        lastrow = ds.Tables(0).Rows.Count + 4
        For r = 5 To lastrow
            ' Headers are written only on the first pass, into row 4. Sheet column c takes table
            ' column c-1 because Excel cells count from 1 and DataTable indexes count from 0. For
            ' example, at r=5 and c=1 the header of column 0 goes to A4 and record 0's value goes
            ' to A5.
            For c = 1 To ds.Tables(0).Columns.Count
                If r = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(r - 1, c).Value = ds.Tables(0).Columns.Item(c - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(r, c).Value = ds.Tables(0).Rows.Item(r - 5).Item(c - 1).ToString
            Next
            db.Close()
        Next
        ' CreateDirectory does nothing when the folder already exists, so later exports reuse it.
        ' The parent folder is created before its subfolder.
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports")
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports\disposition")
        xlBook.SaveAs(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")

    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Button3.BackgroundImage = ImageList1.Images(3)
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackgroundImage = ImageList1.Images(2)
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = ImageList1.Images(5)
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = ImageList1.Images(4)
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Button5.BackgroundImage = ImageList1.Images(9)
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.BackgroundImage = ImageList1.Images(8)

    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = ImageList1.Images(11)

    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = ImageList1.Images(10)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Logout.Show()
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = ImageList1.Images(13)
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = ImageList1.Images(12)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The label shows the short date, a run of spaces, then the time of day, refreshed on
        ' every timer tick.
        Label3.Text = Today.Date.ToShortDateString & "        " & TimeOfDay
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' mainform is minimized and parent_form hidden before the launch, so the program that
        ' starts is left on top.
        mainform.WindowState = FormWindowState.Minimized
        parent_form.Visible = False

        Try
            ' The shell finds outlook.exe where it is installed. A missing program raises an
            ' exception, which is caught here.
            Process.Start(New ProcessStartInfo("outlook.exe") With {.WindowStyle = ProcessWindowStyle.Maximized})
        Catch ex As Exception
            MsgBox("Check whether Microsoft Outlook is installed in this system.", , "Desktop Rose")
        End Try

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The dialog is bound to PrintDocument1, but its result is discarded here.
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.ShowDialog()
    End Sub
    Private Sub ShowClockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowClockToolStripMenuItem.Click

        ' Shows the shared clock form if it is hidden, then keeps it above other windows.
        If clockobj.Visible = False Then
            clockobj.Visible = True
        End If
        clockobj.TopMost = True

    End Sub

    Private Sub flip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flip.Click
        'scr-help
        main_form.Location = New Point(2, 2)
        ' flip and flip2 switch between two layouts. Here main_form sits at (2,2) and parent_form
        ' at (195,1), with arrow1 shown and main_form's Button5 hidden. After either click only
        ' one of the two flip buttons is visible.
        parent_form.Location = New Point(195, 1)
        flip2.Visible = True
        flip.Visible = False
        main_form.arrow1.Visible = True
        main_form.Button5.Visible = False
        main_form.ControlBox = False
        parent_form.ControlBox = True
        parent_form.MaximizeBox = False
    End Sub

    Private Sub flip2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flip2.Click
        ' Restores the other layout: main_form moves right to (830,2), parent_form returns to
        ' (2,2), and the control boxes swap owners.
        main_form.Location = New Point(830, 2)
        parent_form.Location = New Point(2, 2)
        flip2.Visible = False
        flip.Visible = True
        main_form.arrow1.Visible = False
        main_form.Button5.Visible = True
        main_form.ControlBox = True
        parent_form.ControlBox = False
        main_form.MaximizeBox = False

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' BringToFront lifts the panel above any sibling controls it overlaps.
        PnlSharing.Visible = True
        PnlSharing.BringToFront()
    End Sub

    Private Sub Button4_MouseEnter1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = ImageList1.Images(15)
    End Sub

    Private Sub Button4_MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = ImageList1.Images(14)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' The pattern accepts a local part of letters, digits, underscores, hyphens or dots, then
        ' @, then either dotted labels or a bracketed three-number prefix. It must end in 2 to 4
        ' letters or 1 to 3 digits, with an optional closing bracket. Empty text fails and focus
        ' returns to TextBox1.
        Dim Emailfilter As String = "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$"
        If System.Text.RegularExpressions.Regex.IsMatch(TextBox1.Text, Emailfilter) Then
        Else
            MsgBox("Enter valid email address", MsgBoxStyle.OkOnly, "Desktop Rose")
            TextBox1.Focus()
            Exit Sub
        End If
        Try
            parent_form.SendToBack()
            ' Shell throws when the executable is missing from the startup folder. The bare Catch
            ' shows the same message for that and for any other error. The checked address is not
            ' passed to the program.
            Shell(Application.StartupPath & "\desktopshare.exe", AppWinStyle.NormalFocus)

        Catch
            MsgBox("File not found.", MsgBoxStyle.Information, "Desktop Rose")


        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Runs the same address check and launch steps as Button10_Click, but starts
        ' DesktopView.exe.
        Dim Emailfilter As String = "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$"
        If System.Text.RegularExpressions.Regex.IsMatch(TextBox1.Text, Emailfilter) Then
        Else
            MsgBox("Enter valid email address", MsgBoxStyle.OkOnly, "Desktop Rose")
            TextBox1.Focus()
            Exit Sub
        End If
        Try
            parent_form.SendToBack()
            Shell(Application.StartupPath & "\DesktopView.exe", AppWinStyle.NormalFocus)

        Catch

            MsgBox("File not found.", MsgBoxStyle.Information, "Desktop Rose")


        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Hides the sharing panel that Button4_Click opened.
        PnlSharing.Visible = False
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        ' A visible info form is reused and only raised. Otherwise a new account_information gets
        ' its MdiParent before Show and is placed at the origin, 822 by 522, with no border.
        If info.Visible Then
            info.BringToFront()
        Else
            info = New account_information
            info.MdiParent = parent_form
            info.Show()
            info.Location = New Point(0, 0)
            info.Height = 522
            info.Width = 822
            info.ShowInTaskbar = False
            info.StartPosition = FormStartPosition.Manual
            info.Padding = New Padding(0, 0, 0, 0)

            info.TopMost = True
            info.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If



        Dim accds As New DataSet()
        Dim accdb As New OleDbConnection(ASConnection)
        ' A newly built connection is always closed, so it is opened here. Fill then leaves it
        ' open, as it found it, and Close follows.
        If (accdb.State = ConnectionState.Closed) Then
            accdb.Open()
        End If


        Dim accda As New OleDbDataAdapter("Select * from login2", accdb)
        accda.Fill(accds)
        accdb.Close()
        Try
            ' Only the first row of login2 is read. Column positions 0, 16 and 15 fill the
            ' username, name and email boxes, so this depends on the table's column order. A null
            ' cell fails the string assignment, and the catch shows the error text.
            If accds.Tables(0).Rows.Count > 0 Then

                'show login


                info.txt_username.Text = accds.Tables(0).Rows(0).Item(0)
                info.txtname.Text = accds.Tables(0).Rows(0).Item(16)
                info.txt_emailid.Text = accds.Tables(0).Rows(0).Item(15)



            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub Button11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.MouseEnter
        Button11.BackgroundImage = ImageList1.Images(17)
    End Sub

    Private Sub Button11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.MouseLeave
        Button11.BackgroundImage = ImageList1.Images(16)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub PnlSharing_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PnlSharing.Paint

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opens the help page through the shell, which normally hands it to the default browser.
        System.Diagnostics.Process.Start("http://www.welvibex.com/mdr/help.htm")

    End Sub
End Class
