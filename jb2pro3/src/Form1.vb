Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Security
Imports System.Windows
Imports System.Windows.Forms
Imports System.Net

''' <summary>
''' Downloads replacement data files and a new GalsaRex.exe from fixed update URLs into folders
''' under the application directory, then asks the user to restart and exits the application. Each
''' update handler sets the shared FileLoc1 and WebName1 fields before calling getFileWeb, which
''' downloads one file and shows a tray balloon with a running count, or shows the error and ends
''' the program on failure. On load, the existence of a JB2017 or JB2008 host executable under
''' My.Settings.SolmetixPath decides which update button is enabled. After its last download, each
''' update handler closes the form and triggers Button2, which briefly shows a splash screen before
''' calling Application.Exit.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Source URL for the next getFileWeb call; the caller assigns it immediately before each call.
    ''' </summary>
    Private WebName1 As String
    ''' <summary>
    ''' Local destination path for getFileWeb; the update handlers first point it at GalsaRex.exe to
    ''' read its version, so it must be reassigned before every download.
    ''' </summary>
    Private FileLoc1 As String

    ''' <summary>
    ''' Downloads WebName1 into FileLoc1 synchronously, so the UI thread is blocked until each file
    ''' has finished.
    ''' </summary>
    Private Sub getFileWeb()
        Try
            Using fileReader As WebClient = New WebClient()
                fileReader.DownloadFile(WebName1, FileLoc1)
            End Using
        Catch e As Exception
            ' After any exception is shown, End stops the whole process at once, so no later file
            ' in the caller's sequence is fetched and nothing after that call runs.
            MsgBox(e.Message, MsgBoxStyle.Exclamation, "ｻﾝﾌﾟﾙ工房")
            End
        End Try
        ' i_ counts completed downloads and is not reset in this form, so the fifth download of a
        ' run shows "(5)" in the balloon.
        i_ = i_ + 1
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "J-ばいぶるGREEK 自動更新中!!!"
        NotifyIcon1.BalloonTipText = "ファイル　(" & i_ & ") ダウンロード"
        NotifyIcon1.ShowBalloonTip(10000)
    End Sub

    ''' <summary>
    ''' JB2008 update: data files go to www, Db, help and temp, then MyReadDb00.ini is rewritten,
    ''' and GalsaRex.exe is replaced last.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Cursor.Current = Cursors.WaitCursor
        FileLoc1 = My.Application.Info.DirectoryPath & "\GalsaRex.exe"
        ' Reads the product version of the installed GalsaRex.exe; if that file does not exist,
        ' GetVersionInfo throws FileNotFoundException before any download starts.
        myFileVersionInfo1 = FileVersionInfo.GetVersionInfo(FileLoc1)
        Dt = myFileVersionInfo1.ProductVersion
        Box = ""
        Dim n As String
        Dim n_ As Long
        n_ = Len(Dt)
        For i = 1 To n_    ' "."の削除
            b = Mid(Dt, i, 1)
            If b = "." Then b = ""
            Box = Box + b
        Next
        n = Box              ' バージョン番号
        FileName1 = "mail_format.htm"
        FileLoc1 = My.Application.Info.DirectoryPath & "\www\" & FileName1
        ' The two HTML pages come from the files02 folder, while the databases and the help text
        ' below come from files05.
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        FileName1 = "galsarex2007_01.htm"
        FileLoc1 = My.Application.Info.DirectoryPath & "\www\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        FileName1 = "infoQualenixGrM.mdb"
        FileLoc1 = My.Application.Info.DirectoryPath & "\Db\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files05/" & FileName1
        getFileWeb()

        FileName1 = "QualenixGrMRtfSp.mdb"
        FileLoc1 = My.Application.Info.DirectoryPath & "\Db\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files05/" & FileName1
        getFileWeb()

        FileName1 = "recordGrM.mdb"
        FileLoc1 = My.Application.Info.DirectoryPath & "\Db\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files05/" & FileName1
        getFileWeb()

        FileName1 = "QualenixGrMidx.mdb"
        FileLoc1 = My.Application.Info.DirectoryPath & "\Db\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files05/" & FileName1
        getFileWeb()

        FileName1 = "MPDICd.TXT"
        FileLoc1 = My.Application.Info.DirectoryPath & "\help\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files05/" & FileName1
        getFileWeb()

        '''''''''''''''''''''''''''--- Ｊ－ＣoＲＥ対応テキストデータベース ことばンダー
        FileName1 = "qualenix_the.rtf"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        FileName1 = "Odadic142.rtf"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        '''''''''''''''''''''''''''--- Ｊ－ＣoＲＥ対応テキストデータベース ことばンダー end

        '''''''''''''''''''''ko-pi-- Ｊ－ＣoＲＥ対応テキストデータベース ことばンダー
        FileName1 = "stefanos.rtf"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        FileName1 = "karpos.rtf"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        FileName1 = "eleaw.rtf"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        FileName1 = "3618.rtf"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        FileName1 = "ID3163.txt"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()
        '''''''''''''''''''''ko-pi- end-- Ｊ－ＣoＲＥ対応テキストデータベース ことばンダー
        FileName1 = "ID3162.txt"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        FileName1 = "ID3160.txt"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()

        FileName1 = "ID2553.txt"
        FileLoc1 = My.Application.Info.DirectoryPath & "\temp\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/files02/" & FileName1
        getFileWeb()
        '''''''''''---myreadDb00.iniの書き換え
        f = My.Application.Info.DirectoryPath & "\db\ini\MyReadDb00.ini"
        ' Reads the first twelve lines of the ini into MyRead(1) to MyRead(12), leaving index 0
        ' unfilled; the file needs at least twelve lines for these reads to succeed.
        fileNo = FreeFile()
        FileOpen(fileNo, f, OpenMode.Input)
        Dim MyRead(12) As String
        For i = 1 To 12
            MyRead(i) = LineInput(fileNo)
        Next i
        FileClose(fileNo)
        ' The old file is deleted and recreated under the same name, so it ends up with exactly
        ' twelve lines even if it held more.
        Kill(f)

        ''Open file for writing.
        fileNo = FreeFile()
        FileOpen(fileNo, f, OpenMode.Output)
        ''Write string to file.
        For i = 1 To 12             ' データ行の整理と読み込み
            If i = 11 Then
                b = "1"
            Else
                b = MyRead(i)
            End If
            Print(fileNo, b & vbCrLf)
        Next i
        ''close file.
        FileClose(fileNo)
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "J-ばいぶるGREEK 自動更新中!!!"
        NotifyIcon1.BalloonTipText = "ファイルMyReadDb00を更新しました"
        NotifyIcon1.ShowBalloonTip(10000)

        '''''--- プロダクトの更新 ***
        FileName1 = "GalsaRex.exe"
        ' The executable is fetched after all data files and the ini rewrite; because a failed
        ' download ends the program, GalsaRex.exe is replaced only after every step before it has
        ' succeeded.
        FileLoc1 = My.Application.Info.DirectoryPath & "\" & FileName1
        WebName1 = "https://updates.example/jbible/2008/renew/exe/GalsaRex.exe"
        getFileWeb()

        Cursor.Current = Cursors.Default
        MsgBox("J-ばいぶるGREEKのﾌﾟﾛｸﾞﾗﾑが更新されました。ﾌﾟﾛｸﾞﾗﾑを再起動して下さい。", MsgBoxStyle.Information, jcbr)
        ' Closing the form and then clicking Button2 shows the splash screen and exits the
        ' application.
        Close()
        Button2.PerformClick()

    End Sub

    ''' <summary>
    ''' Shows SplashScreen2017 just long enough to paint it: Refresh forces drawing before Close and
    ''' Dispose remove it, and Application.Exit then ends the application.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim frm = New SplashScreen2017
        With frm
            .Show()         'Display the form
            .Refresh()      'Force the form to draw 
            .Close()
            .Dispose()
        End With

        Application.Exit()

    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    ''' <summary>
    ''' Checks for the JB2017 host first: if its exe exists, only Button4 is enabled; otherwise, if
    ''' the JB2008 exe exists, only Button1 is enabled. If neither exists, both buttons keep their
    ''' current Enabled state.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-----JB2008----対応
        f = My.Settings.SolmetixPath & "\JB2017\Jb2017.exe"
        If My.Computer.FileSystem.FileExists(f) Then
            Button4.Enabled = True
            Button1.Enabled = False
        Else
            f = My.Settings.SolmetixPath & "\JB2008\Jb2008.exe"
            If My.Computer.FileSystem.FileExists(f) Then
                Button1.Enabled = True
                Button4.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' When OmHelp is 1, the existing help form mcf1 is closed and nothing else happens; otherwise
    ''' a new helpForm is created and shown.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If OmHelp = 1 Then mcf1.Close()
        If OmHelp = 1 Then Exit Sub
        mcf1 = New helpForm
        mcf1.Show()
    End Sub

    ''' <summary>
    ''' JB2017 update: fetches only JCBRmpNT.mdb and the 2017 build of GalsaRex.exe, with
    ''' ProgressBar1 set to 1, 3 and 4 on a 0 to 4 scale.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Cursor.Current = Cursors.WaitCursor
        FileLoc1 = My.Application.Info.DirectoryPath & "\GalsaRex.exe"
        myFileVersionInfo1 = FileVersionInfo.GetVersionInfo(FileLoc1)
        Dt = myFileVersionInfo1.ProductVersion
        Box = ""
        Dim n As String
        Dim n_ As Long
        n_ = Len(Dt)
        For i = 1 To n_    ' "."の削除
            b = Mid(Dt, i, 1)
            If b = "." Then b = ""
            Box = Box + b
        Next
        n = Box              ' バージョン番号
        ProgressBar1.Maximum = 4
        ProgressBar1.Minimum = 0
        ' The modal message box blocks until the user confirms, so no download starts before then.
        MsgBox("JBGをJB2017用に、最新バージョンに書き換えます！")
        ProgressBar1.Value = 1


        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "J-ばいぶるGREEK 自動更新中!!!"
        NotifyIcon1.BalloonTipText = "重要ファイルインストール"
        NotifyIcon1.ShowBalloonTip(100000)


        ProgressBar1.Value = 3
        FileName1 = "JCBRmpNT.mdb"
        FileLoc1 = My.Application.Info.DirectoryPath & "\Db\" & FileName1
        ' The database comes from the 2017 folder in both this handler and Button5's.
        WebName1 = "http://updates.example/jbible/2008/renew/exe/2017/jbg/JCBRmpNT.mdb"
        getFileWeb()
        ProgressBar1.Value = 4
        FileName1 = "GalsaRex.exe"
        FileLoc1 = My.Application.Info.DirectoryPath & "\" & FileName1
        ' As in Button1, the executable is downloaded after the database, so it is replaced only
        ' if the database download succeeded.
        WebName1 = "https://updates.example/jbible/2008/renew/exe/2017/GalsaRex.exe"
        getFileWeb()

        Cursor.Current = Cursors.Default
        MsgBox("J-ばいぶるGREEKのﾌﾟﾛｸﾞﾗﾑがJB2017用に更新されました。ﾌﾟﾛｸﾞﾗﾑを再起動して下さい。", MsgBoxStyle.Information, jcbr)
        Close()
        Button2.PerformClick()

    End Sub

    Private Sub ToolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the news page through the system's default handler for http URLs.
        Process.Start("http://updates.example/jbible/2008/renew/news/jbg_new.htm")
    End Sub

    ''' <summary>
    ''' Counterpart of Button4 for JB2008: the same database from the 2017 folder, but GalsaRex.exe
    ''' from the non-2017 path; the Load handler neither enables nor disables Button5.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Cursor.Current = Cursors.WaitCursor
        FileLoc1 = My.Application.Info.DirectoryPath & "\GalsaRex.exe"
        myFileVersionInfo1 = FileVersionInfo.GetVersionInfo(FileLoc1)
        Dt = myFileVersionInfo1.ProductVersion
        Box = ""
        Dim n As String
        Dim n_ As Long
        n_ = Len(Dt)
        For i = 1 To n_    ' "."の削除
            b = Mid(Dt, i, 1)
            If b = "." Then b = ""
            Box = Box + b
        Next
        n = Box              ' バージョン番号
        ProgressBar1.Maximum = 4
        ProgressBar1.Minimum = 0
        MsgBox("JBGをJB2008対応の最新バージョンに書き換えます！")
        ProgressBar1.Value = 1


        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "J-ばいぶるGREEK 自動更新中!!!"
        NotifyIcon1.BalloonTipText = "重要ファイルインストール"
        NotifyIcon1.ShowBalloonTip(100000)


        ProgressBar1.Value = 3
        FileName1 = "JCBRmpNT.mdb"
        FileLoc1 = My.Application.Info.DirectoryPath & "\Db\" & FileName1
        WebName1 = "http://updates.example/jbible/2008/renew/exe/2017/jbg/JCBRmpNT.mdb"
        getFileWeb()
        ProgressBar1.Value = 4
        FileName1 = "GalsaRex.exe"
        FileLoc1 = My.Application.Info.DirectoryPath & "\" & FileName1
        ' This executable URL is the one Button1 uses, not the 2017 build fetched by Button4.
        WebName1 = "https://updates.example/jbible/2008/renew/exe/GalsaRex.exe"
        getFileWeb()

        Cursor.Current = Cursors.Default
        MsgBox("J-ばいぶるGREEKのﾌﾟﾛｸﾞﾗﾑがJB200用に更新されました。ﾌﾟﾛｸﾞﾗﾑを再起動して下さい。", MsgBoxStyle.Information, jcbr)
        Close()
        Button2.PerformClick()
    End Sub
End Class
