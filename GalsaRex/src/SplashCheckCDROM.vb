''' <summary>
''' Declares the SplashCheckCDROM class, which has no members of its own here.
''' </summary>
Public Class SplashCheckCDROM

End Class
