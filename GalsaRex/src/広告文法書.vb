''' <summary>
''' Shows the grammar advertisement page from the application folder, with oMc02 set to 1 while the
''' window is open and back to 0 once it closes.
''' </summary>
Public Class 広告文法書

    Private Sub 広告文法書_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMc02 = 0
    End Sub

    Private Sub 広告文法書_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMc02 = 1
        Me.Text = "追加研究ソフトの紹介 " & jcbr
        Cursor.Current = Cursors.WaitCursor '砂時計のカーソルに変更                           '
        ' The path is built from the executable's folder, so the page must ship beside the
        ' program.
        f = My.Application.Info.DirectoryPath & "\www\qualenix\grm.htm"
        Me.WebBrowser1.Navigate(f)
        Cursor.Current = Cursors.Default
    End Sub
End Class
