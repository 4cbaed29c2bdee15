Imports System.Data.OleDb
Public Class Logout

    ''' <summary>
    ''' Asks first; Yes logs out as the licence window does when the server is out of reach, No
    ''' leaves everything as it was. Either way this form closes at once.
    ''' </summary>
    Private Sub Logout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If MsgBox("Are you sure you want to log out?", MsgBoxStyle.YesNo, "Logout") = MsgBoxResult.Yes Then
            Dim db As New OleDbConnection(ASConnection)
            Dim com As New OleDbCommand
            Try
                timer_en = False
                parent_form.Timer1.Enabled = False
                parent_form.Visible = False
                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If

                com = New OleDbCommand("update login2 set loginstatus = false", db)
                com.ExecuteNonQuery()

                parent_form.ShowInTaskbar = False
                parent_form.Hide()
                main_form.Show()
                main_form.Size = New Size(195, 740)
                main_form.TextBox1.Visible = False
                main_form.panel_login.Visible = False
                main_form.Panel2.Visible = False
                main_form.Panel_image.Visible = True
                main_form.loginpnl.Visible = True
                main_form.GroupPanel1.Visible = False
                main_form.ShowInTaskbar = False
                main_form.BringToFront()
                main_form.c.Hide()

            Catch ex As Exception

            End Try
        End If
        Me.Close()
    End Sub
End Class
