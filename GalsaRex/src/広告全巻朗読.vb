''' <summary>
''' Shows a bundled HTML page in a browser control, with oMc03 set to 1 while the window is open and
''' to 0 after it closes.
''' </summary>
Public Class 広告全巻朗読

    Private Sub 広告全巻朗読_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMc03 = 0
    End Sub

    Private Sub 広告全巻朗読_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMc03 = 1
        Me.Text = "追加研究ソフトの紹介 " & jcbr
        Cursor.Current = Cursors.WaitCursor '砂時計のカーソルに変更                           '
        f = My.Application.Info.DirectoryPath & "\www\qualenix\gph.htm"
        Me.WebBrowser1.Navigate(f)
        ' Navigate returns before the page finishes loading, so the wait cursor lasts only
        ' briefly.
        Cursor.Current = Cursors.Default
    End Sub
End Class
