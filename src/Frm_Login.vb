Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Imports Microsoft.Office.Interop
Imports System.Net.Mail
Imports System.Web.UI

''' <summary>
''' License form that reads the registration email, compares it with the server's register table and
''' decides whether the user is paid, in a trial or expired. The check field it sets is what
''' cmd_continue_Click reads.
''' </summary>
Public Class Frm_Login
    Dim db As New OleDbConnection(ASConnection)
    ''' <summary>
    ''' Holds the server address read from ip.jnk. Its MSConnection is what dbserver is built from.
    ''' </summary>
    Dim ipcon As New ipconnection
    Dim dbserver As New SqlConnection

    Dim p As New System.Net.NetworkInformation.Ping
    Dim pReply As System.Net.NetworkInformation.PingReply
    Dim da1 As New OleDbDataAdapter
    Dim ds1, ds2 As New DataSet
    Dim fs As FileStream
    Dim sw As StreamWriter
    Dim sr As StreamReader
    Dim da2 As New SqlDataAdapter
    Dim da3 As New OleDbDataAdapter
    Dim ds20, ds3 As New DataSet
    Dim da5 As New OleDbDataAdapter
    Dim ds5 As New DataSet
    Dim da_check As New OleDbDataAdapter
    Dim ds_check As New DataSet
    Dim com1, com As New OleDbCommand
    ''' <summary>
    ''' SCurrDate is the server's current date and serves as "today" for every day count. count2 is
    ''' the end date of a trial row.
    ''' </summary>
    Dim SCurrDate, count2 As Date
    ''' <summary>
    ''' Copied from column 9 of the matching register row. It chooses between the days-left branch
    ''' and the license key branch.
    ''' </summary>
    Dim trial_ver As Boolean
    ''' <summary>
    ''' Set to 1 only when the last Try block in Load runs to its end, and set to 0 on expiry or
    ''' error. It stays 0 if Load never gets that far.
    ''' </summary>
    Dim check As Integer
    Dim str_password As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Visible = True
        Try
            ' The first line of ip.jnk in the working directory is the server address. If the file
            ' is missing, the error is swallowed and txtAddress stays empty.
            fs = New FileStream(Directory.GetCurrentDirectory & "\" & "ip.jnk", FileMode.Open, FileAccess.Read)
            sr = New StreamReader(fs)
            ipcon.MSServer = Trim(sr.ReadLine)
            txtAddress.Text = ipcon.MSServer
            ipcon.ipchange()
            sr.Close()
        Catch ex As Exception
        End Try

        Try
            dbserver = New SqlConnection(ipcon.MSConnection)
            Dim db As New OleDbConnection(ASConnection)

            ' pingw runs before any query. When the reply is judged a failure, it may end the
            ' application or sign the user out.
            pingw()
            Dim da1 As New OleDbDataAdapter
            Dim ds1 As New DataSet
            ' The first row of the local reg table supplies the email used as identity. An empty
            ' table throws here, so the message below is shown and ds2 never gets a table.
            da1 = New OleDbDataAdapter("select email from reg", db)
            da1.Fill(ds1)

            TextBox1.Text = ds1.Tables(0).Rows(0).Item(0)

            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            Me.Text = "License"
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            Dim da3 As SqlDataAdapter
            ' Today is taken from the SQL Server getdate() instead of the local clock, so all
            ' later day counts follow the server's date.
            da3 = New SqlDataAdapter("select getdate()", dbserver)
            da3.Fill(ds20, "SDate")
            SCurrDate = Format(ds20.Tables("Sdate").Rows(0).Item(0), "MM-dd-yyyy")

            ' The whole register table is loaded. Below, column 2 is matched as the email, 9 is
            ' the trial flag, 13 the paid flag and 11 the expiry date.
            da3 = New SqlDataAdapter("Select * from register", dbserver)
            da3.Fill(ds2)
        Catch ex As Exception
            MsgBox("Internet  connection fail!!  Try after  sometimes", , "Desktop Rose")
        End Try

        Try
            ' If the first block failed, ds2 has no table and Tables(0) throws. The catch at the
            ' end of this block then skips all of it silently.
            If ds2.Tables(0).Rows.Count > 0 Then
                For k = 0 To ds2.Tables(0).Rows.Count - 1
                    ' Every row whose email matches is processed. If several rows match, the last
                    ' one decides trial_ver and the labels.
                    If TextBox1.Text = ds2.Tables(0).Rows(k).Item(2) Then

                        trial_ver = ds2.Tables(0).Rows(k).Item(9)

                        ' Column 13 is compared as text "True", so a DBNull or false value falls
                        ' through to the Not Registered branch.
                        If ds2.Tables(0).Rows(k).Item(13).ToString = "True" Then
                            lbl_license.Text = "Registered"
                            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                            Me.Text = "License Registered"
                            lbl_trialsleft.Text = "Lifetime Paid"
                            Me.Height = 520
                            Me.Width = 567

                            Dim da1 As New SqlDataAdapter
                            Dim da2 As New SqlDataAdapter
                            Dim ds1 As New DataSet
                            Dim ds2 As New DataSet
                            dbserver.Open()
                            da1 = New SqlDataAdapter("Select startdate from register where email = @email", dbserver)
                            da1.SelectCommand.Parameters.AddWithValue("@email", TextBox1.Text)
                            da1.Fill(ds1)
                            da2 = New SqlDataAdapter("Select Name,startdate from register where email = @email", dbserver)
                            da2.SelectCommand.Parameters.AddWithValue("@email", TextBox1.Text)
                            da2.Fill(ds2)
                            ' This grid binding is replaced after the loop by the one that also
                            ' shows enddate.
                            Me.DataGridView1.DataSource = ds2.Tables(0)
                        Else
                            lbl_license.Text = "Not Registered"
                            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
                            Me.Text = "License Not Registered"
                            Me.Height = 520
                            Me.Width = 567
                        End If
                    End If
                Next k
                Dim da_dates As New SqlDataAdapter
                Dim da_grid As New SqlDataAdapter
                Dim ds_dates As New DataSet
                Dim ds_grid As New DataSet
                Dim ds As New DataSet
                dbserver.Open()
                da_dates = New SqlDataAdapter("Select startdate,enddate from register where email = @email", dbserver)
                da_dates.SelectCommand.Parameters.AddWithValue("@email", TextBox1.Text)
                da_dates.Fill(ds_dates)
                da_grid = New SqlDataAdapter("Select Name,startdate,enddate from register where email = @email", dbserver)
                da_grid.SelectCommand.Parameters.AddWithValue("@email", TextBox1.Text)
                da_grid.Fill(ds_grid)
                Me.DataGridView1.DataSource = ds_grid.Tables(0)

                ' Trial path: the days left are the whole days from the server date to enddate.
                ' For example, an enddate 7 days after SCurrDate shows "7", and an enddate already
                ' passed shows a negative number. The same text goes into validity, and
                ' license_user is cleared.
                If trial_ver = True Then
                    If db.State = ConnectionState.Closed Then
                        db.Open()
                    End If
                    Dim da5 As New OleDbDataAdapter
                    count2 = ds_dates.Tables(0).Rows(0).Item(1)
                    lbl_trialsleft.Text = DateDiff(DateInterval.Day, SCurrDate, count2).ToString
                    validity = lbl_trialsleft.Text
                    license_user = ""
                Else
                    ' Non-trial path: a non-null first licensekey in login2 counts as licensed.
                    ' The email then comes from reg.txtemail, and the form hides while the main
                    ' forms are enabled.
                    da_check = New OleDbDataAdapter("select licensekey from login2", db)
                    da_check.Fill(ds_check)

                    If IsDBNull(ds_check.Tables(0).Rows(0).Item(0)) = False Then
                        license_user = reg.txtemail.Text
                        validity = ""
                        Me.Hide()

                        main_form.Enabled = True
                        parent_form.Enabled = True
                    End If
                End If
            Else

            End If
            db.Close()
        Catch ex As Exception
        End Try

        ' Trial expiry is enforced here whatever the blocks above decided, including for
        ' registered users.
        Try
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            If dbserver.State = ConnectionState.Closed Then
                dbserver.Open()
            End If

            Dim chk_trialexpiry As New SqlDataAdapter
            Dim chk_trialds As New DataSet
            chk_trialexpiry = New SqlDataAdapter("select * from register ", dbserver)
            chk_trialexpiry.Fill(chk_trialds, "register")

            ' da1 and ds1 here are the class fields, not the locals of the first block, so login2
            ' becomes table 0 of the field ds1.
            da1 = New OleDbDataAdapter("Select * from login2", db)
            da1.Fill(ds1, "login2")

            Dim email As String
            email = ds1.Tables(0).Rows(0).Item(0)
            Dim expirydate1 As New Date


            ' Takes the expiry date (column 11) of the first register row whose column 2 equals
            ' the login2 email, and the GoTo leaves the loop at that match. If nothing matches,
            ' expirydate1 keeps the default Date value, the difference below is negative, and the
            ' trial counts as expired.
            If chk_trialds.Tables(0).Rows.Count > 0 Then
                For i = 0 To chk_trialds.Tables(0).Rows.Count - 1
                    If email = chk_trialds.Tables(0).Rows(i).Item(2) Then
                        expirydate1 = chk_trialds.Tables(0).Rows(i).Item(11)
                        GoTo skip
                    End If
                Next
            End If
skip:
            ' An expiry date on or before the server date (a difference of 0 or less) writes an
            ' encoded "0" to MMDRDdate. It then shows the message and leaves Load with check 0, so
            ' Continue does nothing.
            If DateDiff(DateInterval.Day, SCurrDate, expirydate1) <= 0 Then
                Dim dae As Boolean
                dae = Registry.WriteString("LocalMachine", "SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "MMDRDdate", Encrypt.Encode("0"))
                If dae = True Then

                Else

                End If
                MsgBox("Your Trial has expired.....", , "20 days Trial has expired..")
                check = 0
                Exit Sub
            End If


            Dim str3 As String
            ' MMDRIdate holds the encoded first-run date, and MMDRDdate holds the encoded days
            ' remaining.
            str3 = Registry.ReadString("LocalMachine", "SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "MMDRIdate")

            ' On first run the value decodes to empty, so the server date is stored as MMDRIdate.
            ' Only if that write succeeds is 20 stored as the remaining days.
            If Encrypt.Decode(str3) = "" Then
                Dim bco As Boolean
                bco = Registry.WriteString("LocalMachine", "SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "MMDRIdate", Encrypt.Encode(Format(ds20.Tables("Sdate").Rows(0).Item(0), "MM-dd-yyyy").ToString))
                If bco = True Then
                    Dim adde As Boolean
                    adde = Registry.WriteString("LocalMachine", "SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "MMDRDdate", Encrypt.Encode("20"))
                Else
                End If
            Else
                Dim str4 As String
                str4 = Registry.ReadString("LocalMachine", "SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "MMDRDdate")

                ' Val gives 0 for text that is not numeric, so a missing or unreadable remaining
                ' count also ends the application.
                If Val(Encrypt.Decode(str4)) <= 0 Then
                    MsgBox("Your Trial has expired....", MsgBoxStyle.Information, "Desktoprose")
                    check = 0
                    End
                Else
                    Dim indate As Date
                    Dim diff As String

                    indate = Encrypt.Decode(str3)
                    ' The remaining days are 20 minus the days since the stored first-run date.
                    ' For example, a date 5 days before the server date gives 15, which is written
                    ' back for the next start.
                    diff = 20 - Val(DateDiff(DateInterval.Day, indate, SCurrDate))
                    Dim adde As Boolean
                    adde = Registry.WriteString("LocalMachine", "SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "MMDRDdate", Encrypt.Encode(diff))

                    If adde = True Then

                    Else

                    End If
                End If
            End If

            check = 1
        Catch ex As Exception
            ' Any exception in this block lands here with check 0, including a missing Sdate table
            ' when the first server query failed.
            MsgBox("Internet  connection fail!!  Try after  sometimes", , "Desktop Rose")
            check = 0
        End Try

    End Sub

    ''' <summary>
    ''' Pings txtAddress and treats a reply buffer of length 32 as success. Otherwise it stops
    ''' Timer1 and ends the application if main_form is hidden. If main_form is visible, it marks
    ''' login2 as logged out and calls showsignin. Because the field db is replaced here, later uses
    ''' of db in Load run on this new connection.
    ''' </summary>
    Sub pingw()
        Try
            p = New System.Net.NetworkInformation.Ping
            pReply = p.Send(txtAddress.Text)
            Dim a As Integer = pReply.Buffer.Length.ToString

            If a = 32 Then
                Dim sta As String = pReply.Address.ToString
                Dim str As String = pReply.RoundtripTime
                Dim str1 As String = pReply.Address.AddressFamily.ToString
                Dim str2 As String = pReply.Status.ToString
                ' On success the only effect is restoring frmlogin to a normal window.
                frmlogin.WindowState = FormWindowState.Normal
            Else
                Timer1.Enabled = False
                If main_form.Visible = False Then
                    End
                Else
                    db = New OleDbConnection(ASConnection)
                    Dim com As New OleDbCommand
                    Try
                        timer_en = False
                        parent_form.Timer1.Enabled = False
                        parent_form.Visible = False
                        If db.State = ConnectionState.Closed Then
                            db.Open()
                        End If

                        ' There is no WHERE clause, so every login2 row gets loginstatus false
                        ' before the sign-in is shown.
                        com = New OleDbCommand("update login2 set loginstatus = false", db)
                        Timer1.Enabled = False
                        com.ExecuteNonQuery()


                        Dim com1 As New SqlCommand
                        showsignin()

                    Catch ex As Exception

                    End Try


                End If
            End If
        Catch ex As Net.NetworkInformation.PingException
            ' A PingException while sending shows this message, and End then terminates the whole
            ' application.
            MsgBox("Server not responding")
            End
        End Try
    End Sub

    Private Sub cmd_continue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_continue.Click
        ' Continue has an effect only after Load reached check 1. Otherwise the click does nothing
        ' and the user can only cancel.
        If check = 1 Then
            parent_form.Enabled = True
            main_form.Enabled = True
            Me.Hide()
        End If

    End Sub

    ''' <summary>
    ''' End terminates the whole application, not just this form.
    ''' </summary>
    Public Sub cmd_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_cancel.Click
        End
    End Sub

    Private Sub cmd_trial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_trial.Click

    End Sub

    Private Sub cmd_register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub licensekey()

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Minimizes frmlogin and opens the purchase page in the default browser. If
            ' Process.Start fails, the connection message is shown instead.
            frmlogin.WindowState = FormWindowState.Minimized
            System.Diagnostics.Process.Start("https://www.2checkout.com/2co/buyer/orderpage?sid=YOUR_SELLER_ID")
        Catch ex As Exception
            MsgBox("Internet Conection not found  !!!!!! Check your Internet  connection", , "Desktop Rose")
        End Try

    End Sub

    Private Sub lbl_license_ChangeUICues(ByVal sender As Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles lbl_license.ChangeUICues

    End Sub
End Class
