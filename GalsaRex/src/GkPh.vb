''' <summary>
''' Declares the GkPh class, which has no members of its own here.
''' </summary>
Public Class GkPh

End Class
