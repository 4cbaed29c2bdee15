Imports System.Data.OleDb
Public Class Logout

    ''' <summary>
    ''' Asks first; Yes logs out as the licence window does when the server is out of reach, No
    ''' leaves everything as it was. Either way this form closes at once.
    ''' </summary>
    Private Sub Logout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If MsgBox("Are you sure you want to log out?", MsgBoxStyle.YesNo, "Logout") = MsgBoxResult.Yes Then
            Dim db As New OleDbConnection(ASConnection)
            Try
                timer_en = False
                parent_form.Timer1.Enabled = False
                parent_form.Visible = False
                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If

                Dim com As New OleDbCommand("update login2 set loginstatus = false", db)
                com.ExecuteNonQuery()

                showsignin()

            Catch ex As Exception

            End Try
        End If
        Me.Close()
    End Sub
End Class
