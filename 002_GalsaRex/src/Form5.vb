Option Compare Text
Public Class frm聖書ウインドウ
    Private Sub frm聖書ウインドウ_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMbWd = 0
    End Sub
    Private Sub frm聖書ウインドウ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMbWd = 1
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' CV is read as book, chapter and verse. For example, "Gen 3:16" gives bk "Gen", L 6, Cp
        ' "3" and Vs "16". CV needs a colon at position 5 or later, or Mid throws.
        bk = Microsoft.VisualBasic.Left(CV, 3)
        L = InStr(CV, ":")
        Cp = Mid(CV, 5, L - 5)
        Vs = Microsoft.VisualBasic.Right(CV, Len(CV) - L)
        If InStr(Me.Text, "LIB") <> 0 Then
            LIBdsp()
        Else
            If InStr(Me.Text, "共同") <> 0 Then
                SKDdsp()
            Else
                If InStr(Me.Text, "口語") <> 0 Then
                    KUGdsp()
                Else
                    If InStr(Me.Text, "改訳") <> 0 Then
                        If InStr(Me.Text, "改訂") <> 0 Then
                            SNK3dsp()
                        Else
                            SNK2dsp()
                        End If
                    Else
                        If InStr(Me.Text, "TEV") <> 0 Then
                            TEVdsp()
                        Else
                            ' "NIV" and "NKJV" must be tested before "KJV", since "NKJV" also
                            ' contains "KJV". Option Compare Text makes these tests ignore case.
                            If InStr(Me.Text, "NKJV") <> 0 Then
                                NKJdsp()
                            Else
                                If InStr(Me.Text, "NIV") <> 0 Then
                                    NIVdsp()
                                Else
                                    If InStr(Me.Text, "KJV") <> 0 Then
                                        KJVdsp()
                                    Else
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Loading leaves no text selected.
        Me.TextBox1.SelectionStart = 0
        Me.TextBox1.SelectionLength = 0

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub CMB2_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    End Sub

    Private Sub 選択ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 選択ToolStripMenuItem.Click
        ' With nothing selected, the clipboard is left unchanged.
        If Len(Me.TextBox1.SelectedText) = 0 Then
            MsgBox("コピー範囲が指定されていません。", MsgBoxStyle.Information, jcbr)
        Else
            My.Computer.Clipboard.Clear()
            bk = Microsoft.VisualBasic.Left(Me.TextBox1.Text, 3)
            ' The copied text is the title, a space, a line break, then the selection.
            Dt = Me.Text & " " & vbCrLf & Me.TextBox1.SelectedText

            My.Computer.Clipboard.SetText(Dt, TextDataFormat.Text)
            MsgBox("選択された聖書情報をコピーしました。", MsgBoxStyle.Information, jcbr)
        End If
    End Sub
End Class
