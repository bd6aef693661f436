''' <summary>
''' Declares the SplashScreen class with an empty body, so no code here runs.
''' </summary>
Public Class SplashScreen

End Class
