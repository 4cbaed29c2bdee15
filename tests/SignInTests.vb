Imports System.Net.Sockets

Public Class SignInTests

    ''' <summary>A sidebar as the program opens it, with a user and password typed in.</summary>
    Private Shared Function Sidebar(ByVal user As String, ByVal password As String) As mainform
        ' Show comes before the text is set, because showing a mainform can fill the fields from a
        ' saved sign-in (see RememberMeFillsTheFieldsAtTheNextStart); typed values set earlier
        ' would be overwritten by what the form loads.
        Dim side As New mainform
        side.Show()
        side.uidtxt.Text = user
        side.pwdtxt.Text = password
        Return side
    End Function

    Private Shared Sub AddAccount(ByVal user As String, ByVal password As String, Optional ByVal registered As Boolean = True)
        ' @p0 is bound twice, so username and EmailId get the same value; Query binds the three
        ' values in order to @p0, @p1 and @p2.
        Query("insert into login2 (username, Pass, EmailId, name) values (@p0, @p1, @p0, @p2)", user, password, "Ann Lee")
        ' Passing registered:=False leaves reg empty;
        ' WithNoLocalRegistrationTheLicenceServerIsAskedFirst relies on that.
        If registered Then Query("insert into reg (name, email) values (@p0, @p1)", "Ann Lee", user)
    End Sub

    <Fact>
    Public Sub StartWindowShowsTheRegisteredEmailAndOpensTheSidebar()
        ResetDatabase()
        AddAccount("ann@example.com", "pw")
        Dim start As New Register
        start.Show()
        Assert.Equal("ann@example.com", start.txtemail.Text)
        ' The sign-in button hides the start window and shows the shared main_form; hiding
        ' main_form afterwards leaves it as the other tests expect.
        start.btnsignin.PerformClick()
        Assert.True(main_form.Visible)
        Assert.False(start.Visible)
        main_form.Hide()
    End Sub

    <Fact>
    Public Sub WrongUserAndWrongPasswordAreNamed()
        ResetDatabase()
        AddAccount("ann@example.com", "pw")
        Dim side As mainform = Sidebar("bob@example.com", "pw")
        side.Button1.PerformClick()
        Assert.Equal("User ID incorrect", side.lbl.Text)
        side.uidtxt.Text = "ann@example.com"
        side.pwdtxt.Text = "nope"
        side.Button1.PerformClick()
        Assert.Equal("Password incorrect", side.lbl.Text)
        Assert.False(side.tabs.Visible)
    End Sub

    <Fact>
    Public Sub AUserIdThatIsNoEmailIsRefused()
        ResetDatabase()
        AddAccount("ann", "pw")
        Dim side As mainform = Sidebar("ann", "pw")
        ' Messages returns the text of every message box answered during the click, so comparing
        ' with a one-element array means exactly one box was shown.
        Dim shown = Messages(Sub() side.Button1.PerformClick())
        Assert.Equal({"Please Enter valid email address (example : me@domain.com)"}, shown.ToArray)
        Assert.False(side.tabs.Visible)
    End Sub

    <Fact>
    Public Sub SignInShowsTheTabsThenTheLicenceWindowWhichRefuses()
        ResetDatabase()
        AddAccount("ann@example.com", "pw")
        Dim side As mainform = Sidebar("ann@example.com", "pw")
        Dim shown = Messages(Sub()
                                 side.Button1.PerformClick()
                                 ' Pump keeps timers and events running for 2.5 s, so the steps
                                 ' after the click, up to the licence window, happen inside
                                 ' Messages and their boxes are answered.
                                 Pump(2500)
                             End Sub)
        Assert.True(side.tabs.Visible)
        Assert.Equal(3, side.tabs.TabPages.Count)
        ' The table holds one row, so loginstatus of row 0 is the flag that the sign-in just set.
        Assert.Equal(True, Query("select loginstatus from login2").Rows(0)(0))
        Assert.Contains(shown, Function(m) m.StartsWith("Checking your registration details"))
        Assert.Contains("Internet  connection fail!!  Try after  sometimes", shown)
        Assert.True(frmlogin.Visible)
        ' Continue is refused here: the licence window stays up and parent_form stays disabled.
        frmlogin.cmd_continue.PerformClick()
        Assert.True(frmlogin.Visible)
        Assert.False(parent_form.Enabled)
        ' Leaves the shared windows as the other tests expect them.
        frmlogin.Hide()
        parent_form.Enabled = True
    End Sub

    <Fact>
    Public Sub WithNoLocalRegistrationTheLicenceServerIsAskedFirst()
        ResetDatabase()
        AddAccount("ann@example.com", "pw", registered:=False)
        ' The password is wrong, but with reg empty the first message is about the registration
        ' table, and the label still reports the password.
        Dim side As mainform = Sidebar("ann@example.com", "nope")
        Dim shown = Messages(Sub() side.Button1.PerformClick())
        Assert.Equal({"Reg Table not found."}, shown.ToArray)
        Assert.Equal("Password incorrect", side.lbl.Text)
    End Sub

    <Fact>
    Public Sub RememberMeFillsTheFieldsAtTheNextStart()
        ResetDatabase()
        AddAccount("ann@example.com", "pw")
        Dim side As mainform = Sidebar("ann@example.com", "pw")
        ' Only the box is checked, with no sign-in, and the next mainform already loads both
        ' fields and the check.
        side.CheckBox1.Checked = True
        Dim again As New mainform
        again.Show()
        Assert.Equal("ann@example.com", again.uidtxt.Text)
        Assert.Equal("pw", again.pwdtxt.Text)
        Assert.True(again.CheckBox1.Checked)
    End Sub

    <Fact>
    Public Sub MailMyPasswordSendsNothingWhenTheAccountLookupFails()
        ResetDatabase()
        ' A mail server that turns each client away, so that a mail sent all the same fails at once.
        Dim server As New TcpListener(Net.IPAddress.Loopback, 25)
        server.Start()
        Dim connected As Boolean = False
        Dim refuse = Threading.Tasks.Task.Run(Sub()
                                                  Try
                                                      Using client As TcpClient = server.AcceptTcpClient(), writer As New IO.StreamWriter(client.GetStream())
                                                          connected = True
                                                          writer.Write("421 closed" & vbCrLf)
                                                      End Using
                                                  Catch
                                                  End Try
                                              End Sub)
        Try
            Dim start As New Register
            start.Show()
            start.txtemail.Text = "ann@example.com"
            start.btnpassword.PerformClick()
            ' Last picks the Form1 that the password button has just opened.
            Dim mail As Form1 = Application.OpenForms.OfType(Of Form1).Last
            Assert.Equal("ann@example.com", mail.TextBox1.Text)
            ' The account server is not here, so the lookup fails: that is said, and no mail goes out.
            Dim shown = Messages(Sub() mail.Button1.PerformClick())
            ' One box reports the failed lookup, and connected still False shows that no client
            ' ever reached the listener.
            Assert.Single(shown)
            Assert.NotEqual("see your password in your mail account", shown(0))
            Assert.False(connected)
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub ChecksMatchOnlyTheExactUserAndFailClosed()
        ResetDatabase()
        ' In a SQL LIKE pattern "_" matches any single character, so "ann_b" would also match
        ' "annab"; the pair shows whether a lookup matches the name exactly.
        Query("insert into login2 (username, Pass, EmailId) values ('annab@example.com', 'pw', 'annab@example.com')")
        Query("insert into login2 (username, Pass, EmailId) values ('ann_b@example.com', 'pw', 'ann_b@example.com')")
        Dim checks As New Class3
        Dim shown = Messages(Sub()
                                 ' checkeid returns False when the email belongs to the user and
                                 ' True when it does not.
                                 Assert.False(checks.checkeid("ann_b@example.com", "ann_b@example.com"))
                                 Assert.True(checks.checkeid("ann_b@example.com", "nobody@example.com"))
                                 ' With login2 gone every lookup fails, and each of the three
                                 ' checks then returns True, as if the check had failed; three
                                 ' boxes are expected in all.
                                 Query("drop table login2")
                                 Assert.True(checks.checkuser("ann_b@example.com"))
                                 Assert.True(checks.checkpwd("ann_b@example.com", "pw"))
                                 Assert.True(checks.checkeid("ann_b@example.com", "ann_b@example.com"))
                             End Sub)
        Assert.Equal(3, shown.Count)
    End Sub

    <Fact>
    Public Sub ClosingTheSidebarAnsweredNoKeepsItOpen()
        Dim side As mainform = Sidebar("", "")
        ' Answering No to the close confirmation must leave the sidebar shown and not disposed.
        Dim shown = Messages(Sub() side.btn_close.PerformClick(), DialogResult.No)
        Assert.Equal({"Are you sure you want to close Desktop Rose?"}, shown.ToArray)
        Assert.True(side.Visible)
        Assert.False(side.IsDisposed)
    End Sub
End Class
