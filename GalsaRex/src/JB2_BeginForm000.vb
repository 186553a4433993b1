Imports System.IO

Public Class JB2_BeginForm000
    Sub CheckJxInfo2()
        Data = "select * From info Where ID > 0"
        v = PassW3
        ' The database path is built from the executable's own folder, so this always reads the
        ' local JB2info.mdb. CheckJxInfo instead opens whatever FileLoc0 already holds.
        FileLoc0 = My.Application.Info.DirectoryPath + "\help\support\JB2info.mdb"
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc0
            ' Jet takes the file path and the database password as provider properties, so both
            ' must be set before Open. v is only a holder for each value in turn.
            .Properties("Data Source").Value = v
            v = PassW3
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With
        ' Execute returns a forward-only, read-only recordset, which is enough here because the
        ' rows are only read.
        rs = cNn1.Execute(Data)
        ' Rows are read in recordset order with no EOF check, so the table needs at least 13 rows
        ' with ID > 0. DtF1 and DtF2 are filled from index 1 upward.
        For i = 1 To 13
            DtF1(i) = rs.Fields("F1").Value
            DtF2(i) = rs.Fields("F2").Value
            rs.MoveNext()
        Next
        rs.Close()
        cNn1.Close()
        ' The first row's F2 value decides the result. If it equals this literal, JxInfoX is False
        ' and registration is still needed. Any other value sets JxInfoX to True.
        If DtF2(1) = "evnorex" Then
            JxInfoX = False
        Else
            JxInfoX = True
        End If
    End Sub
    ''' <summary>
    ''' oMBegin is a shared flag that is 1 while this form is open and 0 after it closes.
    ''' </summary>
    Private Sub JB3_BeginForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMBegin = 0
    End Sub

    Private Sub JB3_BeginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMBegin = 1
        ' strJB1Path points at the other product's install folder. Button1 and Button4 later use
        ' it to locate JB1info.mdb.
        strJB1Path = My.Settings.SolmetixPath & "\JB2017"
        TabControl1.SelectedTab = TabPage2
        ' CheckJxInfo2 must run before JxInfoX is tested. If registration is already done, the
        ' next form opens and this one closes. Otherwise the serial-entry controls stay disabled
        ' until the CD check in Button1 succeeds.
        Call CheckJxInfo2()
        If JxInfoX Then
            BeginJB2_Form.Show()
            Me.Close()
        Else
            Label2.Enabled = False
            Label5.Enabled = False
            Label3.Enabled = False
            ListBox1.Enabled = False
            Button3.Enabled = False
            TextBox1.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim allDrives As DriveInfo() = DriveInfo.GetDrives()
        Dim d As DriveInfo
        Dim fileObj As DriveInfo
        ListBox2.Items.Clear()
        For Each d In allDrives
            Console.WriteLine("Drive {0}", d.Name)
            Console.WriteLine("  File type: {0}", d.DriveType)
            If d.DriveType = DriveType.CDRom Then
                Dt = d.Name.ToString()
                fileObj = My.Computer.FileSystem.GetDriveInfo(Dt)
                Data = fileObj.IsReady.ToString()
                If Data = "False" Then

                Else
                    ListBox2.Items.Add(d.Name.ToString())
                End If
            End If
        Next
        Dim n As Long
        n = ListBox2.Items.Count
        For i = 1 To n
            Dt = ListBox2.Items.Item(i - 1)
            File1.Path = Dt
            If File1.Items.Count = 0 Then
            Else
                For k = 1 To File1.Items.Count
                    Dim exist As Boolean
                    Dim path As String
                    path = Dt + "\GRAECA.TTF"
                    exist = My.Computer.FileSystem.FileExists(path)
                    If exist Then
                        CdD = Dt
                        MsgBox("J-ばいぶるGREEK（2nd）のCDROMを確認しました。" + vbCrLf + "ｼﾘｱﾙ番号を入力して下さい。" + vbCrLf + "CDから重要なデータをコピーします。" + vbCrLf + "CDは挿入したままにしておいて下さい。", MsgBoxStyle.Information, evnorex)
                        GoTo 1
                    End If
                Next
            End If
        Next
        MsgBox("J-ばいぶるGREEK（2nd）のCDROMが挿入されていません。", MsgBoxStyle.Critical, evnorex)
        Exit Sub
1:      If strJB1Path = "" Then
            MsgBox("J-ばいぶる2008がｲﾝｽﾄｰﾙされていません。JBGREEKを利用することはできません。", MsgBoxStyle.Critical, evnorex)
            Exit Sub
        End If
        FileLoc0 = strJB1Path + "\help\support\JB1info.mdb"
        Call CheckJxInfo()
        If JxInfoX = False Then
            MsgBox("J-ばいぶる2008が登録されていません。JBGREEKを利用することはできません。", MsgBoxStyle.Critical, evnorex)
            Exit Sub
        End If
        Label2.Enabled = True
        Label5.Enabled = True
        Label3.Enabled = True
        ListBox1.Enabled = True
        TextBox1.Enabled = True
        ListBox1.Items.Clear()
        For i = 1 To 9
            ListBox1.Items.Add(DtF1(i) + DtF2(i))
        Next
        Label2.Text = "JB2の所有者：" + DtF2(1)
        Button3.Enabled = True
        Button1.Enabled = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        response = MsgBox("利用者名とJB2ｼﾘｱﾙ番号を登録します。" + vbCrLf + "登録内容の変更はできません。" + vbCrLf + _
                                 "登録しますか？", MsgBoxStyle.OkCancel, evnorex)
        If response = MsgBoxResult.Cancel Then
            End
        End If
        Dt = LTrim(RTrim(TextBox1.Text))
        If Len(Dt) <> 5 Then
            MsgBox("正しいシリアル番号ではありません。", MsgBoxStyle.Critical, evnorex)
            Exit Sub
        End If
        k = 0
        For i = 1 To 5
            b = Mid(Dt, i, 1)
            Select Case b
                Case "0"
                    k = k + 1
                Case "1"
                    k = k + 1
                Case "2"
                    k = k + 1
                Case "3"
                    k = k + 1
                Case "4"
                    k = k + 1
                Case "5"
                    k = k + 1
                Case "6"
                    k = k + 1
                Case "7"
                    k = k + 1
                Case "8"
                    k = k + 1
                Case "9"
                    k = k + 1
            End Select
        Next
        If k <> 5 Then
            MsgBox("正しいシリアル番号ではありません。", MsgBoxStyle.Critical, evnorex)
            Exit Sub
        End If
        Button2.Enabled = False
        Button3.Enabled = False
        Cursor.Current = Cursors.WaitCursor
        SplashCheckCDROM.Show()
        SplashCheckCDROM.Close()
        Cursor.Current = Cursors.Default

        Call OpenJxInfo()
        jb3srNo = TextBox1.Text
        For i = 1 To 9
            With rs
                .Fields("F2").Value = DtF2(i)
                .Update()
            End With
            rs.MoveNext()
        Next
        With rs
            .Fields("F2").Value = jb3srNo
            .Update()
        End With
        rs.MoveNext()
        With rs
            .Fields("F2").Value = DateString
            .Update()
        End With

        rs.Close()
        cNn1.Close()
        MsgBox("J-ばいぶるGREEKの登録・データ導入が完了しました。" + vbCrLf + "データCDROMをﾄﾞﾗｲﾌﾞから取り出し、" + vbCrLf + _
              "J-ばいぶるGREEKを再起動して下さい。", MsgBoxStyle.Information, evnorex)
        End
    End Sub

    ''' <summary>
    ''' The handler first finds a ready CD-ROM drive that has GRAECA.TTF at its root. It then
    ''' confirms that JB1info.mdb is registered, and only then enables the serial-entry controls and
    ''' Button3. CdD keeps the matching drive root.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim allDrives As DriveInfo() = DriveInfo.GetDrives()
        Dim d As DriveInfo
        Dim fileObj As DriveInfo
        ListBox2.Items.Clear()
        For Each d In allDrives
            Console.WriteLine("Drive {0}", d.Name)
            Console.WriteLine("  File type: {0}", d.DriveType)
            ' Only CD-ROM drives whose IsReady is True are added to ListBox2, so drives with no
            ' disc are skipped.
            If d.DriveType = DriveType.CDRom Then
                Dt = d.Name.ToString()
                fileObj = My.Computer.FileSystem.GetDriveInfo(Dt)
                Data = fileObj.IsReady.ToString()
                If Data = "False" Then

                Else
                    ListBox2.Items.Add(d.Name.ToString())
                End If
            End If
        Next
        Dim n As Long
        n = ListBox2.Items.Count
        For i = 1 To n
            Dt = ListBox2.Items.Item(i - 1)
            ' File1 is pointed at the drive root, and a drive whose listing is empty is skipped.
            File1.Path = Dt
            If File1.Items.Count = 0 Then
            Else
                ' The file test does not depend on k. On any pass where GRAECA.TTF exists, CdD is
                ' set and control jumps to label 1, leaving both loops.
                For k = 1 To File1.Items.Count
                    Dim exist As Boolean
                    Dim path As String
                    path = Dt + "\GRAECA.TTF"
                    exist = My.Computer.FileSystem.FileExists(path)
                    If exist Then
                        CdD = Dt
                        MsgBox("J-ばいぶるGREEK（2nd）のCDROMを確認しました。" + vbCrLf + "ｼﾘｱﾙ番号を入力して下さい。" + vbCrLf + "CDから重要なデータをコピーします。" + vbCrLf + "CDは挿入したままにしておいて下さい。", MsgBoxStyle.Information, evnorex)
                        GoTo 1
                    End If
                Next
            End If
        Next
        ' This line is reached only when no ready CD-ROM drive had GRAECA.TTF at its root.
        MsgBox("J-ばいぶるGREEK（2nd）のCDROMが挿入されていません。", MsgBoxStyle.Critical, evnorex)
        Exit Sub
1:      If strJB1Path = "" Then
            MsgBox("J-ばいぶる2008がｲﾝｽﾄｰﾙされていません。JBGREEKを利用することはできません。", MsgBoxStyle.Critical, evnorex)
            Exit Sub
        End If
        ' FileLoc0 must be set before CheckJxInfo, because that routine uses it as its Data
        ' Source.
        FileLoc0 = strJB1Path + "\help\support\JB1info.mdb"
        Call CheckJxInfo()
        ' Here JxInfoX reflects the other product's database. If its first F2 value equals the
        ' literal, use is refused.
        If JxInfoX = False Then
            MsgBox("J-ばいぶる2008が登録されていません。JBGREEKを利用することはできません。", MsgBoxStyle.Critical, evnorex)
            Exit Sub
        End If
        Label2.Enabled = True
        Label5.Enabled = True
        Label3.Enabled = True
        ListBox1.Enabled = True
        TextBox1.Enabled = True
        ListBox1.Items.Clear()
        ' The first nine F1/F2 pairs just read are listed here. Those nine DtF2 values are the
        ' ones Button3 later writes into JB2info.mdb.
        For i = 1 To 9
            ListBox1.Items.Add(DtF1(i) + DtF2(i))
        Next
        Label2.Text = "JB2の所有者：" + DtF2(1)
        Button3.Enabled = True
        Button1.Enabled = False
    End Sub

    ''' <summary>
    ''' CheckJxInfo works like CheckJxInfo2, but it opens the file named by FileLoc0 and reads 12
    ''' rows instead of 13. Its results are left in DtF1, DtF2 and JxInfoX.
    ''' </summary>
    Private Sub CheckJxInfo()
        Data = "select * From info Where ID > 0"
        v = PassW3

        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc0
            .Properties("Data Source").Value = v
            v = PassW3
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With
        rs = cNn1.Execute(Data)
        ' The table must hold at least 12 rows with ID > 0, because reading fields after the last
        ' row fails.
        For i = 1 To 12

            DtF1(i) = rs.Fields("F1").Value

            DtF2(i) = rs.Fields("F2").Value

            rs.MoveNext()

        Next
        rs.Close()
        cNn1.Close()
        If DtF2(1) = "evnorex" Then
            JxInfoX = False
        Else
            JxInfoX = True
        End If
    End Sub

    ''' <summary>
    ''' Button4 validates a five-digit serial in TextBox2 and reveals the second-stage controls. It
    ''' then lists the first 12 rows of JB1info.mdb in ListBox3 and fills TextBox5 and TextBox3 from
    ''' the F2 values of rows 1 and 7.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dt = (TextBox2.Text)
        ' The input is not trimmed here, so leading or trailing spaces count toward the required
        ' length of 5.
        If Len(Dt) <> 5 Then
            MsgBox("正しいシリアル番号ではありません。")
            Exit Sub
        End If
        For i = 1 To 5
            b = Mid(Dt, i, 1)
            Dt1 = ""
            ' Dt1 is reset to "" for each character and set to a space only for a digit. Any
            ' non-digit therefore leaves it empty and aborts; for example, "12a45" stops at the
            ' third character.
            Select Case b
                Case "0"
                    Dt1 = Space(1)
                Case "1"
                    Dt1 = Space(1)
                Case "2"
                    Dt1 = Space(1)
                Case "3"
                    Dt1 = Space(1)
                Case "4"
                    Dt1 = Space(1)
                Case "5"
                    Dt1 = Space(1)
                Case "6"
                    Dt1 = Space(1)
                Case "7"
                    Dt1 = Space(1)
                Case "8"
                    Dt1 = Space(1)
                Case "9"
                    Dt1 = Space(1)
            End Select
            If Dt1 = "" Then
                MsgBox("正しいシリアル番号ではありません。")
                Exit Sub
            End If
        Next
        Label11.Visible = True
        Label10.Visible = True
        Label9.Visible = True
        Button6.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        TextBox5.Visible = True
        FileLoc0 = strJB1Path + "\help\support\JB1info.mdb"
        Data = "select * From info Where ID > 0"
        v = PassW3

        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc0
            .Properties("Data Source").Value = v
            v = PassW3
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With
        ' DtF1 and DtF2 are overwritten with JB1info.mdb rows, and Button6 later writes these
        ' values into JB2info.mdb.
        rs = cNn1.Execute(Data)
        ListBox3.Items.Clear()
        For i = 1 To 12
            DtF1(i) = rs.Fields("F1").Value
            DtF2(i) = rs.Fields("F2").Value
            ListBox3.Items.Add(DtF1(i).ToString + Tb + DtF2(i).ToString)
            rs.MoveNext()
        Next
        rs.Close()
        cNn1.Close()
        TextBox5.Text = DtF2(1)
        ' Button6 compares the last character of TextBox3, taken from row 7, with what the user
        ' types into TextBox4.
        TextBox3.Text = DtF2(7)
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        End
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Right returns "" when TextBox3 is empty, and the length test rejects that case. For
        ' example, if TextBox3 holds "12345", then Dt1 is "5" and TextBox4 must contain exactly
        ' "5".
        Dt1 = Strings.Right(TextBox3.Text, 1)
        If Len(Dt1) <> 1 Then
            MsgBox("JB2017シリアル番号の" + vbCrLf + "最後の一桁の数字を入力してください。")
            Exit Sub
        End If

        If TextBox4.Text = Dt1 Then


            MsgBox("必要なデータを補充します！" + vbCrLf + "CDROMの挿入が必要な場合があります。")

            ' OpenJxInfo leaves an updatable recordset on JB2info.mdb. Rows 1–9 receive DtF2(1..9)
            ' as filled by Button4, row 10 receives the TextBox2 serial, and row 11 receives the
            ' current date.
            Call OpenJxInfo()
            jb3srNo = TextBox2.Text
            ' MoveNext after each Update advances the cursor, so DtF2(i) lands in the i-th row.
            ' The table therefore needs at least 11 rows.
            For i = 1 To 9
                With rs
                    .Fields("F2").Value = DtF2(i)
                    .Update()
                End With
                rs.MoveNext()
            Next
            With rs
                .Fields("F2").Value = jb3srNo
                .Update()
            End With
            rs.MoveNext()
            With rs
                .Fields("F2").Value = DateString
                .Update()
            End With

            ' Both the recordset and the connection opened by OpenJxInfo must be closed here. cNn1
            ' is shared, and every routine reopens it.
            rs.Close()
            cNn1.Close()

            ' Each splash form is shown, painted once by Refresh, then closed and disposed
            ' straight away.
            Dim obj As New SplashJBG
            With obj
                .Show()
                .Refresh()
                .Close()
                .Dispose()
            End With

            MsgBox("終了しました。" + vbCrLf + "JBGを再起動してください。")
            Dim obj1 As New SplashScreen2017
            With obj1
                .Show()
                .Refresh()
                .Close()
                .Dispose()
            End With
            ' Application.Exit stops the message loops, so the new registration takes effect only
            ' after a restart.
            Application.Exit()
        Else
            MsgBox("JB2017シリアル番号の" + vbCrLf + "最後の一桁の数字を入力してください。")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Button3_Click_1 asks for confirmation, checks for a five-digit serial, and then writes the
    ''' registration rows into JB2info.mdb. Choosing Cancel ends the whole program through End
    ''' rather than returning to the form.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        response = MsgBox("利用者名とJB2ｼﾘｱﾙ番号を登録します。" + vbCrLf + "登録内容の変更はできません。" + vbCrLf + _
                                 "登録しますか？", MsgBoxStyle.OkCancel, evnorex)
        If response = MsgBoxResult.Cancel Then
            End
        End If
        ' LTrim and RTrim remove surrounding spaces, so " 12345 " passes the length test. Spaces
        ' inside the serial still count and are rejected as non-digits.
        Dt = LTrim(RTrim(TextBox1.Text))
        If Len(Dt) <> 5 Then
            MsgBox("正しいシリアル番号ではありません。", MsgBoxStyle.Critical, evnorex)
            Exit Sub
        End If
        ' k counts the digit characters, and only a count of 5 out of 5 passes. For example,
        ' "1234x" gives k = 4 and is rejected.
        k = 0
        For i = 1 To 5
            b = Mid(Dt, i, 1)
            Select Case b
                Case "0"
                    k = k + 1
                Case "1"
                    k = k + 1
                Case "2"
                    k = k + 1
                Case "3"
                    k = k + 1
                Case "4"
                    k = k + 1
                Case "5"
                    k = k + 1
                Case "6"
                    k = k + 1
                Case "7"
                    k = k + 1
                Case "8"
                    k = k + 1
                Case "9"
                    k = k + 1
            End Select
        Next
        If k <> 5 Then
            MsgBox("正しいシリアル番号ではありません。", MsgBoxStyle.Critical, evnorex)
            Exit Sub
        End If
        Button2.Enabled = False
        Button3.Enabled = False
        Cursor.Current = Cursors.WaitCursor
        ' The default instance of SplashCheckCDROM is shown and closed at once, while the wait
        ' cursor is displayed.
        SplashCheckCDROM.Show()
        SplashCheckCDROM.Close()
        Cursor.Current = Cursors.Default

        Call OpenJxInfo()
        jb3srNo = TextBox1.Text
        ' The row layout written is: rows 1–9 take F2 from DtF2, row 10 takes the serial, and row
        ' 11 takes the date. DtF2 holds the values that CheckJxInfo read from JB1info.mdb in
        ' Button1_Click_1.
        For i = 1 To 9
            With rs
                .Fields("F2").Value = DtF2(i)
                .Update()
            End With
            rs.MoveNext()
        Next
        With rs
            .Fields("F2").Value = jb3srNo
            .Update()
        End With
        rs.MoveNext()
        With rs
            ' DateString yields the current system date as a string in mm-dd-yyyy form.
            .Fields("F2").Value = DateString
            .Update()
        End With

        rs.Close()
        cNn1.Close()
        ' The End statement that follows stops the process at once, so FormClosed does not run and
        ' oMBegin is not reset.
        MsgBox("J-ばいぶるGREEKの登録・データ導入が完了しました。" + vbCrLf + "データCDROMをﾄﾞﾗｲﾌﾞから取り出し、" + vbCrLf + _
              "J-ばいぶるGREEKを再起動して下さい。", MsgBoxStyle.Information, evnorex)
        End

    End Sub

    ''' <summary>
    ''' OpenJxInfo opens JB2info.mdb from the executable's folder and leaves both cNn1 and rs open,
    ''' so callers must close both. It writes to FileLoc1, leaving the JB1info.mdb path in FileLoc0
    ''' unchanged.
    ''' </summary>
    Private Sub OpenJxInfo()
        Data = "select * From info Where ID > 0"
        v = PassW3
        FileLoc1 = My.Application.Info.DirectoryPath + "\help\support\JB2info.mdb"
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc1
            .Properties("Data Source").Value = v
            v = PassW3
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With
        With rs
            ' The cursor and lock type must be set before Open. A dynamic cursor with optimistic
            ' locking is what allows the callers' Update calls, which a forward-only, read-only
            ' recordset from Execute would not support.
            .CursorType = ADODB.CursorTypeEnum.adOpenDynamic
            .LockType = ADODB.LockTypeEnum.adLockOptimistic
            .Open(Data, cNn1)
        End With
    End Sub
End Class
