''' <summary>
''' Holds oMrDb at 1 from this form's Load until its FormClosed resets it to 0.
''' </summary>
Public Class frm原書講読画面

    Private Sub frm原書講読画面_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMrDb = 0
    End Sub

    Private Sub frm原書講読画面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMrDb = 1
    End Sub
End Class
