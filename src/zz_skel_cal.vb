' Temporary placeholder until calender/Form2 are written.
Public Class Form2
    Inherits Form
    Friend DataGridView1 As New DataGridView
    Friend VScrollBar3 As New VScrollBar
    Public Sub week()
    End Sub
    Public Sub eventss()
    End Sub
End Class
Partial Public Class calender
    Friend Label1, Label8, Label9, Label10, Label11, Label12, Label17, Label18, Label27, Label28 As Label
    Friend TextBox4 As TextBox
    Dim ds As DataSet
    Dim da As OleDb.OleDbDataAdapter
    Dim link1 As LinkLabel
    Sub getdata()
    End Sub
    Sub gettm()
    End Sub
    Sub getmonth()
    End Sub
    Sub create_controlok(i As Integer)
    End Sub
    Sub getdate(d As Date)
    End Sub
    Function getday(d As Date) As Integer
    End Function
    Sub ai(i As Integer)
    End Sub
End Class
