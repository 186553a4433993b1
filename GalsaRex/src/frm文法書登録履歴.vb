''' <summary>
''' Declares the form class frm文法書登録履歴; this part adds no members or handlers.
''' </summary>
Public Class frm文法書登録履歴

End Class
