Partial Class GreekKeyForm01
    Inherits System.Windows.Forms.Form

End Class
