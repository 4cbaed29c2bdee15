Imports System.Web.Mail
Imports System.Data.SqlClient
''' <summary>
''' Looks up the account whose email matches TextBox1 and mails that account's stored password back
''' to the same address. Button1_Click does all the work: it opens a SQL Server connection, reads
''' the matching register row into the password, fullname and emailid fields, builds a plain-text
''' message from fixed lines, and sends it through SmtpMail. A database error is shown in a message
''' box and ends the handler before any mail is sent. The other two handlers are empty.
''' </summary>
Public Class Form1
    Dim password, fullname, emailid As String
    Dim com As New SqlCommand
    Dim conn As New SqlConnection
    Dim da As New SqlDataAdapter
    Dim ds As New DataSet
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing the fields first keeps an earlier lookup's values out of this message; if no
        ' row matches, the mail still goes out with an empty name and password.
        password = ""
        fullname = ""
        emailid = ""
        Try
            Dim sdr As SqlDataReader
            conn = New SqlConnection("Data Source=203.0.113.10;Initial Catalog=zoomsale;User Id=<db-user>;pwd=<db-password>;Network Library=DBMSSOCN")
            conn.Open()
            Dim cmd As New SqlCommand("select * from register where email=@email", conn)
            ' The typed email is bound as a parameter rather than joined into the SQL text.
            cmd.Parameters.AddWithValue("@email", TextBox1.Text)
            sdr = cmd.ExecuteReader
            ' If several rows match, each one overwrites the fields, so the last row read is the
            ' one mailed.
            While (sdr.Read = True)

                ' Columns are read by position, so a change in the register table's column order
                ' changes what gets mailed.
                password = sdr(8).ToString
                fullname = sdr(0).ToString
                emailid = sdr(2).ToString

            End While
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Leaving here means the message below is only built after a lookup that raised no
            ' error.
            Exit Sub
        End Try
        Dim headerText, greetingText, thanksText, instructionsText, userNameText, passwordText, helpText As String
        Dim closingText, supportText, websiteText, addressLine1, addressLine2, phoneText As String
        headerText = "Your Password is Enclosed."
        greetingText = "Dear" & " " & fullname + ","

        thanksText = "Thanks for signing up for Welvibex Desktop Rose 20 day trial demo ! Getting more ORGANISED and SMART just got a whole lot easier."
        instructionsText = "Your user name and temporary password are below.  Note that passwords are case sensitive, and your user name is in the form of your email address. You can change your password from the account button."
        ' The user name shown comes from TextBox1, not from the emailid value read from the table.
        userNameText = "User Name:" & " " & TextBox1.Text

        passwordText = "Temporary Password:" & " " & password
        helpText = "For help and more information on the product. Use the FORUMS at www.vendor.example/forum"
        closingText = "Thank you,"
        supportText = "Welvibex(Support)"
        websiteText = "www.vendor.example"
        addressLine1 = "100,Sample complex,"
        addressLine2 = "Main cross roads, Sample Town,Sample City-INDIA."
        phoneText = "Ph(-00 - 00 - 00000000)"
        Dim mail As String
        mail = headerText + vbCrLf + greetingText + vbCrLf + thanksText + vbCrLf + instructionsText + vbCrLf + userNameText + vbCrLf + passwordText + vbCrLf + helpText + vbCrLf + closingText + vbCrLf + supportText + vbCrLf + websiteText + vbCrLf + addressLine1 + vbCrLf + addressLine2 + vbCrLf + phoneText + vbCrLf
        ' The recipient is the typed address, and this call sits outside the Try block, so a send
        ' failure is not caught by the handler above.
        SmtpMail.Send("support@vendor.example", TextBox1.Text, "thanks", mail)
        MsgBox("see your password in your mail account")

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
