' Form whose load either raises the existing buynow window held in buy or creates and sizes a new
' one as a topmost MDI child of parent_form. A timer keeps Label2 showing the current time of day.
Imports Excel = Microsoft.Office.Interop.Excel
Public Class home


Private Sub home_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click


    End Sub

    Private Sub home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If buy is still visible, it is brought forward and reused so a second sales window is
        ' not opened; otherwise a fresh buynow replaces it.
        If buy.Visible Then
            buy.BringToFront()
        Else
            buy = New buynow
            buy.Location = New Point(200, 100)
            buy.Height = 185
            buy.Width = 476
            buy.ShowInTaskbar = False
            buy.Show()
            buy.StartPosition = FormStartPosition.Manual
            buy.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
            buy.TopMost = True
            buy.Text = "Contoso World  Sales"
            buy.MdiParent = parent_form
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    
    Function hideall() As Integer


    End Function

    ''' <summary>
    ''' Each Timer1 tick rewrites Label2, so how often the clock text refreshes follows the timer's
    ''' interval.
    ''' </summary>
    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label2.Text = TimeOfDay
    End Sub

    Private Sub Label_title_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_title.Click

    End Sub
End Class
