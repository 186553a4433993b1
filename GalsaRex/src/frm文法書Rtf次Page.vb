''' <summary>
''' Shows a grammar-book RTF page labelled as the page after intPnf. It sets the shared flag
''' oMrtfPage1 to 1 while the window is open and to 0 when it closes. Load takes the title from
''' strKaTopicN, fills RichTextBox1 from strRtfN, and left-aligns all the text before collapsing the
''' selection. The copy command builds a citation line in the scratch box Rcopy, using the
''' status-label page, and adds the selected RTF after it, passing each piece through the clipboard.
''' The combined RTF is left on the clipboard.
''' </summary>
Public Class frm文法書Rtf次Page

    Private Sub frm文法書Rtf次Page_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '文法書Rtf頁(1)表示中(0)
        oMrtfPage1 = 0
    End Sub

    Private Sub frm文法書Rtf次Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '文法書Rtf頁(1)表示中(2)
        oMrtfPage1 = 1

        ' An empty strQualenixGrMPath marks the unlicensed edition and adds the sample-edition suffix.
        If strQualenixGrMPath <> "" Then
            Me.Text = strKaTopicN
        Else
            Me.Text = strKaTopicN & "　【サンプル版】"
        End If

        ' The next page is one above the counter, e.g. intPnf = 12 gives "   【13頁】", and the copy
        ' command puts this text into the citation.
        ToolStripStatusLabel2.Text = "   【" & intPnf + 1 & "頁】"
        'リッチテキストボックス選択予備設定

        RichTextBox1.Rtf = strRtfN

        ' Every load resets the window to 650 by 400, whatever size the designer sets.
        Me.Size = New Size(650, 400)

        'フォーカスをRTFテキスト全選択リバース表示
        RichTextBox1.SelectAll()
        '枠内の左寄せ指定
        RichTextBox1.SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Left

        'リッチテキストボックスにフォーカス与え,最初右枠内の指向される
        RichTextBox1.SelectionStart = 1
        'text長さ指定
        RichTextBox1.SelectionLength = 0
    End Sub

    Private Sub 選択ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 選択ToolStripMenuItem.Click

        My.Computer.Clipboard.Clear()

        Rcopy.Text = ""

        Rcopy.SelectionStart = Len(Rcopy.Text)
        Rcopy.SelectionLength = 0

        Dt = vbCrLf & "織田昭『新約聖書のギリシア語文法』,教友社," & ToolStripStatusLabel2.Text & vbCrLf

        My.Computer.Clipboard.SetText(Dt, TextDataFormat.Text)

        Rcopy.SelectedText = My.Computer.Clipboard.GetText(TextDataFormat.Text)

        My.Computer.Clipboard.SetText(RichTextBox1.SelectedRtf, TextDataFormat.Rtf)

        ' The caret goes to the end of Rcopy so the pasted RTF is appended after the citation
        ' text.
        Rcopy.SelectionStart = Len(Rcopy.Text)
        Rcopy.SelectionLength = 0

        Rcopy.SelectedRtf = My.Computer.Clipboard.GetText(TextDataFormat.Rtf)

        My.Computer.Clipboard.SetText(Rcopy.Rtf, TextDataFormat.Rtf)

        MsgBox("文法書情報をRTFコピーしました。", MsgBoxStyle.Information, jcbr)

    End Sub

    Private Sub 全選択ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全選択ToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub
End Class
