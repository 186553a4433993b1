' Shows one verse, whose reference is held in the shared CV, from the Bible translation named in
' the window caption, and copies a selected part of it with the caption to the clipboard. Load
' splits CV into bk, Cp and Vs, then picks a translation by a caption keyword. Each translation
' routine only passes a database file name to BibleDsp, which opens cNn1, looks up CV and fills
' TextBox1. oMbWd is 1 while the window is loaded and 0 after it closes.
Option Compare Text
Public Class frm聖書ウインドウ
    Private Sub frm聖書ウインドウ_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMbWd = 0
    End Sub
    Private Sub frm聖書ウインドウ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMbWd = 1
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' CV is the book code in its first three characters, the chapter from the fifth character
        ' up to the colon, then the verse; for "ABC 12:5", L is 7, Cp is "12" and Vs is "5".
        ' Without a colon, L is 0 and Mid raises an exception.
        bk = Microsoft.VisualBasic.Left(CV, 3)
        L = InStr(CV, ":")
        Cp = Mid(CV, 5, L - 5)
        Vs = Microsoft.VisualBasic.Right(CV, Len(CV) - L)
        ' Option Compare Text makes these InStr checks case-insensitive. "NKJV" is tested before
        ' "KJV" because it contains it. A caption with "改訳" and "改訂" gets SNK3, with "改訳" alone
        ' SNK. A caption matching no keyword leaves TextBox1 empty.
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

        ' Setting Text selects nothing, but this puts the caret at the start explicitly.
        Me.TextBox1.SelectionStart = 0
        Me.TextBox1.SelectionLength = 0
        ' Mono's TextBox keeps a menu of its own in ContextMenu, which wins over ContextMenuStrip1.
        Me.TextBox1.ContextMenu = Nothing

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub CMB2_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    End Sub

    Private Sub 選択ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 選択ToolStripMenuItem.Click
        ' With nothing selected, the clipboard is left untouched.
        If Len(Me.TextBox1.SelectedText) = 0 Then
            MsgBox("コピー範囲が指定されていません。", MsgBoxStyle.Information, jcbr)
        Else
            My.Computer.Clipboard.Clear()
            bk = Microsoft.VisualBasic.Left(Me.TextBox1.Text, 3)
            ' The copied text is the caption, a space, a line break, then the selection.
            Dt = Me.Text & " " & vbCrLf & Me.TextBox1.SelectedText

            My.Computer.Clipboard.SetText(Dt, TextDataFormat.Text)
            MsgBox("選択された聖書情報をコピーしました。", MsgBoxStyle.Information, jcbr)
        End If
    End Sub

    Private Sub KUGdsp()
        BibleDsp("KUG.mdb")
    End Sub

    Private Sub SKDdsp()
        BibleDsp("SKD.mdb")
    End Sub

    Private Sub SNK3dsp()
        BibleDsp("SNK3.mdb")
    End Sub

    Private Sub SNK2dsp()
        BibleDsp("SNK.mdb")
    End Sub

    Private Sub TEVdsp()
        BibleDsp("TEV.mdb")
    End Sub

    Private Sub NKJdsp()
        BibleDsp("NKJ.mdb")
    End Sub

    Private Sub NIVdsp()
        BibleDsp("NIV.mdb")
    End Sub

    Private Sub KJVdsp()
        BibleDsp("KJV.mdb")
    End Sub

    Private Sub LIBdsp()
        BibleDsp("LIB.mdb")
    End Sub

    ''' <summary>
    ''' Shows the verse CV from the translation's database in the host's Db folder, opened as UseDb
    ''' opens it; a verse that the database lacks leaves TextBox1 empty.
    ''' </summary>
    Private Sub BibleDsp(ByVal strFile As String)
        ' The path is joined with a backslash, so strJB1Path must not end in one.
        FileLoc1 = strJB1Path & "\Db\" & strFile
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc1
            .Properties("Data Source").Value = v
            v = PassW1
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = cNn1
        cmd.CommandText = "select * From Bible Where CV = ?"
        ' CV is bound as a parameter of up to 255 characters, not pasted into the SQL text.
        cmd.Parameters.Append(cmd.CreateParameter("CV", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CV))
        rs = cmd.Execute()
        ' EOF means no row matched, so the text box keeps its previous contents.
        If Not rs.EOF Then
            Me.TextBox1.Text = CV & " " & rs.Fields("Text").Value
        End If
        ' Both are closed each time, so cNn1 can be opened again on the next call.
        rs.Close()
        cNn1.Close()
    End Sub
End Class
