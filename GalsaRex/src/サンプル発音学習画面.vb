''' <summary>
''' Keeps the flag oMsGKph at 1 from the moment the form loads until it closes, when it is reset to
''' 0.
''' </summary>
Public Class サンプル発音学習画面

    Private Sub サンプル発音学習画面_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMsGKph = 0
    End Sub

    Private Sub サンプル発音学習画面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMsGKph = 1
    End Sub
End Class
