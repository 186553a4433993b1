''' <summary>
''' Sets the shared OmHelp flag to 1 on Load and back to 0 on FormClosed.
''' </summary>
Public Class helpForm

    Private Sub helpForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        OmHelp = 0
    End Sub

    Private Sub helpForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OmHelp = 1
    End Sub
End Class
