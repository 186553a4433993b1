Public Class StartMDI_JB2

End Class
