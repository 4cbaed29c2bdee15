' Temporary placeholder until these are written.
Public Class Register
    Inherits Form
    Friend txtemail As New TextBox
End Class
Public Class PopupNotifier
    Inherits System.ComponentModel.Component
    Public BodyColor, BorderColor, ButtonHoverColor, ContentColor, HeaderColor, LinkHoverColor, TitleColor As Color
    Public ContentFont, TitleFont As Font
    Public ContentText, TitleText As String
    Public Property Image As Image
    Public Property ImagePosition As Point
    Public ImageSize, Size As Size
    Public Property OptionsMenu As ContextMenuStrip
    Public Property TextPadding As Padding
    Public Sub Popup()
    End Sub
End Class
Namespace Global.Morell.GroupPanel
    Public Class GroupPanel
        Inherits Control
        Public ColorLeft, ColorRight, HotTrackColor, TransparentColor As Color
        Public DownImage, UpImage As Image
        Public Property HotTrack As Boolean
        Public Property ImageList As ImageList
        Public LabelMaxLenght, SelectedIndex, TabHeight As Integer
        Public Property TabPages As New TabPageCollection
        Public Property BorderStyle As BorderStyle
    End Class
    Public Class TabPage
        Public Sub New(t As String)
        End Sub
        Public Sub AddControl(c As Control)
        End Sub
    End Class
    Public Class TabPageCollection
        Public Sub Add(t As TabPage)
        End Sub
    End Class
End Namespace
Namespace desktoproseDataSetTableAdapters
    Public Class registerTableAdapter
        Inherits System.ComponentModel.Component
        Public Property ClearBeforeFill As Boolean
    End Class
End Namespace
Public Module Registry
    Function WriteString(a, b, c, d) As Boolean
    End Function
    Function ReadString(a, b, c) As String
    End Function
End Module
Public Module Encrypt
    Function Encode(s) As String
    End Function
    Function Decode(s) As String
    End Function
End Module
Public Class RandomKeyGenerator
    Public KeyLetters, KeyNumbers As String
    Public KeyChars As Integer
    Function Generate() As String
    End Function
End Class
