Imports System.Net.Sockets

Public Class SignInTests

    ''' <summary>A sidebar as the program opens it, with a user and password typed in.</summary>
    Private Shared Function Sidebar(ByVal user As String, ByVal password As String) As mainform
        Dim side As New mainform
        side.Show()
        side.uidtxt.Text = user
        side.pwdtxt.Text = password
        Return side
    End Function

    Private Shared Sub AddAccount(ByVal user As String, ByVal password As String, Optional ByVal registered As Boolean = True)
        Query("insert into login2 (username, Pass, EmailId, name) values (@p0, @p1, @p0, @p2)", user, password, "Ann Lee")
        If registered Then Query("insert into reg (name, email) values (@p0, @p1)", "Ann Lee", user)
    End Sub

    <Fact>
    Public Sub StartWindowShowsTheRegisteredEmailAndOpensTheSidebar()
        ResetDatabase()
        AddAccount("ann@example.com", "pw")
        Dim start As New Register
        start.Show()
        Assert.Equal("ann@example.com", start.txtemail.Text)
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
        Assert.False(side.c.Visible)
    End Sub

    <Fact>
    Public Sub AUserIdThatIsNoEmailIsRefused()
        ResetDatabase()
        AddAccount("ann", "pw")
        Dim side As mainform = Sidebar("ann", "pw")
        Dim shown = Messages(Sub() side.Button1.PerformClick())
        Assert.Equal({"Please Enter valid email address (example : me@domain.com)"}, shown.ToArray)
        Assert.False(side.c.Visible)
    End Sub

    <Fact>
    Public Sub SignInShowsTheTabsThenTheLicenceWindowWhichRefuses()
        ResetDatabase()
        AddAccount("ann@example.com", "pw")
        Dim side As mainform = Sidebar("ann@example.com", "pw")
        Dim shown = Messages(Sub()
                                 side.Button1.PerformClick()
                                 Pump(2500)
                             End Sub)
        Assert.True(side.c.Visible)
        Assert.Equal(3, side.c.TabPages.Count)
        Assert.Equal(True, Query("select loginstatus from login2").Rows(0)(0))
        Assert.Contains(shown, Function(m) m.StartsWith("Checking your registration details"))
        Assert.Contains("Internet  connection fail!!  Try after  sometimes", shown)
        Assert.True(frmlogin.Visible)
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
        side.CheckBox1.Checked = True
        Dim again As New mainform
        again.Show()
        Assert.Equal("ann@example.com", again.uidtxt.Text)
        Assert.Equal("pw", again.pwdtxt.Text)
        Assert.True(again.CheckBox1.Checked)
    End Sub

    <Fact>
    Public Sub MailMyPasswordReachesTheMailServer()
        ResetDatabase()
        Dim server As New TcpListener(Net.IPAddress.Loopback, 25)
        server.Start()
        Dim received As New Text.StringBuilder
        Dim session = Threading.Tasks.Task.Run(
            Sub()
                Using client As TcpClient = server.AcceptTcpClient(), stream = client.GetStream(),
                      reader As New IO.StreamReader(stream), writer As New IO.StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                    writer.WriteLine("220 test")
                    Dim line As String = reader.ReadLine()
                    While line IsNot Nothing
                        received.AppendLine(line)
                        If line.ToUpper.StartsWith("DATA") Then
                            writer.WriteLine("354 go")
                            Do
                                line = reader.ReadLine()
                                received.AppendLine(line)
                            Loop Until line = "."
                            writer.WriteLine("250 ok")
                        ElseIf line.ToUpper.StartsWith("QUIT") Then
                            writer.WriteLine("221 bye")
                            Exit While
                        Else
                            writer.WriteLine("250 ok")
                        End If
                        line = reader.ReadLine()
                    End While
                End Using
            End Sub)
        Try
            Dim start As New Register
            start.Show()
            start.txtemail.Text = "ann@example.com"
            start.btnpassword.PerformClick()
            Dim mail As Form1 = Application.OpenForms.OfType(Of Form1).Last
            Assert.Equal("ann@example.com", mail.TextBox1.Text)
            Dim shown = Messages(Sub() mail.Button1.PerformClick())
            Assert.True(session.Wait(10000))
            Assert.Equal({"see your password in your mail account"}, shown.ToArray)
            Assert.Contains("ann@example.com", received.ToString)
            Assert.Contains("Your Password is Enclosed.", received.ToString)
        Finally
            server.Stop()
        End Try
    End Sub
End Class
