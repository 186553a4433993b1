''' <summary>
''' Declares the SplashForm00 class, which has no members of its own here.
''' </summary>
Public Class SplashForm00

End Class
