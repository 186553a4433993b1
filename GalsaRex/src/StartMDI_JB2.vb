''' <summary>
''' The main window opens every screen as an MDI child through OpenChild. Most menu handlers open a
''' screen only while its shared open flag is 0. Each screen's own Load sets that flag to 1 and its
''' FormClosed sets it back to 0, as GreekKeyForm01 does with oMGkey, so only one copy is open at a
''' time. Bible windows have no such guard, so every click adds another window. The dictionary item
''' collects a word and its number, then locates the add-on folder before opening
''' frmQualenixDicForm.
''' </summary>
Public Class StartMDI_JB2

    ''' <summary>
    ''' Opens a screen as a child of the main window.
    ''' </summary>
    Private Sub OpenChild(ByVal child As Form)
        child.MdiParent = Me
        child.Show()
    End Sub

    ''' <summary>
    ''' Each translation opens a new Bible window on the current verse CV; frm聖書ウインドウ tells the
    ''' translation by its title, the item's caption.
    ''' </summary>
    Private Sub 聖書ToolStripMenuItem_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles 聖書ToolStripMenuItem.DropDownItemClicked
        Dim WinBible As New frm聖書ウインドウ
        WinBible.Text = e.ClickedItem.Text
        OpenChild(WinBible)
    End Sub

    Private Sub 織田昭ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 織田昭ToolStripMenuItem.Click
        ' OpenMakerOdC is 1 from the dictionary form's Load until its FormClosed, so a second
        ' dictionary form is never opened.
        If OpenMakerOdC = 1 Then Exit Sub
        sGoR0 = InputBox("ギリシア語の単語を入力してください。", jcbr)
        ' Cancelling the box also returns an empty string, so nothing opens.
        If sGoR0 = "" Then Exit Sub
        ' Val turns input that is not a number into 0.
        Nstnb = Val(InputBox("単語の番号を入力してください。", jcbr))
        ' The add-on's volumes are read from its folder only when it is registered.
        Call CheckQualenixDic()
        ' f still holds the parent folder that CheckQualenixDic found. If the add-on is not
        ' registered, strQualenixDicPath keeps its previous value.
        If instQualenix Then strQualenixDicPath = f & "QualenixDic2008"
        mcfOdC = New frmQualenixDicForm
        OpenChild(mcfOdC)
    End Sub

    Private Sub 設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設定ToolStripMenuItem.Click
        If oMset01 = 1 Then Exit Sub
        ' DtNo is refreshed before the settings form is created.
        Call CheckDb_JB1st()
        WinSet01 = New frm設定
        OpenChild(WinSet01)
    End Sub

    Private Sub 音値表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 音値表ToolStripMenuItem.Click
        If oMonKa = 0 Then OpenChild(New 音価表)
    End Sub

    Private Sub 発音ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 発音ToolStripMenuItem.Click
        If oMsGKph = 0 Then OpenChild(New サンプル発音学習画面)
    End Sub

    Private Sub 記号の意味ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 記号の意味ToolStripMenuItem.Click
        If oMkigo = 0 Then OpenChild(New 記号の意味)
    End Sub

    Private Sub キーボード対応表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles キーボード対応表ToolStripMenuItem.Click
        If oMGkey = 0 Then OpenChild(New GreekKeyForm01)
    End Sub

    Private Sub マニュアルToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles マニュアルToolStripMenuItem.Click
        If oMtHelp = 0 Then OpenChild(New TreeHelpForm)
    End Sub

    Private Sub 辞典ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 辞典ToolStripMenuItem.Click
        If oMc01 = 0 Then OpenChild(New 広告辞典)
    End Sub

    Private Sub 文法書ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 文法書ToolStripMenuItem.Click
        If oMc02 = 0 Then OpenChild(New 広告文法書)
    End Sub

    Private Sub 全巻朗読ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全巻朗読ToolStripMenuItem.Click
        If oMc03 = 0 Then OpenChild(New 広告全巻朗読)
    End Sub
End Class
