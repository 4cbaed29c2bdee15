Imports System.Data.OleDb
Public Class Register

    ''' <summary>Shows the email of the local reg row, when there is one.</summary>
    Private Sub Register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As New DataSet
        ' Fill opens and closes the new connection itself. Only the first row's email is used, and
        ' with no row the box keeps its text.
        Dim da As New OleDbDataAdapter("select email from reg", New OleDbConnection(ASConnection))
        da.Fill(ds)
        If ds.Tables(0).Rows.Count > 0 Then
            txtemail.Text = ds.Tables(0).Rows(0).Item(0).ToString
        End If
    End Sub

    Private Sub btnsignin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsignin.Click
        main_form.Show()
        ' Hiding rather than closing keeps this form instance alive while main_form is shown.
        Me.Hide()
    End Sub

    Private Sub btnpassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpassword.Click
        Dim mail As New Form1
        ' Each click opens a new Form1 with the email copied in.
        mail.TextBox1.Text = txtemail.Text
        mail.Show()
    End Sub
End Class
