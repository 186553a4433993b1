''' <summary>
''' Shows a local HTML page in a browser control; oMc01 is 1 while the form is open and 0 after
''' closing.
''' </summary>
Public Class 広告辞典

  Private Sub 広告辞典_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    oMc01 = 0
  End Sub

  Private Sub 広告辞典_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    oMc01 = 1
    Text = "追加研究ソフトの紹介 " & jcbr
    Cursor.Current = Cursors.WaitCursor
    ' Resolved relative to the executable's folder, not the working directory.
    f = My.Application.Info.DirectoryPath & "\www\qualenix\dic.htm"
    WebBrowser1.Navigate(f)
    Cursor.Current = Cursors.Default
  End Sub
End Class
