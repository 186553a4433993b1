''' <summary>
''' Lets the user choose which options are switched on, and saves that choice as a file with one "1"
''' or "0" per line. On load, each check box is enabled only when its availability flags allow it:
''' the DtNo entries, the two lines of MyABB.ini, ValueInstTkm and ValueInstVul. The boxes are then
''' ticked from MyReadDb00.ini by line position. Saving writes the boxes back in the same order, so
''' the loader's cDt indices and the saver's write order must stay aligned. oMset01 is 1 while the
''' form is open and 0 after it closes.
''' </summary>
Public Class frm設定

    Private Sub SettingForm01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Cleared on close, so oMset01 reads 0 whenever the form is not open.
        oMset01 = 0
    End Sub

    Private Sub SettingForm01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set first so oMset01 reads 1 for as long as the form is loaded.
        oMset01 = 1

        'ToolTipオブジェクトの作成
        Dim toolTip1 As New ToolTip(components)
        ' Times are in milliseconds: a tip appears after hovering 2 s and stays for 10 s, and
        ' moving to the other link shows its tip after 1 s. ShowAlways lets tips show even when
        ' the form is not active. The tooltip is owned by components, so it is disposed with the
        ' form.
        toolTip1.InitialDelay = 2000
        toolTip1.ReshowDelay = 1000
        toolTip1.AutoPopDelay = 10000
        toolTip1.ShowAlways = True

        toolTip1.SetToolTip(LinkLabel1, "塚本訳HPを表示します。")
        toolTip1.SetToolTip(LinkLabel2, "ラテン語聖書HPを表示します。")


        ' MyABB.ini is read from the host's folder (the SolmetixPath setting), while MyReadDb00.ini
        ' below comes from the application folder.
        strJB1Path = My.Settings.SolmetixPath & "\JB2017"

        f = strJB1Path & "\temp\MyABB.ini"

        ' DtNo(1) to DtNo(5) gate the first five boxes. A False entry disables the box, but its
        ' tick can still be set from the saved file below.
        If DtNo(1) = False Then
            CheckKUG.Enabled = False
        End If

        If DtNo(2) = False Then
            CheckSNK3.Enabled = False
        End If

        If DtNo(3) = False Then
            CheckSKD.Enabled = False
        End If

        If DtNo(4) = False Then
            CheckNKJ.Enabled = False
        End If

        If DtNo(5) = False Then
            CheckTEV.Enabled = False
        End If

        fileNo = FreeFile()
        ' MyABB.ini must hold at least two lines, with Dt1 taken from the first and Dt2 from the
        ' second. LineInput past the end of the file raises an error.
        FileOpen(fileNo, f, OpenMode.Input)
        Dt1 = LineInput(fileNo) '　インターフェイス
        Dt2 = LineInput(fileNo) '　新改訳２
        FileClose(fileNo)

        ' KJV, NIV, LIB and SNK2 start disabled, and each is enabled only when the flags below
        ' allow it. For example, Dt1 = "1" with DtNo(7) = False leaves NIV disabled.
        CheckKJV.Enabled = False
        CheckNIV.Enabled = False
        CheckLIB.Enabled = False
        CheckSNK2.Enabled = False

        ' SNK2 depends only on Dt2 and not on any DtNo entry.
        If Dt2 = "1" Then
            CheckSNK2.Enabled = True
            CheckSNK2.Checked = True
        Else
            CheckSNK2.Checked = False
            CheckSNK2.Checked = False
        End If

        If Dt1 = "1" Then
            If DtNo(6) = True Then
                CheckKJV.Enabled = True
            End If

            If DtNo(7) = True Then
                CheckNIV.Enabled = True
            End If

            If DtNo(8) = True Then
                CheckLIB.Enabled = True
            End If
        End If


        f = My.Application.Info.DirectoryPath & "\db\ini\MyReadDb00.ini"


        fileNo = FreeFile()
        FileOpen(fileNo, f, OpenMode.Input)

        ' Every line goes into cDt starting at index 1, so cDt(n) holds line n. If the file has
        ' fewer than 13 lines, the unread entries keep whatever cDt held before.
        i = 0
        Do While Not EOF(fileNo)
            i = i + 1
            cDt(i) = LineInput(fileNo)
        Loop

        FileClose(fileNo)


        ' Ticks set above are cleared here, so only MyReadDb00.ini decides what is ticked, while
        ' the enabled states already chosen stay as they are.
        CheckKUG.Checked = False
        CheckSKD.Checked = False
        CheckSNK3.Checked = False
        CheckKJV.Checked = False
        CheckTEV.Checked = False
        CheckKJV.Checked = False
        CheckNIV.Checked = False
        CheckLIB.Checked = False
        CheckSNK2.Checked = False
        CheckMp.Checked = False
        CheckGrM.Checked = False
        CheckTkM.Checked = False
        CheckVul.Checked = False

        ' The index order matches the write order in Button1_Click: KUG, SKD, SNK3, NKJ, TEV, KJV,
        ' NIV, LIB, SNK2, Mp, GrM, TkM, Vul. Only the exact string "1" ticks a box.
        If cDt(1) = "1" Then
            CheckKUG.Checked = True
        End If


        If cDt(2) = "1" Then
            CheckSKD.Checked = True
        End If


        If cDt(3) = "1" Then
            CheckSNK3.Checked = True
        End If

        If cDt(4) = "1" Then
            CheckNKJ.Checked = True
        End If

        If cDt(5) = "1" Then
            CheckTEV.Checked = True
        End If

        If cDt(6) = "1" Then
            CheckKJV.Checked = True
        End If

        If cDt(7) = "1" Then
            CheckNIV.Checked = True
        End If

        If cDt(8) = "1" Then
            CheckLIB.Checked = True
        End If

        If cDt(9) = "1" Then
            CheckSNK2.Checked = True
        End If

        If cDt(10) = "1" Then
            CheckMp.Checked = True
        End If

        If cDt(11) = "1" Then
            CheckGrM.Checked = True
        End If


        If cDt(12) = "1" Then
            CheckTkM.Checked = True
        End If

        If cDt(13) = "1" Then
            CheckVul.Checked = True
        End If

        ' Runs after the file values are applied, so a False ValueInstTkm or ValueInstVul
        ' overrides a saved "1".
        If ValueInstTkm = False Then
            CheckTkM.Enabled = False
            CheckTkM.Checked = False
        Else
            CheckTkM.Enabled = True
        End If

        If ValueInstVul = False Then
            CheckVul.Enabled = False
            CheckVul.Checked = False
        Else
            CheckVul.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        f = My.Application.Info.DirectoryPath & "\db\ini\MyReadDb00.ini"

        fileNo = FreeFile()
        ' Output mode replaces the file's contents, so every line is rewritten on each save.
        FileOpen(fileNo, f, OpenMode.Output)

        ' Each box writes one line, "1" if ticked and "0" otherwise, in the order Load reads them
        ' back.
        If CheckKUG.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)


        If CheckSKD.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckSNK3.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckNKJ.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckTEV.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckKJV.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckNIV.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckLIB.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckSNK2.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckMp.Checked = True Then
            b = "1"
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckGrM.Checked = True Then
            b = "1"
            ' valueGrM follows the box both ways.
            valueGrM = True
        Else
            b = "0"
            valueGrM = False
        End If
        Print(fileNo, b & vbCrLf)


        If CheckTkM.Checked = True Then
            b = "1"
            ' Unticking leaves ValueInstTkm as it was, so it is only ever set to True here;
            ' ValueInstVul below behaves the same way.
            ValueInstTkm = True
        Else
            b = "0"
        End If
        Print(fileNo, b & vbCrLf)

        If CheckVul.Checked = True Then
            b = "1"
            ValueInstVul = True
        Else
            b = "0"
        End If

        Print(fileNo, b & vbCrLf)
        Print(fileNo, b & vbCrLf)
        Print(fileNo, "0" & vbCrLf)

        FileClose(fileNo)


        ' Confirms the save using jcbr as the title, then closes WinSet01.
        MsgBox("この設定をファイルに保存しました。", MsgBoxStyle.Information, jcbr)
        WinSet01.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Marks the link as visited and opens the page with the system's default handler.
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.seisho-soft.example/testup/J-Tukamoto/")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Same as LinkLabel1, for the second page.
        LinkLabel2.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.seisho-soft.example/testup/J-Vulgate/JVulgate.htm")
    End Sub

    Private Sub LinkLabel1_MouseUp(sender As Object, e As MouseEventArgs) Handles LinkLabel1.MouseUp


    End Sub


End Class
