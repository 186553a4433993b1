''' <summary>
''' Declares the Gk_Timer class, which has no members of its own here.
''' </summary>
Public Class Gk_Timer

End Class
