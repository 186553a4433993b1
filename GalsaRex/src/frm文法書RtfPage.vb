''' <summary>
''' Declares the form class frm文法書RtfPage; this part adds no members or handlers.
''' </summary>
Public Class frm文法書RtfPage

End Class
