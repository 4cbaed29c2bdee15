' Stand-in for the outside PopupNotifier component that is not here: it keeps the properties the
' designer sets, and Popup() shows a small top-most window with TitleText and ContentText for a
' few seconds.
Public Class PopupNotifier
    Inherits System.ComponentModel.Component

    Public Property BodyColor As Color = Color.SteelBlue
    Public Property BorderColor As Color
    Public Property ButtonHoverColor As Color
    Public Property ContentColor As Color = Color.White
    Public Property ContentFont As Font = SystemFonts.DefaultFont
    Public Property ContentText As String = ""
    Public Property HeaderColor As Color
    Public Property Image As Image
    Public Property ImagePosition As Point
    Public Property ImageSize As Size
    Public Property LinkHoverColor As Color
    Public Property OptionsMenu As ContextMenuStrip
    Public Property Size As Size = New Size(400, 100)
    Public Property TextPadding As Padding
    Public Property TitleColor As Color = Color.White
    Public Property TitleFont As Font = SystemFonts.DefaultFont
    Public Property TitleText As String = ""

    ''' <summary>
    ''' Popup draws only the body, title and content and closes after a fixed four seconds; the
    ''' border, header, image and menu settings are stored but ignored, though the library's
    ''' notifier draws them.
    ''' </summary>
    Public Sub Popup()
        Dim window As New Form With {.FormBorderStyle = FormBorderStyle.None, .TopMost = True, .ShowInTaskbar = False,
                                .StartPosition = FormStartPosition.Manual, .Size = Size, .BackColor = BodyColor, .Padding = TextPadding}
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        window.Location = New Point(area.Right - Size.Width - 10, area.Bottom - Size.Height - 10)
        window.Controls.Add(New Label With {.Text = ContentText, .Font = ContentFont, .ForeColor = ContentColor, .Dock = DockStyle.Fill})
        window.Controls.Add(New Label With {.Text = TitleText, .Font = TitleFont, .ForeColor = TitleColor, .Dock = DockStyle.Top, .Height = 24})
        Dim closer As New Timer With {.Interval = 4000}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    window.Close()
                                End Sub
        window.Show()
        closer.Start()
    End Sub
End Class
