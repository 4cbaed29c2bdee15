''' <summary>
''' Minimizes the login window, then opens the order page in the default browser. If starting the
''' browser throws, a message about the internet connection is shown.
''' </summary>
Public Class buynow

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            frmlogin.WindowState = FormWindowState.Minimized
            System.Diagnostics.Process.Start("https://www.2checkout.com/2co/buyer/orderpage?sid=YOUR_SELLER_ID")

        Catch ex As Exception
            MsgBox("Internet Conection not found  !!!!!! Check your Internet  connection", , "Miterel")

        End Try
    End Sub
End Class
