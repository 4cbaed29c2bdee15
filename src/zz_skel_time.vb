' Temporary placeholder until these forms are written.
Public Class About1
    Inherits Form
End Class
Public Class buynow
    Inherits Form
End Class
Public Class Time
    Inherits Form
    Public Function gettime() As String
        Return ""
    End Function
End Class
Public Class clock
    Inherits Form
End Class
Public Class stopwatch
    Inherits Form
End Class
Public Class countdown
    Inherits Form
End Class
Public Class SplashScreen1
    Inherits Form
End Class
Public Class account_information
    Inherits Form
    Friend txt_username, txtname, txt_emailid As New TextBox
End Class
Public Class Logout
    Inherits Form
End Class
