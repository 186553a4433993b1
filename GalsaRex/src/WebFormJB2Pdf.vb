''' <summary>
''' Keeps the shared oMpdf flag at 1 while this form is loaded and resets it to 0 once it closes.
''' </summary>
Public Class WebFormJB2Pdf

    Private Sub WebFormJB2Pdf_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMpdf = 0
    End Sub

    Private Sub WebFormJB2Pdf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMpdf = 1
    End Sub
End Class
