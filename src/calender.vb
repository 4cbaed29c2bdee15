Imports System
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient
Partial Public Class calender
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Puts one read-only box showing the selected loan number into the grid cell picked by Label15
    ''' (week row, "0" to "5") and Label4 (weekday column, "0" to "6"). It always returns 0.
    ''' </summary>
    Public Function create_controls2(ByVal i1 As Integer) As Object

        Dim Ol As New System.Windows.Forms.TextBox
        Static first As Integer = 1
        ' f1 and f2 are Static, so they keep the last position between calls. If the labels match
        ' no branch, the box lands where the previous one did, or at 0,0 on the first call.
        Static f1 As Integer
        Static f2 As Integer

        ' The index is added after the "1", so i1 = 3 gives "loanno13".
        Ol.Name = "loanno1" + (i1).ToString()

        Ol.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        ' This copies the label's text at this moment. Later changes to Label16 do not update the
        ' box.
        Ol.Text = Label16.Text
        Ol.Font = New Font("Verdana", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Ol.Width = 70
        Ol.ReadOnly = True
        ' A single-line TextBox takes its height from the font. With Multiline on, the Height of
        ' 18 set below is used.
        Ol.Multiline = True
        Ol.BackColor = Color.Violet
        Ol.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D


        Ol.Height = 18
        ' The labels are compared as exact strings, so "01" or " 1" matches nothing. In rows 0 to
        ' 2, x grows by 115 per column: column 3 gives 6 + 3 × 115 = 345.
        If (Label15.Text = "0") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "1") Then
            f1 = 115
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "2") Then
            f1 = 230
            f2 = 6
        ElseIf (Label15.Text = "0") And (Label4.Text = "3") Then
            f1 = 345
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "4") Then
            f1 = 460
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "5") Then
            f1 = 575
            f2 = 6

        ElseIf (Label15.Text = "0") And (Label4.Text = "6") Then
            f1 = 690
            f2 = 6
        ElseIf (Label15.Text = "1") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "1") Then
            f1 = 115
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "2") Then
            f1 = 230
            f2 = 80
        ElseIf (Label15.Text = "1") And (Label4.Text = "3") Then
            f1 = 345
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "4") Then
            f1 = 460
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "5") Then
            f1 = 575
            f2 = 80

        ElseIf (Label15.Text = "1") And (Label4.Text = "6") Then
            f1 = 690
            f2 = 80
        ElseIf (Label15.Text = "2") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "1") Then
            f1 = 115
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "2") Then
            f1 = 230
            f2 = 155
        ElseIf (Label15.Text = "2") And (Label4.Text = "3") Then
            f1 = 345
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "4") Then
            f1 = 460
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "5") Then
            f1 = 575
            f2 = 155

        ElseIf (Label15.Text = "2") And (Label4.Text = "6") Then
            f1 = 690
            f2 = 155
        ElseIf (Label15.Text = "3") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "1") Then
            f1 = 110
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "2") Then
            f1 = 210
            f2 = 270
        ElseIf (Label15.Text = "3") And (Label4.Text = "3") Then
            f1 = 310
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "4") Then
            f1 = 410
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "5") Then
            f1 = 510
            f2 = 270

        ElseIf (Label15.Text = "3") And (Label4.Text = "6") Then
            f1 = 610
            f2 = 270

        ElseIf (Label15.Text = "4") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "1") Then
            f1 = 110
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "2") Then
            f1 = 210
            f2 = 345
        ElseIf (Label15.Text = "4") And (Label4.Text = "3") Then
            f1 = 310
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "4") Then
            f1 = 410
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "5") Then
            f1 = 510
            f2 = 345

        ElseIf (Label15.Text = "4") And (Label4.Text = "6") Then
            f1 = 610
            f2 = 345

        ElseIf (Label15.Text = "5") And (Label4.Text = "0") Then
            f1 = 6
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "1") Then
            f1 = 15
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "2") Then
            f1 = 30
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "3") Then
            f1 = 45
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "4") Then
            f1 = 60
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "5") Then
            f1 = 75
            f2 = 380

        ElseIf (Label15.Text = "5") And (Label4.Text = "6") Then
            f1 = 90
            f2 = 380




        End If

        ' The point is relative to DataGridView2, because the box is added to its Controls.
        Ol.Location = New System.Drawing.Point(f1, f2)


        DataGridView2.Controls.Add(Ol)

        Return 0

    End Function



End Class
