''' <summary>
''' Declares the SplashScreen2017 class, which has no members of its own here.
''' </summary>
Public Class SplashScreen2017

End Class
