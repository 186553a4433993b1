''' <summary>
''' Sets oMkigo to 1 while this form is loaded and back to 0 once it closes.
''' </summary>
Public Class 記号の意味

    Private Sub 記号の意味_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMkigo = 0
    End Sub

    Private Sub 記号の意味_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        oMkigo = 1
        ' Puts the caret at the text's start with nothing highlighted.
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = 0

    End Sub
End Class
