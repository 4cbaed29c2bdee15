''' <summary>
''' Shows the running assembly's version in Label2 as "Version" plus its four-part number when the
''' window loads, and Button1 closes the window.
''' </summary>
Public Class About1

    Private Sub About1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
