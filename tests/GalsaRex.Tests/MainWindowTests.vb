Imports System.IO
Imports System.Windows.Forms
Imports GalsaRex
Imports Xunit

''' <summary>
''' The main window (StartMDI_JB2) and the screens that its menu opens: the Bible-verse window, the
''' dictionary and the settings screen; and the call from JB2017 (BeginJB2_Form).
''' </summary>
<Collection("Program")>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets a fresh main
    ''' window, and Dispose closes it again.
    ''' </summary>
    Private ReadOnly Main As New StartMDI_JB2

    Public Sub New()
        ' The registration screen sets the host's folder at every start.
        UseHost(HostFolder)
        ' The program looks for the host's translations in the JB2017 folder under the host folder
        ' that UseHost has just selected.
        SetShared("変数_特殊", "strJB1Path", HostFolder & "\JB2017")
        ' Main is shown before any test runs, so menu clicks open their screens as MDI children of
        ' a visible parent.
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' OpenForms is copied to a list first because closing a form removes it from the
        ' collection while the loop runs. This also closes forms that a test opened outside Main,
        ' such as the second StartMDI_JB2.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
        ' Two tests change these files (a dictionary row and the saved settings), so they are put
        ' back for the tests that follow.
        Restore("Db/QualenixDic01.mdb")
        Restore("db/ini/MyReadDb00.ini")
    End Sub

    ''' <summary>
    ''' Items are found by caption plus "ToolStripMenuItem". For example, Menu("聖書", "KJV") finds
    ''' "聖書ToolStripMenuItem" and then its drop-down item "KJVToolStripMenuItem". With no item
    ''' given, the top item itself is returned, as for 設定.
    ''' </summary>
    Private Function Menu(ByVal top As String, Optional ByVal item As String = Nothing) As ToolStripMenuItem
        Dim topItem As ToolStripMenuItem = CType(Find(Of MenuStrip)(Main, "MenuStrip1").Items(top & "ToolStripMenuItem"), ToolStripMenuItem)
        If item Is Nothing Then Return topItem
        Return CType(topItem.DropDownItems(item & "ToolStripMenuItem"), ToolStripMenuItem)
    End Function

    ''' <summary>
    ''' This keeps MdiChildren's order, and the tests take Last() as the window that a click has
    ''' just opened.
    ''' </summary>
    Private Function Children(Of T As Form)() As T()
        Return Main.MdiChildren.OfType(Of T)().ToArray()
    End Function

    <Fact>
    Public Sub EachTranslationShowsTheVerse()
        ' Each Bible window reads CV when it opens, so the verse is set before any click.
        SetShared("変数_特殊", "CV", "Mat 5:3")
        ' In the test data, these eight translations hold a text of the form "verse （caption
        ' マタイ5:3）", and KJV holds the real verse.
        For Each caption As String In {"口語訳", "新共同訳", "新改訳", "新改訳改訂第3版", "TEV", "NKJV", "NIV", "LIB"}
            Menu("聖書", caption).PerformClick()
            Dim window As frm聖書ウインドウ = Children(Of frm聖書ウインドウ)().Last()
            Assert.Equal(caption, window.Text)
            Assert.Equal("Mat 5:3 （" & caption & " マタイ5:3）", Find(Of TextBox)(window, "TextBox1").Text)
        Next
        Menu("聖書", "KJV").PerformClick()
        Assert.Equal("Mat 5:3 Blessed are the poor in spirit: for theirs is the kingdom of heaven.", Find(Of TextBox)(Children(Of frm聖書ウインドウ)().Last(), "TextBox1").Text)
        ' There are 8 + 1 = 9 windows, so each click opens a new window instead of reusing one.
        Assert.Equal(9, Children(Of frm聖書ウインドウ)().Length)
    End Sub

    <Fact>
    Public Sub AVerseTheTranslationLacksLeavesTheWindowEmpty()
        SetShared("変数_特殊", "CV", "Rev 22:21")
        Menu("聖書", "KJV").PerformClick()
        Assert.Equal("", Find(Of TextBox)(Children(Of frm聖書ウインドウ)().Single(), "TextBox1").Text)
    End Sub

    <Fact>
    Public Sub CopyOfTheVerseTakesTheSelectionWithTheTitle()
        SetShared("変数_特殊", "CV", "Joh 3:16")
        Menu("聖書", "KJV").PerformClick()
        Dim text As TextBox = Find(Of TextBox)(Children(Of frm聖書ウインドウ)().Single(), "TextBox1")
        Dim copy As ToolStripItem = text.ContextMenuStrip.Items("選択ToolStripMenuItem")
        ' The clipboard is preset so the test can show that a copy with nothing selected leaves it
        ' unchanged.
        Clipboard.SetText("before")
        Using boxes As New MessageBoxes
            copy.PerformClick()
            Assert.Equal({"コピー範囲が指定されていません。"}, boxes.Texts)
        End Using
        Assert.Equal("before", Clipboard.GetText())
        ' The text starts "Joh 3:16 " (9 characters), so the 16 characters from index 9 are "For
        ' God so loved".
        text.Select(9, 16)
        Using boxes As New MessageBoxes
            copy.PerformClick()
            Assert.Equal({"選択された聖書情報をコピーしました。"}, boxes.Texts)
        End Using
        ' The copied text is the window title, a space and a line break, then the selection.
        Assert.Equal("KJV " & vbCrLf & "For God so loved", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub TheDictionaryOpensOnTheWordAskedFor()
        ' This adds word number 26, "agape", with an RTF body that reads "love".
        Execute(Path.Combine(Folder, "Db", "QualenixDic01.mdb"), "INSERT INTO QualenixDicF1 VALUES (1, '26', 'agape', '{\rtf1\ansi love\par}');")
        SetShared("変数_特殊", "strQualenixDicPath", Nothing)
        ' The answers are used in order: "agape" for the first input box and "26" for the second.
        Using boxes As New MessageBoxes("agape", "26")
            Menu("辞書を開く", "織田昭").PerformClick()
            Assert.Equal({"ギリシア語の単語を入力してください。", "単語の番号を入力してください。"}, boxes.Texts)
        End Using
        Dim window As frmQualenixDicForm = Children(Of frmQualenixDicForm)().Single()
        ' The open dictionary is also kept in 変数フォーム.mcfOdC.
        Assert.Same(window, Shared_("変数フォーム", "mcfOdC"))
        Assert.Equal("agape", Find(Of Label)(window, "Label1").Text)
        ' The RTF's \par adds a line break after "love", hence Trim.
        Assert.Equal("love", Find(Of RichTextBox)(window, "RichTextBox1").Text.Trim())
        ' The add-on's stand-in is not registered: its folder is not used.
        Assert.Null(Shared_("変数_特殊", "strQualenixDicPath"))
        ' Open already: the menu does not open another.
        Menu("辞書を開く", "織田昭").PerformClick()
        Assert.Single(Children(Of frmQualenixDicForm)())
    End Sub

    <Fact>
    Public Sub ARegisteredDictionaryIsReadFromItsFolder()
        Dim info As String = Path.Combine(BinFolder, "QualenixDic2008", "help", "support", "Odainfo.mdb")
        ' The shipped bytes are kept so that Finally restores the file even when an assertion
        ' fails.
        Dim shipped As Byte() = File.ReadAllBytes(info)
        Try
            ' Writing F2 of row 1 makes the add-on count as registered (see ModuleTests, where
            ' instQualenix turns True).
            Execute(info, "update info set F2 = '山田太郎' where ID = 1")
            Using New MessageBoxes("agape", "26")
                Menu("辞書を開く", "織田昭").PerformClick()
            End Using
            ' The path is joined with "/" as the program builds it.
            Assert.Equal(BinFolder & "/QualenixDic2008", Shared_("変数_特殊", "strQualenixDicPath"))
        Finally
            File.WriteAllBytes(info, shipped)
        End Try
    End Sub

    <Fact>
    Public Sub SettingsLoadAndSave()
        Menu("設定").PerformClick()
        Dim settings As frm設定 = Children(Of frm設定)().Single()
        ' The host has all nine translations; its MyABB.ini says "1" (KJV, NIV, LIB) and "0" (SNK2).
        Dim box = Function(name As String) Find(Of CheckBox)(settings, name)
        ' Enabled follows what the host has installed and what its MyABB.ini allows.
        Assert.True(box("CheckKUG").Enabled AndAlso box("CheckKJV").Enabled AndAlso box("CheckLIB").Enabled)
        Assert.False(box("CheckSNK2").Enabled)
        Assert.False(box("CheckTkM").Enabled)
        ' MyReadDb00.ini as it ships: 111000000110000.
        Assert.Equal({True, True, True, False, False, False, False, True, True},
                     {box("CheckKUG").Checked, box("CheckSKD").Checked, box("CheckSNK3").Checked, box("CheckNKJ").Checked,
                      box("CheckKJV").Checked, box("CheckNIV").Checked, box("CheckLIB").Checked, box("CheckMp").Checked, box("CheckGrM").Checked})
        ' Clearing SKD turns the second digit to 0, and setting KJV turns the sixth to 1:
        ' 111000000110000 becomes 101001000110000.
        box("CheckSKD").Checked = False
        box("CheckKJV").Checked = True
        Using boxes As New MessageBoxes
            Find(Of Button)(settings, "Button1").PerformClick()
            Assert.Equal({"この設定をファイルに保存しました。"}, boxes.Texts)
        End Using
        ' Button1 saves, reports, and then disposes the form.
        Assert.True(settings.IsDisposed)
        ' The ini holds one digit per line, so each character is compared with one line.
        Assert.Equal("101001000110000".Select(Function(c) CStr(c)), File.ReadAllLines(Path.Combine(Folder, "db", "ini", "MyReadDb00.ini")))
    End Sub

    <Fact>
    Public Sub TheOtherScreensOpenOnceEach()
        Dim items = {({"オプション", "音値表"}, GetType(音価表)), ({"オプション", "発音"}, GetType(サンプル発音学習画面)),
                     ({"オプション", "記号の意味"}, GetType(記号の意味)), ({"オプション", "キーボード対応表"}, GetType(GreekKeyForm01)),
                     ({"ヘルプ", "マニュアル"}, GetType(TreeHelpForm)), ({"追加研究ソフトの紹介", "辞典"}, GetType(広告辞典)),
                     ({"追加研究ソフトの紹介", "文法書"}, GetType(広告文法書)), ({"追加研究ソフトの紹介", "全巻朗読"}, GetType(広告全巻朗読))}
        For Each item In items
            Menu(item.Item1(0), item.Item1(1)).PerformClick()
            ' Each menu item is clicked twice; Assert.Single shows that the second click does not
            ' open a second screen.
            Menu(item.Item1(0), item.Item1(1)).PerformClick()
            Assert.Single(Main.MdiChildren, Function(child) child.GetType() Is item.Item2)
        Next
    End Sub

    <Fact>
    Public Sub TheCallFromJB2017OpensTheReadingScreen()
        ' The text "SMtJB2fJB1," marks the call from JB2017, and the verse after the comma becomes
        ' CV.
        Clipboard.SetText("SMtJB2fJB1,Mat 5:3")
        Dim begin As New BeginJB2_Form
        begin.Show()
        Dim screen As frm原書講読画面 = CType(Shared_("変数フォーム", "WINrDb0"), frm原書講読画面)
        ' Minimized, as far as a display with no window manager can show it.
        Assert.True(screen.Visible)
        Assert.Equal("Mat 5:3", Shared_("変数_特殊", "CV"))
        Assert.True(CBool(Shared_("変数_特殊", "GetDataJB1")))
        ' BeginJB2_Form disposes itself once it has handed on.
        Assert.True(begin.IsDisposed)
    End Sub

    <Fact>
    Public Sub WithoutTheCallTheMainWindowOpens()
        ' Without the marker, the clipboard text is not used: CV becomes "Mat 1:1", not "Rom 1:1".
        Clipboard.SetText("Rom 1:1")
        Dim begin As New BeginJB2_Form
        begin.Show()
        ' A second main window opens beside Main, and Dispose closes it.
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(form) form.GetType() Is GetType(StartMDI_JB2) AndAlso form IsNot Main)
        Assert.Equal("Mat 1:1", Shared_("変数_特殊", "CV"))
        Assert.False(CBool(Shared_("変数_特殊", "GetDataJB1")))
    End Sub
End Class
