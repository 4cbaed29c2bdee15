''' <summary>
''' A form class that declares no members or event handlers of its own.
''' </summary>
Public Class SplashScreen1

End Class
