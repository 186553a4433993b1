''' <summary>
''' Keeps the shared oMSpNode flag at 1 while this form is loaded and resets it to 0 once it closes.
''' </summary>
Public Class SplashTreeNode

    Private Sub SplashTreeNode_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMSpNode = 0
    End Sub

    Private Sub SplashTreeNode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMSpNode = 1
    End Sub
End Class
