''' <summary>
''' Sets oMonKa to 1 while this form is loaded and resets it to 0 when the form closes.
''' </summary>
Public Class 音価表

    Private Sub 音価表_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMonKa = 0
    End Sub

    Private Sub 音価表_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        oMonKa = 1
    End Sub
End Class
