''' <summary>
''' Declares the SplashJBG class, which has no members of its own here.
''' </summary>
Public Class SplashJBG

End Class
