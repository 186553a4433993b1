''' <summary>
''' Keeps the shared flag oMwos at 1 while this window is loaded, and sets it back to 0 once it
''' closes.
''' </summary>
Public Class オンラインサポートの方法

    Private Sub オンラインサポートの方法_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMwos = 0
    End Sub

    Private Sub オンラインサポートの方法_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMwos = 1
    End Sub
End Class
