' Temporary placeholder until plans and the Excel stand-in are written.
Public Class plans
    Inherits Form
    Friend labid As New Label
    Friend TextBox1, TextBox2 As New TextBox
    Friend DateTimePicker1, DateTimePicker3 As New DateTimePicker
End Class
Namespace Global.Microsoft.Office.Interop.Excel
    Public Enum XlWindowState
        xlMaximized
    End Enum
    Public Class Application
        Public WindowState As XlWindowState
        Public Visible As Boolean
        Public Function Workbooks() As Object
            Return Nothing
        End Function
    End Class
    Public Class ApplicationClass
        Inherits Application
    End Class
    Public Class Workbook
        Public Application As Application
        Public Windows As Object
        Public Function Worksheets(n As String) As Object
            Return Nothing
        End Function
        Public Sub SaveAs(p As String)
        End Sub
    End Class
End Namespace
