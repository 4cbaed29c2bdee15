''' <summary>The main window: Help, Account, Logout and the share panel's email check.</summary>
Public Class ParentTests

    ''' <summary>
    ''' The window is enabled as well as shown, because PerformClick does nothing on a button in a
    ''' disabled window.
    ''' </summary>
    Private Sub ShowParent()
        ' As after the licence window lets the user through (Frm_Login enables it again).
        parent_form.Enabled = True
        parent_form.Show()
    End Sub

    <Fact>
    Public Sub HelpOpensAbout()
        ShowParent()
        parent_form.Button1.PerformClick()
        Assert.True(about.Visible)
        Assert.Equal("Miterel", about.Label1.Text)
        Assert.StartsWith("Version ", about.Label2.Text)
        about.Close()
    End Sub

    <Fact>
    Public Sub AccountShowsTheSignedInUser()
        ResetDatabase()
        ' Account is expected to show these login2 fields: username, name and EmailId.
        Query("insert into login2 (username, EmailId, name) values (@p0, @p1, @p2)", "ann", "ann@example.com", "Ann Smith")
        ShowParent()
        parent_form.Button11.PerformClick()
        Assert.Equal("ann", info.txt_username.Text)
        Assert.Equal("Ann Smith", info.txtname.Text)
        Assert.Equal("ann@example.com", info.txt_emailid.Text)
        info.Close()
    End Sub

    <Fact>
    Public Sub LogoutYesSignsOutAndHidesTheMainWindow()
        ResetDatabase()
        Query("insert into login2 (username, loginstatus) values (@p0, @p1)", "ann", True)
        ShowParent()
        Dim shown As List(Of String) = Messages(Sub()
                                                    parent_form.Button7.PerformClick()
                                                    ' Pump lets the logout finish after the confirmation
                                                    ' has been answered, before the window and
                                                    ' loginstatus are checked.
                                                    Pump(300)
                                                End Sub)
        Assert.Contains("Are you sure you want to log out?", shown)
        Assert.False(parent_form.Visible)
        ' loginstatus was stored as True, so False here shows the sign-out was written.
        Assert.False(CBool(Query("select loginstatus from login2").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ShareRefusesAMalformedAddress()
        ShowParent()
        parent_form.PnlSharing.Visible = True
        ' The domain has no dot, so the address is expected to be refused with one message.
        parent_form.TextBox1.Text = "ann@example"
        Dim shown As List(Of String) = Messages(Sub() parent_form.Button10.PerformClick())
        Assert.Equal({"Enter valid email address"}, shown)
        parent_form.PnlSharing.Visible = False
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowAnsweredNoKeepsItOpen()
        ShowParent()
        ' Answering No cancels the close, so the window must stay visible and not be disposed.
        Dim shown As List(Of String) = Messages(Sub() parent_form.Close(), DialogResult.No)
        Assert.Equal({"Are you sure you want to close Desktop Rose?"}, shown)
        Assert.True(parent_form.Visible)
        Assert.False(parent_form.IsDisposed)
    End Sub
End Class
