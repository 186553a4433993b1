''' <summary>
''' Declares the SmallerForm class, which has no members of its own here.
''' </summary>
Public Class SmallerForm

End Class
