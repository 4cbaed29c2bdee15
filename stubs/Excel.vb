' Stand-in for Microsoft Excel (Microsoft.Office.Interop.Excel), which is not here. It keeps the
' cells that the program sets; SaveAs writes them to the file as plain text, one tab-separated
' line a row. Windows and window states are only remembered. Only the members the program calls.
Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlWindowState
        xlMaximized = -4137
        xlMinimized = -4140
        xlNormal = -4143
    End Enum

    Public Class Application
        Public WindowState As XlWindowState = XlWindowState.xlNormal
        Public Visible As Boolean
        Public ReadOnly Workbooks As Workbooks = New Workbooks(Me)
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Private ReadOnly owner As Application

        Public Sub New(ByVal app As Application)
            owner = app
        End Sub

        Public Function Add() As Workbook
            ' The new workbook starts with no sheets here, where Excel gives it default sheets.
            Return New Workbook(owner)
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Application As Application
        Public ReadOnly Windows As New Windows
        Private ReadOnly sheets As New Dictionary(Of String, Worksheet)

        Public Sub New(ByVal app As Application)
            Application = app
        End Sub

        Public Function Worksheets(ByVal name As Object) As Worksheet
            Dim key As String = CStr(name)
            ' Any name makes a new empty sheet here, where Excel fails for a sheet that the
            ' workbook does not have.
            If Not sheets.ContainsKey(key) Then sheets.Add(key, New Worksheet)
            Return sheets(key)
        End Function

        ''' <summary>Writes every sheet's cells, rows 1 to the last used and columns 1 to the last used.</summary>
        Public Sub SaveAs(ByVal Filename As Object)
            Dim lines As New List(Of String)
            For Each sheet As Worksheet In sheets.Values
                lines.AddRange(sheet.Lines())
            Next
            IO.File.WriteAllLines(CStr(Filename).Replace("\"c, IO.Path.DirectorySeparatorChar), lines)
        End Sub
    End Class

    Public Class Windows
        Private ReadOnly list As New List(Of Window) From {New Window}

        Default Public ReadOnly Property Item(ByVal index As Object) As Window
            Get
                Return list(CInt(index) - 1)
            End Get
        End Property
    End Class

    Public Class Window
        Public Visible As Boolean
        Public WindowState As XlWindowState = XlWindowState.xlNormal
    End Class

    Public Class Worksheet
        Private ReadOnly used As New Dictionary(Of Point, Range)

        Public Function Cells(ByVal row As Object, ByVal column As Object) As Range
            Dim key As New Point(CInt(column), CInt(row))
            If Not used.ContainsKey(key) Then used.Add(key, New Range)
            Return used(key)
        End Function

        Friend Function Lines() As List(Of String)
            Dim lastRow, lastColumn As Integer
            For Each key As Point In used.Keys
                lastRow = Math.Max(lastRow, key.Y)
                lastColumn = Math.Max(lastColumn, key.X)
            Next
            Dim result As New List(Of String)
            For r As Integer = 1 To lastRow
                Dim values As New List(Of String)
                For c As Integer = 1 To lastColumn
                    Dim cell As Range = Nothing
                    If used.TryGetValue(New Point(c, r), cell) Then values.Add(Convert.ToString(cell.Value)) Else values.Add("")
                Next
                result.Add(String.Join(vbTab, values))
            Next
            Return result
        End Function
    End Class

    Public Class Range
        Public Value As Object
    End Class

End Namespace
