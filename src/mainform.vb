Imports System
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.IO
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports Morell
Imports System.DirectoryServices
Imports System.Drawing.Text
Imports System.Net.Mail
Imports System.Text
Imports System.Data
Imports System.Text.RegularExpressions
Imports System.Threading.Thread
Partial Public Class mainform
    ''' <summary>
    ''' Connection to the local OLE DB store used by Load, FormClosing and CheckBox1_CheckedChanged;
    ''' Load replaces it with one built from ASConnection before any query runs on it.
    ''' </summary>
    Private db As New OleDbConnection
    ''' <summary>
    ''' Holds the server name read from the first line of ip.jnk; its MSConnection string is used by
    ''' Button1_Click to reach the remote register table when the local reg table is empty.
    ''' </summary>
    Private ipcon As New ipconnection
    ''' <summary>
    ''' File stream and reader for ip.jnk, reassigned on each read in Load and Button1_Click; the
    ''' reader is closed only when the read succeeds.
    ''' </summary>
    Dim fs As FileStream
    Dim sr As StreamReader
    Dim wr As StreamWriter
    Private com As New OleDbCommand
    ''' <summary>
    ''' Tracks which screen edge flip_Click last moved the form to: False means right (x = 830),
    ''' True means left.
    ''' </summary>
    Dim flipped As Boolean
    ''' <summary>
    ''' Connection, command and adapter shared by getdata, getreminderdata and the two delete
    ''' handlers; each call resets the connection string and replaces cmd, so these calls must not
    ''' overlap.
    ''' </summary>
    Private conn As New OleDbConnection
    Private cmd As New OleDbCommand
    Private da As New OleDbDataAdapter
    ''' <summary>
    ''' Backs DataGridView1 with the notestable rows; getdata clears and refills it on every
    ''' refresh.
    ''' </summary>
    Private notesdata As New DataSet
    Private ds As New DataSet
    ''' <summary>
    ''' Backs DataGridView2 with the remindertable rows; remindset and Timer5 read their interval
    ''' and enable cells by fixed column index.
    ''' </summary>
    Private remindersdata As New DataSet
    Dim min As Boolean
    ''' <summary>
    ''' Set to 1 by a successful login; the next Timer_btn tick resets it to 0 and shows frmlogin
    ''' exactly once.
    ''' </summary>
    Dim logincheck As Integer
    Public tabs As New Morell.GroupPanel.GroupPanel
    Dim flag As Integer = 1
    Dim checks As New Class3
    Dim sql As String
    ''' <summary>
    ''' Tab index seen on the previous Timer_btn tick; because it starts at 0 and login selects tab
    ''' 0, the timer opens nothing until the user picks a different tab.
    ''' </summary>
    Dim lastindex As Integer = 0
    ''' <summary>
    ''' 0 lets Timer5 show the popup, 1 suppresses it; Timer5 recomputes it from reminder row 0 on
    ''' each tick.
    ''' </summary>
    Dim reminderoff As Integer = 1
    ''' <summary>
    ''' Tab pages added in Load in the order Home, Calender, Time, which fixes the indexes 0, 1 and
    ''' 2 that Timer_btn maps to the codes HM, NT and TMR.
    ''' </summary>
    Dim hometab As New Morell.GroupPanel.TabPage("Home")
    Dim calendertab As New Morell.GroupPanel.TabPage("Calender")
    Dim timetab As New Morell.GroupPanel.TabPage("Time")
    Dim flg As Integer = 0
    '------------------------------------------------------------------------------------------------------------
    Private Sub mainform_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BackColorChanged
        ' Whatever back color the form gets, the tab strip is forced back to WhiteSmoke.
        tabs.BackColor = Color.WhiteSmoke
    End Sub
    '------------------------------------------------------------------------------------------------------------
    Private Sub mainform_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Yes clears the login flag and ends the process; No cancels the close so the form stays
        ' open.
        Dim result As MsgBoxResult = MsgBox("Are you sure you want to close Desktop Rose?", MsgBoxStyle.YesNo, "Exit")
        If result = MsgBoxResult.Yes Then
            Try
                If db.State = ConnectionState.Closed Then db.Open()
                ' The update has no WHERE clause, so loginstatus becomes false on every row of
                ' login2; any database error is swallowed so the program still exits.
                com = New OleDbCommand("update login2 set loginstatus = false", db)
                com.ExecuteNonQuery()
            Catch ex As Exception

            End Try
            End
        Else
            ' Cancelling here is what lets btn_close_Click see the form as still visible and skip
            ' its own End.
            e.Cancel = True
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------------
    Private Sub mainform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The user box is filled in three steps in this method and the last one wins: this Tag
        ' value, then the first email in reg, then the remembered login2 username.
        uidtxt.Text = Me.Tag
        ' The working directory is stored in imagepath, and the same directory is where ip.jnk is
        ' read from.
        imagepath = Directory.GetCurrentDirectory.ToString
        ' The clock form is shown once so it exists, then hidden; it only becomes visible when
        ' timeobj.gettime returns "y".
        clockobj.Show()
        clockobj.ShowInTaskbar = False
        clockobj.TopMost = True
        clockobj.Visible = False


        If timeobj.gettime = "y" Then
            clockobj.Visible = True
        End If
        ' getdata must run before the column settings below, since the columns come from the bound
        ' notestable; these indexes assume at least four columns.
        getdata()
        DataGridView1.Columns(1).Width = 45
        DataGridView1.Columns(2).Width = 105
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(3).Visible = False

        ' Likewise the reminder grid is bound first; the indexes below assume at least seven
        ' columns, of which only the title column stays visible.
        getreminderdata()
        DataGridView2.Columns(0).Visible = False
        DataGridView2.Columns(1).Width = 150
        DataGridView2.Columns(2).Visible = False
        DataGridView2.Columns(3).Visible = False
        DataGridView2.Columns(4).Visible = False
        DataGridView2.Columns(5).Visible = False
        DataGridView2.Columns(6).Visible = False

        ' Timer5 starts before login; its tick reads row 0 of the reminder grid filled just above.
        Timer5.Enabled = True
        arrow1.Visible = False
        MenuStrip1.Visible = False
        flip.Visible = False
        ' Until this line db is an empty connection, so nothing above may use it.
        db = New OleDbConnection(ASConnection)
        Button5.Visible = False
        Panel2.Visible = False
        panel_login.Visible = False
        reg.Visible = False
        Panel_home.Visible = False
        lbl.Visible = False

        GroupPanel1.Visible = False

        ' The login panel is placed at (10, 175) with size 310 x 520, and the forgot and register
        ' panels copy those bounds so switching between them never shifts the layout.
        loginpnl.Visible = True
        loginpnl.BringToFront()
        loginpnl.Location = New Point(10, 175)
        loginpnl.Size = New Size(310, 520)

        forpnl.Location = loginpnl.Location
        forpnl.Size = loginpnl.Size
        reg.Size = loginpnl.Size

        ' Each panel goes into its tab page; clearing the tab control first removes any pages left
        ' from an earlier load before the three are added.
        hometab.AddControl(notespnl)
        calendertab.AddControl(homepnl)
        timetab.AddControl(planpnl)
        tabs.Controls.Clear()
        tabs.TabPages.Add(hometab)
        tabs.TabPages.Add(calendertab)
        tabs.TabPages.Add(timetab)
        tabs.Font = New Font("Verdana", 9, FontStyle.Bold, GraphicsUnit.Point, 0)
        tabs.TabHeight = 22
        tabs.BorderStyle = BorderStyle.FixedSingle
        tabs.BackColor = Color.WhiteSmoke
        tabs.ColorLeft = Color.WhiteSmoke
        tabs.ColorRight = Color.WhiteSmoke
        tabs.Width = 195
        ' ImageList1 must hold at least two images, used for the tab strip's up and down arrows.
        tabs.UpImage = ImageList1.Images(0)
        tabs.DownImage = ImageList1.Images(1)
        loginpnl.BringToFront()
        tabs.Visible = False
        ' The form is sized to the tab strip plus one pixel, 196 x 740 with the 195 width set
        ' above, and parked at x = 830.
        Me.Size = New Size(tabs.Width + 1, 740)
        Me.Location = New Point(830, 4)
        Me.Controls.Add(tabs)

        Dim ds As New DataSet
        Try

            If db.State = ConnectionState.Closed Then db.Open()
            ' The email in the first reg row fills the user box; an empty or missing table throws
            ' into the silent catch and leaves the Tag value.
            Dim ad As New OleDbDataAdapter("Select email from reg", db)
            Dim dem As New DataSet
            ad.Fill(dem, "Email")
            uidtxt.Text = dem.Tables("Email").Rows(0).Item(0).ToString


        Catch ex As Exception

        End Try
        Try
            ' The first line of ip.jnk, trimmed, becomes the remote server name and ipchange is
            ' called to apply it; a missing file is ignored and the previous server value stays.
            fs = New FileStream(Directory.GetCurrentDirectory & "\ip.jnk", FileMode.Open, FileAccess.Read)
            sr = New StreamReader(fs)
            ipcon.MSServer = Trim(sr.ReadLine())
            ipcon.ipchange()
            sr.Close()

        Catch ex As Exception


        End Try
        Try

            ' Column 12 of the first login2 row acts as the remember flag; when it is True the
            ' username from column 0 and the Pass column are prefilled.
            Dim da As New OleDbDataAdapter("select * from login2", db)
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                If ds.Tables(0).Rows(0).Item(12) = True Then
                    ' Setting Checked here fires CheckBox1_CheckedChanged, which writes remember =
                    ' true for whatever the user box holds at this moment, before the next line
                    ' replaces it.
                    Me.CheckBox1.Checked = True
                    uidtxt.Text = ds.Tables(0).Rows(0).Item(0)
                    pwdtxt.Text = ds.Tables(0).Rows(0).Item("Pass")
                Else
                    pwdtxt.Text = ""
                End If

            End If
        Catch ex As Exception
            ' Any failure in this block, a missing table included, shows the same no-user message.
            MsgBox("There are no any user.", , "Desktop Rose")
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------------------

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        End
    End Sub
    '------------------------------------------------------------------------------------------------------------
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Login handler: on first use it copies the account from the remote register table into
        ' the local reg and login2 tables, then checks the credentials through Class3 and, if they
        ' pass, switches the window to the logged-in layout.
        lbl.Text = ""
        Dim sConnection As New SqlConnection
        Dim c1 As New OleDbConnection
        Dim loginstatus As Boolean

        ' A fresh local connection is used for this handler; it is closed on the
        ' invalid-credentials exit and after the loginstatus query.
        c1 = New OleDbConnection(ASConnection)
        If c1.State = ConnectionState.Closed Then
            c1.Open()
        Else
            Exit Sub
        End If
        Try
            ' ip.jnk is read again on each login so a changed server name is picked up without
            ' restarting.
            fs = New FileStream(Directory.GetCurrentDirectory & "\ip.jnk", FileMode.Open, FileAccess.Read)
            sr = New StreamReader(fs)
            ipcon.MSServer = Trim(sr.ReadLine())

            ipcon.ipchange()
            sr.Close()
        Catch ex As Exception

        End Try

        Try
            Dim dr As New OleDbDataAdapter
            Dim ds As New DataSet
            Dim dd As New DataSet
            Dim cmd2 As New OleDbCommand
            Dim cmd1 As New OleDbCommand
            ' An empty local reg table means this machine has no account yet, so the credentials
            ' are looked up remotely by email.
            dr = New OleDbDataAdapter("select * from reg", c1)
            dr.Fill(ds)

            If ds.Tables(0).Rows.Count = 0 Then

                sConnection = New SqlConnection(ipcon.MSConnection)
                ' A new SqlConnection starts closed, so it is opened here; a failed open throws
                ' into the catch below.
                If sConnection.State = ConnectionState.Closed Then
                    sConnection.Open()
                Else
                    MsgBox("Internet Connection not  open", , "Desktop Rose")
                End If
                Dim adp As New SqlDataAdapter
                ' The email is passed as a parameter rather than joined into the SQL text.
                adp = New SqlDataAdapter("select * from register where email=@email", sConnection)
                adp.SelectCommand.Parameters.AddWithValue("@email", uidtxt.Text)
                adp.Fill(dd)
                sConnection.Close()
                If dd.Tables(0).Rows.Count > 0 Then
                    For i = 0 To dd.Tables(0).Rows.Count - 1
                        ' A remote row matches when column 2 equals the user box and column 8
                        ' equals the password box; column 8 is later stored both as the reg random
                        ' key and as the login2 Pass.
                        If uidtxt.Text = dd.Tables(0).Rows(i).Item(2) And pwdtxt.Text = dd.Tables(0).Rows(i).Item(8) Then
                            Dim nm As String
                            Dim pr1 As String
                            Dim pr As String
                            Dim ph As String
                            Dim cd As String
                            Dim cmn As String
                            Dim emp As String
                            Dim cn As String
                            Dim stt As String
                            Dim pc As String
                            Dim kc As String
                            Dim rd As String
                            Dim edt As String
                            Dim cnt As String
                            ' Each value is assigned straight to a String; a DBNull in any of
                            ' these fourteen columns throws into the catch below and nothing is
                            ' inserted.
                            nm = dd.Tables(0).Rows(i).Item(0)
                            pr1 = dd.Tables(0).Rows(i).Item(1)
                            pr = dd.Tables(0).Rows(i).Item(2)
                            ph = dd.Tables(0).Rows(i).Item(3)
                            cd = dd.Tables(0).Rows(i).Item(4)
                            cmn = dd.Tables(0).Rows(i).Item(5)
                            emp = dd.Tables(0).Rows(i).Item(6)
                            cn = dd.Tables(0).Rows(i).Item(7)
                            stt = dd.Tables(0).Rows(i).Item(8)
                            pc = dd.Tables(0).Rows(i).Item(9)
                            kc = dd.Tables(0).Rows(i).Item(10)
                            rd = dd.Tables(0).Rows(i).Item(11)
                            edt = dd.Tables(0).Rows(i).Item(12)
                            cnt = dd.Tables(0).Rows(i).Item(13)

                            ' OLE DB parameters are bound by position, not by the "?" names, so
                            ' the order of the AddWithValue calls must follow the column list;
                            ' randomkey receives the password from column 8.
                            cmd2 = New OleDbCommand("insert into reg (name,jobtitle,email,randomkey,phno,company,employees,country,state)" & "values(?,?,?,?,?,?,?,?,?)", c1)
                            cmd2.Parameters.AddWithValue("?", nm)
                            cmd2.Parameters.AddWithValue("?", pr1)
                            cmd2.Parameters.AddWithValue("?", pr)
                            cmd2.Parameters.AddWithValue("?", stt)
                            cmd2.Parameters.AddWithValue("?", ph)
                            cmd2.Parameters.AddWithValue("?", cd)
                            cmd2.Parameters.AddWithValue("?", cmn)
                            cmd2.Parameters.AddWithValue("?", emp)
                            cmd2.Parameters.AddWithValue("?", cn)
                            cmd2.ExecuteNonQuery()
                            ' Creates a trial row that is not yet registered: username and EmailId
                            ' both get the email, Pass gets column 8, and the end date is today
                            ' plus 20 days, so a login on day D gives D + 20.
                            cmd1 = New OleDbCommand("insert into login2(username,Pass,purpose,trial,country,name,startdate,enddate,EmailId,Registered) values(?,?,?,true,?,?,?,?,?,false)", c1)
                            cmd1.Parameters.AddWithValue("?", pr)
                            cmd1.Parameters.AddWithValue("?", stt)
                            cmd1.Parameters.AddWithValue("?", edt)
                            cmd1.Parameters.AddWithValue("?", emp)
                            cmd1.Parameters.AddWithValue("?", nm)
                            cmd1.Parameters.AddWithValue("?", Today.Date.ToShortDateString)
                            cmd1.Parameters.AddWithValue("?", CStr(Today.Date.AddDays(20)))
                            cmd1.Parameters.AddWithValue("?", pr)

                            cmd1.ExecuteNonQuery()
                            ' Leaving the Try skips the invalid-credentials message and carries on
                            ' to the loginstatus lookup.
                            Exit Try
                        End If
                    Next
                End If

                ' Reached when the remote query returns no rows or no row matches both user and
                ' password; the handler stops here.
                MsgBox("Invalid user Name or password", , "Desktop Rose")
                uidtxt.Focus()
                c1.Close()
                Exit Sub

            End If
        Catch ex As Exception
            ' Every failure in this block lands here, a network error included, and execution
            ' continues to the loginstatus query below.
            MsgBox("Reg Table not found.", , "Desktop Rose")
        End Try
        ' ExecuteScalar runs twice; DBNull gives False, and when no row matches it returns
        ' Nothing, which also becomes False when assigned to a Boolean.
        Dim sqlco As New OleDbCommand("select loginstatus from login2 where username = ?", c1)
        sqlco.Parameters.AddWithValue("?", uidtxt.Text)
        If IsDBNull(sqlco.ExecuteScalar) Then
            loginstatus = False
        Else
            loginstatus = sqlco.ExecuteScalar
        End If
        c1.Close()

        ' Timer3 and Timer4 start the periodic reload of the notes and reminders grids.
        Timer3.Enabled = True
        Timer4.Enabled = True

        parent_form.Button3.Enabled = False
        pnlflower.Visible = False
        TextBox1.Visible = True
        arrow1.Visible = False
        ' A True result from checkuser is treated as an unknown user ID: the error label and help
        ' link appear and the login panel stays.
        If checks.checkuser(uidtxt.Text) = True Then

            lbl.Visible = True
            lbl.Text = "User ID incorrect"
            uidlbl.Visible = True

            TextBox1.Visible = False
            pnlflower.Visible = True
            Exit Sub
        Else
            ' A True result from checkpwd is treated as a wrong password; the successful path
            ' lives only in the Else branch.
            If checks.checkpwd(uidtxt.Text, pwdtxt.Text) = True Then
                Button5.Visible = False
                flip.Visible = False
                Panel2.Visible = False
                lbl.Visible = True
                lbl.Text = "Password incorrect"
                pnlflower.Visible = True
                TextBox1.Visible = False
                uidlbl.Visible = True
            Else

                If System.Text.RegularExpressions.Regex.IsMatch(uidtxt.Text, "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$") Then

                Else
                    MsgBox("Please Enter valid email address (example : me@domain.com)", , "Desktop Rose")
                    uidtxt.Focus()
                    Exit Sub
                End If

                ' Several sizes below are set more than once and the last assignment wins: the
                ' form ends at 200 x 740 at (830, 2) and the tab strip at 175 x 500.
                pnlflower.Visible = False
                tabs.SelectedIndex = 0
                Me.Size = New Size(tabs.Width + 1, 740)
                Me.Location = New Point(830, 2)
                Me.Height = 740
                Me.Width = 200
                tabs.Width = 821
                tabs.Height = 547
                arrow1.Visible = False
                Button5.Visible = True
                flip.Visible = True
                Panel2.Visible = True
                MenuStrip1.Visible = False
                panel_login.Visible = True
                Panel_image.Visible = True

                Panel_home.Visible = False
                lbl.Text = ""
                lbl.Visible = False
                login_flag = True
                login_name = uidtxt.Text
                loginpnl.Visible = False
                GroupPanel1.Visible = True
                ' The tab strip's top edge is the menu height plus the image panel height plus 105
                ' pixels.
                tabs.Location = New Point(13, MenuStrip1.Height + Panel_image.Height + 105)
                Panel_home.Location = New Point(2, 191)
                tabs.Width = 175
                tabs.Height = 500
                tabs.Visible = True
                tabs.BringToFront()
                Button5.Visible = True
                Panel2.Visible = True

                ' A minimized main window also minimizes the parent form.
                If main_form.WindowState = FormWindowState.Minimized Then
                    parent_form.WindowState = FormWindowState.Minimized
                End If
                tabs.BorderStyle = BorderStyle.None
                Me.Controls.Add(tabs)
                lbl.Text = ""
                lbl.Visible = False
                login_flag = True
                login_name = uidtxt.Text
                loginpnl.Visible = False
                GroupPanel1.Visible = True

                loginpnl.Visible = False
                reminderpnl.Visible = True
                planpnl.Visible = True
                imppnl.Visible = True
                forpnl.Visible = False
                reg.Visible = False
                loginpnl.Visible = False
                Panel_image.Visible = False
                ' timer_en lets Timer1 mirror this form's minimized or normal state onto
                ' parent_form.
                timer_en = True
                Timer1.Enabled = True
                If c1.State = ConnectionState.Closed Then
                    c1.Open()
                End If
                ' Marks every login2 row as logged in, since the update has no WHERE clause;
                ' FormClosing clears the flag the same way.
                Dim com As New OleDbCommand("update login2 set loginstatus = true", c1)
                com.ExecuteNonQuery()
                c1.Close()
                ' Timer_btn is toggled off and on around setting logincheck so the next tick shows
                ' the registration notice and frmlogin; both this form and the parent are disabled
                ' while that happens.
                Timer_btn.Enabled = False
                logincheck = 1
                Me.Enabled = False
                parent_form.Enabled = False
                Timer_btn.Enabled = True
            End If
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------
    Private Sub lbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl.Click
        ' The error label doubles as a help prompt; the message is picked by the exact text
        ' Button1_Click put on the label.
        If lbl.Text = "User ID incorrect" Then
            MsgBox("Please Click On forgot  your  User ID ? ", MsgBoxStyle.OkCancel)
        ElseIf lbl.Text = "Password incorrect" Then
            MsgBox("Please Click On forgot  your  password ? ", MsgBoxStyle.OkCancel)
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------

    Private Sub uidlbl_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles uidlbl.LinkClicked
        ' The main window is minimized and the parent hidden before the default browser opens the
        ' web mail page.
        main_form.WindowState = FormWindowState.Minimized
        parent_form.Visible = False
        System.Diagnostics.Process.Start("http://mail.welvibex.example/mail/default.aspx")
    End Sub
    '------------------------------------------------------------------------------------------------------------
    Private Sub pwdlbl_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' The forgot-password panel takes the login panel's place; its location is copied again in
        ' case the login panel moved after Load.
        forpnl.Visible = True
        forpnl.BringToFront()
        loginpnl.Visible = False
        reg.Visible = False
        forpnl.Location = loginpnl.Location
    End Sub
    '------------------------------------------------------------------------------------------------------------
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' The registration panel replaces both the login and the forgot-password panels at the
        ' login panel's position.
        reg.Visible = True
        loginpnl.Visible = False
        forpnl.Visible = False
        reg.BringToFront()
        reg.Location = loginpnl.Location
    End Sub
    '------------------------------------------------------------------------------------------------------------
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        ' Same swap to the registration panel as LinkLabel2_LinkClicked.
        reg.Visible = True
        loginpnl.Visible = False
        forpnl.Visible = False
        reg.BringToFront()
        reg.Location = loginpnl.Location
    End Sub
    '------------------------------------------------------------------------------------------------------------
    Public Sub select_form(ByVal form_code As Object)
        ' Opens or reuses the child form for a tab code: "HM" uses plnfrmobj, "NT" month1, "TMR"
        ' timeobj, and any other code only records itself in form_code1.
        form_code1 = form_code

        ' An already visible plans form is brought forward; otherwise a new borderless 818 x 505
        ' instance becomes an MDI child of parent_form and the parent's footer controls are moved
        ' to about y = 687.
        If form_code = "HM" Then
            If plnfrmobj.Visible = True Then
                hideforplans()
                plnfrmobj.BringToFront()
                parent_form.Activate()
                parent_form.Button3.Enabled = True
            Else
                hideforplans()
                plnfrmobj = New plnfrm
                plnfrmobj.Location = New Point(0, 0)
                plnfrmobj.Height = 505
                plnfrmobj.Width = 818
                plnfrmobj.ShowInTaskbar = False
                plnfrmobj.Show()
                ' getcolor runs before color, both after Show, on the newly created instance.
                plnfrmobj.getcolor()
                plnfrmobj.color()
                plnfrmobj.StartPosition = FormStartPosition.Manual
                plnfrmobj.TopMost = True
                plnfrmobj.Text = "Welvibex World  Sales"
                plnfrmobj.MdiParent = parent_form
                parent_form.Label2.Location = New Point(2, 687)
                parent_form.Label3.Location = New Point(670, 692)
                parent_form.PictureBox2.Location = New Point(665, 687)
                parent_form.PictureBox3.Location = New Point(735, 687)
                parent_form.LinkLabel1.Location = New Point(2, 690)
                plnfrmobj.FormBorderStyle = FormBorderStyle.None
                parent_form.Button3.Enabled = True
            End If
            ' When the notes form is open it is reattached to the parent and pinned at x = 580, on
            ' top of the plans form.
            If notefrmobj.Visible = True Then
                hom.StartPosition = FormStartPosition.Manual
                notefrmobj.MdiParent = parent_form
                notefrmobj.BringToFront()
                notefrmobj.TopMost = True
                notefrmobj.Show()
                notefrmobj.Location = New Point(580, 0)
            End If
        ElseIf form_code = "NT" Then
            ' The month view is reused when visible; otherwise a new borderless 826 x 525 Form2 is
            ' created with its grid at (4, 30).
            If month1.Visible = True Then
                hideforplans()

                month1.BringToFront()
                parent_form.Activate()

            Else
                hideforplans()
                month1 = New Form2
                month1.Location = New Point(0, 0)
                month1.Height = 525
                month1.Width = 826
                month1.ShowInTaskbar = False
                month1.Show()
                month1.StartPosition = FormStartPosition.Manual
                month1.Padding = New Padding(0, 0, 0, 0)
                month1.TopMost = True
                month1.Text = "Welvibex World Sales"
                month1.MdiParent = parent_form
                month1.FormBorderStyle = FormBorderStyle.None
                month1.ShowInTaskbar = False
                month1.DataGridView1.Location = New Point(4, 30)
                parent_form.Button3.Enabled = True
                ' With the parent hidden, Button5's click handler is invoked, and it toggles the
                ' parent according to parenthidden; the month form is then shrunk to a height of
                ' 500.
                If parent_form.Visible = False Then
                    Button5_Click(Nothing, Nothing)
                    month1.Height = 500
                    month1.Width = 826
                End If
            End If
        ElseIf form_code = "TMR" Then
            ' Reusing a visible Time form disables the parent's Button3, while creating a new one
            ' enables it.
            If timeobj.Visible = True Then
                hideforplans()
                timeobj.BringToFront()
                parent_form.Activate()
                parent_form.Button3.Enabled = False

            Else
                ' A new Time form is built without calling hideforplans first, so the other child
                ' forms keep their current visibility.
                timeobj = New Time
                timeobj.Location = New Point(0, 0)
                timeobj.Height = 525
                timeobj.Width = 824
                timeobj.ShowInTaskbar = False
                timeobj.Show()
                timeobj.StartPosition = FormStartPosition.Manual
                timeobj.Padding = New Padding(0, 0, 0, 0)
                timeobj.TopMost = True
                timeobj.Text = "Welvibex World  Sales"
                timeobj.MdiParent = parent_form
                timeobj.FormBorderStyle = FormBorderStyle.None
                parent_form.Label2.Location = New Point(2, 687)
                parent_form.Label3.Location = New Point(670, 692)
                parent_form.PictureBox2.Location = New Point(665, 687)
                parent_form.PictureBox3.Location = New Point(735, 687)
                parent_form.LinkLabel1.Location = New Point(2, 690)
                parent_form.Button3.Enabled = True
                If parent_form.Visible = False Then
                    Button5_Click(Nothing, Nothing)
                    timeobj.Height = 500
                    timeobj.Width = 824

                End If
            End If

        End If
    End Sub
    '-------------------------------------------------------------------------
    Private Function hideforhome()
        ' Hides every child form except hom, month1 and plnfrmobj; the untyped function returns 0
        ' as an Object.
        timeobj.Hide()
        remindobj.Hide()
        notefrmobj.Hide()
        plnfrmobj.Hide()
        plansobj.Hide()

        buy.Hide()
        about.Hide()

        Return 0
    End Function
    ''' <summary>
    ''' Hides every child form except plnfrmobj and month1, so the plans and month views can be
    ''' reused by select_form.
    ''' </summary>
    Public Function hideforplans()
        timeobj.Hide()
        remindobj.Hide()
        notefrmobj.Hide()
        plansobj.Hide()
        hom.Hide()

        buy.Hide()
        about.Hide()
        Return 0
    End Function
    '-------------------------------------------------------------------------
    Private Sub Timer_btn_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer_btn.Elapsed
        ' Polls the tab strip selection; when the index differs from the previous tick, the form
        ' for that tab is opened through select_form.
        If Not lastindex = tabs.SelectedIndex Then

            If tabs.SelectedIndex = 0 Then

                select_form("HM")

            ElseIf tabs.SelectedIndex = 1 Then

                select_form("NT")

            ElseIf tabs.SelectedIndex = 2 Then

                select_form("TMR")

            End If
        End If
        ' Storing the index on every tick means a form opens once per tab change, not on each
        ' tick.
        lastindex = tabs.SelectedIndex
        ' One-shot step after login: logincheck is cleared first so the notice and frmlogin appear
        ' only once.
        If logincheck = 1 Then
            logincheck = 0
            MsgBox("Checking your registration details. Internet connection neccessary for this. Kindly Press OK to go ahead", , "Desktop Rose")
            frmlogin.Show()
            frmlogin.BringToFront()
        End If

    End Sub
    '-----------------------------------------------------------------------------------
    Public Function hideall() As Integer

        remindobj.Hide()
        notefrmobj.Hide()
        plnfrmobj.Hide()
        plansobj.Hide()

        hom.Hide()

        buy.Hide()
        about.Hide()
        timeobj.Hide()

    End Function
    '-----------------------------------------------------------------------------------
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Saves the remember flag for the login2 row whose username equals the user box; with no
        ' matching row nothing changes, and db is closed afterward so later users reopen it.
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Dim pv As OleDbCommand
        If CheckBox1.Checked = True Then
            pv = New OleDbCommand("update login2 set remember = true where username = ?", db)
        ElseIf CheckBox1.Checked = False Then
            pv = New OleDbCommand("update login2 set remember = false where username = ?", db)
        End If
        pv.Parameters.AddWithValue("?", uidtxt.Text)
        pv.ExecuteNonQuery()
        db.Close()
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    '------------------------------------------------------------------------------------
    Private Sub flip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flip.Click
        ' Moves this form to the left edge at (2, 2) with the parent to its right, or back to x =
        ' 830 with the parent at (2, 2); arrow1 stands in for Button5 while on the left.
        If flipped = False Then
            Me.Location = New Point(2, 2)
            Button5.Visible = False
            arrow1.Visible = True
            parent_form.Location = New Point(Me.Width, 1)
        ElseIf flipped = True Then
            Me.Location = New Point(830, 2)
            arrow1.Visible = False
            Button5.Visible = True
            parent_form.Location = New Point(2, 2)
        End If

        ' The flag is flipped only after the move, so the branch above always reads the state from
        ' before the click.
        If flipped = True Then
            flipped = False
        ElseIf flipped = False Then
            flipped = True
        End If
    End Sub
    '----------------------------------------------------------------------
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Once timer_en is set, each tick hides the parent when this form is minimized and shows
        ' it when it is normal; arrow1 and Button5 stop this timer while the parent is hidden on
        ' purpose.
        If timer_en = True Then
            If WindowState = FormWindowState.Minimized Then
                parent_form.Visible = False
            ElseIf WindowState = FormWindowState.Normal Then
                parent_form.Visible = True
            End If
        End If
    End Sub
    '----------------------------------------------------------------------
    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        ' Close raises FormClosing, which ends the process on Yes; on No the form is still visible
        ' and End is skipped.
        Me.Close()
        If Not Me.Visible Then End
    End Sub
    '----------------------------------------------------------------------
    Private Sub btn_min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_min.Click
        WindowState = FormWindowState.Minimized
    End Sub
    '----------------------------------------------------------------------
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Button5.BackColor = Color.AliceBlue
    End Sub
    '----------------------------------------------------------------------
    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        ' ImageList2 index 1 is the hover image of the login button and index 0 its normal image;
        ' indexes 2 and 3 serve the add buttons and 4 and 5 the delete buttons.
        Button1.BackgroundImage = ImageList2.Images(1)
    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = ImageList2.Images(0)
    End Sub
    '----------------------------------------------------------------------
    Dim parenthidden As Integer
    Private Sub arrow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arrow1.Click
        ' parenthidden 0 hides the parent and stops Timer1 so it cannot show the parent again; 1
        ' restores the parent next to this form and restarts Timer1.
        If parenthidden = 0 Then
            parent_form.Visible = False
            arrow1.BackgroundImage = ImageList3.Images(0)
            Timer1.Enabled = False
            ' The parent goes to (2, 2) when this form sits at x = 830, and just right of this
            ' form when it sits at x = 0.
            If Me.Location.X = 830 Then
                parent_form.Location = New Point(2, 2)
            ElseIf Me.Location.X = 0 Then
                parent_form.Location = New Point(Me.Width, 2)
            End If
            parenthidden = 1
        ElseIf parenthidden = 1 Then
            If Me.Location.X = 830 Then
                parent_form.Location = New Point(2, 2)
                arrow1.BackgroundImage = ImageList3.Images(1)
            ElseIf Me.Location.X = 0 Then
                parent_form.Location = New Point(Me.Width, 2)
                arrow1.BackgroundImage = ImageList3.Images(1)
            End If
            parent_form.Visible = True
            arrow1.BackgroundImage = ImageList3.Images(1)
            Timer1.Enabled = True
            parenthidden = 0
        End If
    End Sub
    '----------------------------------------------------------------------
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Same hide and show toggle as arrow1_Click, sharing parenthidden, so either control
        ' undoes the other; select_form calls this handler directly with Nothing arguments.
        If parenthidden = 0 Then
            parent_form.Visible = False
            Button5.BackgroundImage = ImageList3.Images(1)
            Timer1.Enabled = False
            If Me.Location.X = 830 Then
                parent_form.Location = New Point(2, 2)
            ElseIf Me.Location.X = 0 Then
                parent_form.Location = New Point(Me.Width, 2)
            End If
            parenthidden = 1
        ElseIf parenthidden = 1 Then
            If Me.Location.X = 830 Then
                parent_form.Location = New Point(2, 2)
                Button5.BackgroundImage = ImageList3.Images(0)
            ElseIf Me.Location.X = 0 Then
                parent_form.Location = New Point(Me.Width, 2)
                Button5.BackgroundImage = ImageList3.Images(1)
            End If
            parent_form.Visible = True
            Button5.BackgroundImage = ImageList3.Images(0)
            Timer1.Enabled = True
            parenthidden = 0
        End If
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub Button2_Click_2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Each click opens a new, empty note form at (600, 140); double-clicking a grid row fills
        ' Label1, Label2 and the text box instead.
        Dim shownote As New notefrm
        shownote.Label2.Text = ""
        shownote.BringToFront()
        shownote.Show()
        shownote.Location = New Point(600, 140)
        shownote.TopMost = True
        shownote.ShowInTaskbar = False
    End Sub
    '----------------------------------------------------------------
    Public Function getdata()
        ' Reloads the notes: the select is first executed as a non-query, then an adapter built on
        ' the same command fills notesdata, opening and closing conn itself, and the grid is
        ' rebound to the first table.
        notesdata.Clear()
        conn.ConnectionString = ASConnection
        cmd = New OleDbCommand("select * from notestable", conn)
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        da = New OleDbDataAdapter(cmd)
        da.Fill(notesdata)
        DataGridView1.DataSource = notesdata.Tables(0)
        Return 0
    End Function
    '---------------------------------------------------------------
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Timer3 refresh; mouse handlers on the grid and the delete button pause it so the rows do
        ' not reload while the user is pointing at them.
        getdata()
    End Sub
    '--------------------------------------------------------------- 
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Rowcount As Integer
        Dim Noteno As String
        conn.ConnectionString = ASConnection
        ' Deletes the note whose noteno equals hidden column 0 of the current row, then reloads
        ' the grid.
        Rowcount = DataGridView1.Rows.Count
        If Rowcount > 0 Then
            Noteno = DataGridView1.CurrentRow.Cells(0).Value
            cmd = New OleDbCommand("delete * from notestable where noteno=?", conn)
            cmd.Parameters.AddWithValue("?", Noteno)
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            notesdata.Clear()
            getdata()
        Else
            MessageBox.Show("No Notes to delete")
        End If
        ' Restarted because Button3_MouseEnter stopped it before the click.
        Timer3.Start()
    End Sub
    '---------------------------------------------------------------
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Dim note As New notefrm
        ' Column 2 is the note text, column 0 its number and column 1 the short value shown in
        ' Label2.
        note.TextBox1.Text = DataGridView1.CurrentRow.Cells(2).Value.ToString
        note.Label1.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
        note.Label2.Text = DataGridView1.CurrentRow.Cells(1).Value.ToString
        note.Show()
        note.TopMost = True
        note.ShowInTaskbar = False
        note.Location = New Point(599, 250)
    End Sub

    Private Sub DataGridView1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.MouseEnter
        Timer3.Stop()
    End Sub
    '--------------------------------------------------------------- 
    Private Sub DataGridView1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.MouseLeave
        Timer3.Start()
    End Sub
    '--------------------------------------------------------------- 
    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Timer3.Stop()
        Button3.BackgroundImage = ImageList2.Images(5)
    End Sub
    '--------------------------------------------------------------- 
    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Timer3.Start()
        Button3.BackgroundImage = ImageList2.Images(4)
    End Sub

    '------------------------------------------------------------------------------------------------------------------

    Public Function getreminderdata()
        ' Reminder reload using the same pattern as getdata, against remindertable and
        ' DataGridView2.
        remindersdata.Clear()
        conn.ConnectionString = ASConnection
        cmd = New OleDbCommand("select * from remindertable", conn)
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        da = New OleDbDataAdapter(cmd)
        da.Fill(remindersdata)
        DataGridView2.DataSource = remindersdata.Tables(0)
        Return 0
    End Function
    '------------------------------------------------------------------------------------------------------------------

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim rowcount As Integer
        Dim reno As String

        conn.ConnectionString = ASConnection
        rowcount = DataGridView2.Rows.Count
        If rowcount > 0 Then
            ' The reminder to delete is found by reno, taken from hidden column 0 of the current
            ' row.
            reno = DataGridView2.CurrentRow.Cells(0).Value.ToString
            cmd = New OleDbCommand("delete * from remindertable where reno=?  ", conn)
            cmd.Parameters.AddWithValue("?", reno)
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            remindersdata.Clear()
            getreminderdata()
        Else
            MessageBox.Show("No Notes to delete")
        End If
        ' Restarted because Button4_MouseEnter stopped it before the click.
        Timer4.Start()
    End Sub
    '------------------------------------------------------------------------------------------------------------------

    Private Sub DataGridView2_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        Dim inx As Integer
        Dim ind As Integer

        Dim reminder As New remind
        ' Columns map as 0 id, 1 title, 2 content, 3 interval in minutes (30 when blank), 4 file,
        ' 5 enabled and 6 sound.
        reminder.labid.Text = DataGridView2.CurrentRow.Cells(0).Value.ToString
        reminder.txttitle.Text = DataGridView2.CurrentRow.Cells(1).Value.ToString
        reminder.txtcontent.Text = DataGridView2.CurrentRow.Cells(2).Value.ToString
        If DataGridView2.CurrentRow.Cells(3).Value.ToString = "" Then
            reminder.intervalbox.Value = 30
        Else
            reminder.intervalbox.Value = DataGridView2.CurrentRow.Cells(3).Value.ToString
        End If

        reminder.txtfile.Text = DataGridView2.CurrentRow.Cells(4).Value.ToString
        ' The enabled and sound cells match only the exact lowercase text "true"; any other text
        ' leaves the boxes unchecked.
        If DataGridView2.CurrentRow.Cells(5).Value.ToString = "true" Then
            reminder.chkenable.Checked = True
        End If
        If DataGridView2.CurrentRow.Cells(6).Value.ToString = "true" Then
            reminder.chksound.Checked = True
        End If
        ' With N rows the counter gets the id from row N - 2: for 5 rows the last index is 4, so
        ' Rows(3) supplies labcount; a single row gives 0.
        inx = DataGridView2.Rows.Count
        If Not inx = 1 Then
            ind = DataGridView2.Rows.IndexOf(DataGridView2.Rows(inx - 1))
            inx = ind
            reminder.labcount.Text = DataGridView2.Rows(inx - 1).Cells(0).Value.ToString
        Else
            reminder.labcount.Text = 0
        End If

        ' The reminder editor opens as an MDI child of parent_form.
        reminder.MdiParent = parent_form
        reminder.Show()
        reminder.BringToFront()
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        getreminderdata()
    End Sub
    '---------------------------------------------------------------
    Private Sub DataGridView2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.MouseEnter
        Timer4.Stop()
    End Sub
    '---------------------------------------------------------------  
    Private Sub DataGridView2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.MouseLeave
        Timer4.Start()
    End Sub
    '---------------------------------------------------------------
    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Timer4.Stop()
        Button4.BackgroundImage = ImageList2.Images(5)
    End Sub
    '--------------------------------------------------------------- 
    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Timer4.Start()
        Button4.BackgroundImage = ImageList2.Images(4)
    End Sub
    '--------------------------------------------------------------- 
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim reminder As remind
        Dim row_cnt, ind, i As Integer
        Try
            ' At most 15 rows allow a new reminder; flagvar2 must be 1 and is cleared here, so
            ' later clicks do nothing until it is set back to 1.
            If DataGridView2.RowCount < 16 Then
                If flagvar2 = 1 Then
                    flagvar2 = 0
                    reminder = New remind
                    row_cnt = DataGridView2.Rows.Count
                    ' A blank id marks the editor as a new reminder, unlike the double-click path,
                    ' which fills it from column 0.
                    reminder.labid.Text = ""

                    reminder.MdiParent = parent_form
                    reminder.BringToFront()
                    reminder.Show()
                    ' labcount uses the same row N - 2 rule as the double-click editor.
                    If Not row_cnt = 1 Then
                        ind = DataGridView2.Rows.IndexOf(DataGridView2.Rows(row_cnt - 1))
                        i = ind
                        reminder.labcount.Text = DataGridView2.Rows(i - 1).Cells(0).Value.ToString
                    Else
                        reminder.labcount.Text = 0
                    End If
                    reminder.intervalbox.Value = 30

                End If
            Else
                MessageBox.Show("Reminder is Full")
            End If
        Catch
        End Try
    End Sub
    '--------------------------------------------------------------- 
    Public Sub remindset()
        ' Reminder rows 0 to 14 each drive their own timer, Timer5 to Timer19; an enabled row sets
        ' its interval to minutes x 60000 ms, so 30 minutes gives 1,800,000 ms, and a disabled row
        ' stops its timer.
        If DataGridView2.RowCount > 0 Then
            If DataGridView2.Rows(0).Cells(5).Value.ToString = "true" Then
                Timer5.Interval = DataGridView2.Rows(0).Cells(3).Value * 1000 * 60
                Timer5.Enabled = True
            Else
                Timer5.Enabled = False
            End If
        End If
        ' Each later block first checks RowCount against a threshold before reading its row and
        ' cells 5 and 3.
        If DataGridView2.RowCount > 2 Then
            If DataGridView2.Rows(1).Cells(5).Value.ToString = "true" Then
                Timer6.Enabled = True
                Timer6.Interval = DataGridView2.Rows(1).Cells(3).Value * 1000 * 60
            Else
                Timer6.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 3 Then
            If DataGridView2.Rows(2).Cells(5).Value.ToString = "true" Then
                Timer7.Enabled = True
                Timer7.Interval = DataGridView2.Rows(2).Cells(3).Value * 1000 * 60
            Else
                Timer7.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 4 Then
            If DataGridView2.Rows(3).Cells(5).Value.ToString = "true" Then
                Timer8.Enabled = True
                Timer8.Interval = DataGridView2.Rows(3).Cells(3).Value * 1000 * 60
            Else
                Timer8.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 5 Then
            If DataGridView2.Rows(4).Cells(5).Value.ToString = "true" Then
                Timer9.Enabled = True
                Timer9.Interval = DataGridView2.Rows(4).Cells(3).Value * 1000 * 60
            Else
                Timer9.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 6 Then
            If DataGridView2.Rows(5).Cells(5).Value.ToString = "true" Then
                Timer10.Enabled = True
                Timer10.Interval = DataGridView2.Rows(5).Cells(3).Value * 1000 * 60
            Else
                Timer10.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 7 Then
            If DataGridView2.Rows(6).Cells(5).Value.ToString = "true" Then
                Timer11.Enabled = True
                Timer11.Interval = DataGridView2.Rows(6).Cells(3).Value * 1000 * 60
            Else
                Timer11.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 8 Then
            If DataGridView2.Rows(7).Cells(5).Value.ToString = "true" Then
                Timer12.Enabled = True
                Timer12.Interval = DataGridView2.Rows(7).Cells(3).Value * 1000 * 60
            Else
                Timer12.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 9 Then
            If DataGridView2.Rows(8).Cells(5).Value.ToString = "true" Then
                Timer13.Enabled = True
                Timer13.Interval = DataGridView2.Rows(8).Cells(3).Value * 1000 * 60
            Else
                Timer13.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 10 Then
            If DataGridView2.Rows(9).Cells(5).Value.ToString = "true" Then
                Timer14.Enabled = True
                Timer14.Interval = DataGridView2.Rows(9).Cells(3).Value * 1000 * 60
            Else
                Timer14.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 11 Then
            If DataGridView2.Rows(10).Cells(5).Value.ToString = "true" Then
                Timer15.Enabled = True
                Timer15.Interval = DataGridView2.Rows(10).Cells(3).Value * 1000 * 60
            Else
                Timer15.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 12 Then
            If DataGridView2.Rows(11).Cells(5).Value.ToString = "true" Then
                Timer16.Enabled = True
                Timer16.Interval = DataGridView2.Rows(11).Cells(3).Value * 1000 * 60
            Else
                Timer16.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 13 Then
            If DataGridView2.Rows(12).Cells(5).Value.ToString = "true" Then
                Timer17.Enabled = True
                Timer17.Interval = DataGridView2.Rows(12).Cells(3).Value * 1000 * 60
            Else
                Timer17.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 14 Then
            If DataGridView2.Rows(13).Cells(5).Value.ToString = "true" Then
                Timer18.Enabled = True
                Timer18.Interval = DataGridView2.Rows(13).Cells(3).Value * 1000 * 60
            Else
                Timer18.Enabled = False
            End If
        End If
        If DataGridView2.RowCount > 15 Then
            If DataGridView2.Rows(14).Cells(5).Value.ToString = "true" Then
                Timer19.Enabled = True
                Timer19.Interval = DataGridView2.Rows(14).Cells(3).Value * 1000 * 60
            Else
                Timer19.Enabled = False
            End If
        End If

    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' Row 0 is read again on each tick: when enabled the interval follows its minutes and the
        ' popup shows; otherwise the timer polls every second without a popup.
        If DataGridView2.RowCount > 0 Then
            If DataGridView2.Rows(0).Cells(5).Value.ToString = "true" Then
                Timer5.Interval = DataGridView2.Rows(0).Cells(3).Value * 1000 * 60
                reminderoff = 0
            Else
                Timer5.Interval = 1000
                reminderoff = 1
            End If
        End If

        ' With an empty grid reminderoff keeps its previous value, so the popup follows the last
        ' row-0 state.
        If reminderoff = 0 Then
            PopupNotifier1.Popup()
        End If

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        MessageBox.Show("it is timer6")
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
    End Sub
    '--------------------------------------------------------------- 

    Private Sub ShowClockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowClockToolStripMenuItem.Click
        ' The clock form is shown only when hidden, but TopMost is set again on every click.
        If clockobj.Visible = False Then
            clockobj.Show()
        End If
        clockobj.TopMost = True
    End Sub
    '--------------------------------------------------------------- 

    Private Sub notespnl_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles notespnl.Paint
    End Sub

    Private Sub btnsub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The window is minimized and the parent hidden before the default browser opens the site.
        main_form.WindowState = FormWindowState.Minimized
        parent_form.Visible = False
        System.Diagnostics.Process.Start("http://www.welvibex.example")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub loginpnl_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles loginpnl.Paint

    End Sub

    Private Sub LinkLabel_pwd_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        main_form.WindowState = FormWindowState.Minimized
        parent_form.Visible = False
        System.Diagnostics.Process.Start("http://www.welvibex.example")
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        ' The image swap sits in a Try so that a missing ImageList2 index does not raise an error
        ' on hover.
        Try
            Button2.BackgroundImage = ImageList2.Images(3)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.MouseEnter
        Try
            Button6.BackgroundImage = ImageList2.Images(3)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Try
            Button2.BackgroundImage = ImageList2.Images(2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.MouseLeave
        Try
            Button6.BackgroundImage = ImageList2.Images(2)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub planpnl_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles planpnl.Paint

    End Sub

    ''' <summary>
    ''' Minimizes the window and hides the parent before the browser opens the order page.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        main_form.WindowState = FormWindowState.Minimized
        parent_form.Visible = False
        System.Diagnostics.Process.Start("http://www.2checkout.com/2co/buyer/orderpage?sid=YOUR_SELLER_ID")
    End Sub


    Private Sub NewuserLinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles NewuserLinkLabel1.LinkClicked

    End Sub

    Private Sub Button7_Click_2(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        Try
            ' frmlogin is minimized first; any exception while starting the browser shows the
            ' connection message.
            frmlogin.WindowState = FormWindowState.Minimized
            System.Diagnostics.Process.Start("https://www.2checkout.com/2co/buyer/orderpage?sid=YOUR_SELLER_ID")

        Catch ex As Exception
            MsgBox("Internet Conection not found  !!!!!! Check your Internet  connection", , "Desktop Rose")

        End Try
    End Sub
End Class
