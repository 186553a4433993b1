''' <summary>
''' Keeps the shared oMWam flag at 1 while this form is loaded and resets it to 0 once it closes.
''' </summary>
Public Class Web追加マニュアル

    Private Sub Web追加マニュアル_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMWam = 0
    End Sub

    Private Sub Web追加マニュアル_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMWam = 1
    End Sub
End Class
