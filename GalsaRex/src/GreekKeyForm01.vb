' Sets the shared oMGkey value to 1 when the form loads and back to 0 after it closes, so oMGkey
' reads 1 only while it is open.
Partial Public Class GreekKeyForm01
    Inherits System.Windows.Forms.Form

    Private Sub GreekKeyForm01_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        oMGkey = 0
    End Sub

    Private Sub GreekKeyForm01_Load(sender As Object, e As EventArgs) Handles Me.Load
        oMGkey = 1
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub
End Class
