Imports System.IO
Imports System.Windows.Forms
Imports GalsaRex
Imports Xunit

''' <summary>
''' The help manual (TreeHelpForm), the info and ad windows that the main window's menu opens, and
''' the grammar pages, shown as the grammar viewer (not part of this code) would show them.
''' </summary>
<Collection("Program")>
Public Class HelpTests
    Implements IDisposable

    ''' <summary>
    ''' Found rather than created: the constructor shows BeginJB2_Form and then takes the one
    ''' StartMDI_JB2 among the open forms.
    ''' </summary>
    Private ReadOnly Main As StartMDI_JB2

    ''' <summary>
    ''' The main window as the program opens it: BeginJB2_Form shows StartMDI_JB2's default instance,
    ''' the MDI parent of the manual's own windows.
    ''' </summary>
    Public Sub New()
        Clipboard.SetText("Mat 1:1")
        ' Calls Show on a new instance without keeping a variable for it.
        Call New BeginJB2_Form().Show()
        ' Single fails when no main window or more than one is open.
        Main = Application.OpenForms.OfType(Of StartMDI_JB2)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copied into a list first, because closing a form removes it from Application.OpenForms
        ' during the loop.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub

    ''' <summary>
    ''' Clicks menu item names without their "ToolStripMenuItem" suffix: ("ヘルプ", "マニュアル") clicks
    ''' マニュアルToolStripMenuItem under ヘルプToolStripMenuItem, and the one MDI child of type T is
    ''' returned; Single fails when the click opened none or more than one.
    ''' </summary>
    Private Function Open(Of T As Form)(ByVal top As String, ByVal item As String) As T
        Dim topItem As ToolStripMenuItem = CType(Find(Of MenuStrip)(Main, "MenuStrip1").Items(top & "ToolStripMenuItem"), ToolStripMenuItem)
        topItem.DropDownItems(item & "ToolStripMenuItem").PerformClick()
        Return Main.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' The windows shown here set their flag to 1 on Load and 0 on FormClosed, as オンラインサポートの方法 and
    ''' helpForm do.
    ''' </summary>
    Private Shared Function Flag(ByVal name As String) As Integer
        Return CInt(Shared_("変数フォーム", name))
    End Function

    ''' <summary>
    ''' Looks up the node by its Name key through the whole tree, so the key must occur exactly
    ''' once.
    ''' </summary>
    Private Shared Function Node(ByVal manual As TreeHelpForm, ByVal name As String) As TreeNode
        Return Find(Of TreeView)(manual, "TreeView1").Nodes.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' Setting SelectedNode raises the tree's selection events, so the page pane is read after the
    ''' window has reacted to the choice.
    ''' </summary>
    Private Shared Function Choose(ByVal manual As TreeHelpForm, ByVal name As String) As String
        Find(Of TreeView)(manual, "TreeView1").SelectedNode = Node(manual, name)
        Return Find(Of RichTextBox)(manual, "RichTextBox1").Text.Trim()
    End Function

    <Fact>
    Public Sub TheManualShowsThePageOfTheChosenNode()
        Dim manual As TreeHelpForm = Open(Of TreeHelpForm)("ヘルプ", "マニュアル")
        ' These groups are expected to be open already when the manual opens.
        For Each group As String In {"R00", "G00", "OP00", "H00", "Appendix", "OLM"}
            Assert.True(Node(manual, group).IsExpanded)
        Next
        Assert.Equal("品詞色分け機能", Choose(manual, "R01"))
        Assert.Equal("はじめに", Choose(manual, "intro"))
        Assert.Equal("電子メールによるサポートの書式", Choose(manual, "H02-1"))
        ' The splash window was up while the page loaded, and is closed again.
        Assert.True(CType(Shared_("変数フォーム", "WinSpNode"), Form).IsDisposed)
        ' The splash window's flag is back at 0 once it is closed.
        Assert.Equal(0, Flag("oMSpNode"))
        ' The Appendix and OLM group nodes leave the page pane empty.
        Assert.Equal("", Choose(manual, "Appendix"))
        Assert.Equal("", Choose(manual, "OLM"))
    End Sub

    <Fact>
    Public Sub TheOnlineManualOpensOneWindowOnItsAddress()
        Dim manual As TreeHelpForm = Open(Of TreeHelpForm)("ヘルプ", "マニュアル")
        ' Each pair is a node key and the tail of the address that is appended to the manual
        ' site's base address.
        Dim addresses = {("M1004", "www/jbg_menuAdd.htm#add01"), ("M1005-1", "www/manual2/addma/1005/"),
                         ("M1009-1", "www/manual2/addma/1009/"), ("M1013-1", "www/manual2/addma/1013/manual02.htm")}
        For Each address In addresses
            ' Choosing an online node leaves the pane on the "はじめに" page while the web window
            ' opens.
            Assert.Equal("はじめに", Choose(manual, address.Item1))
            ' Single after each of the four choices means the choices never leave a second
            ' Web追加マニュアル window open.
            Dim web As Web追加マニュアル = Main.MdiChildren.OfType(Of Web追加マニュアル)().Single()
            Assert.Equal("http://www.manual-site.example/jbible/2008/renew/" & address.Item2,
                         CType(Find(Of StatusStrip)(web, "StatusStrip1").Items("ToolStripStatusLabel1"), ToolStripStatusLabel).Text)
            Assert.Equal(1, Flag("oMWam"))
        Next
    End Sub

    <Fact>
    Public Sub TheOldManualOpensOnlyOnYes()
        Dim manual As TreeHelpForm = Open(Of TreeHelpForm)("ヘルプ", "マニュアル")
        ' Answering No means the question is shown once and no PDF window opens.
        Using boxes As New MessageBoxes(DialogResult.No)
            Assert.Equal("", Choose(manual, "AppendixOld"))
            Assert.Equal({"旧JB2ndのPDFマニュアルを開きますか？"}, boxes.Texts)
        End Using
        Assert.Empty(Main.MdiChildren.OfType(Of WebFormJB2Pdf)())
        ' Moves the selection away, so choosing AppendixOld again is a new selection and asks once
        ' more.
        Choose(manual, "R01")
        Using New MessageBoxes(DialogResult.Yes)
            Assert.Equal("はじめに", Choose(manual, "AppendixOld"))
        End Using
        Assert.Single(Main.MdiChildren.OfType(Of WebFormJB2Pdf)())
        Assert.Equal(1, Flag("oMpdf"))
    End Sub

    <Fact>
    Public Sub OnlineSupportOpensItsLocalPage()
        Dim manual As TreeHelpForm = Open(Of TreeHelpForm)("ヘルプ", "マニュアル")
        Assert.Equal("はじめに", Choose(manual, "AppendixHelp"))
        Assert.Single(Main.MdiChildren.OfType(Of オンラインサポートの方法)())
        Assert.Equal(1, Flag("oMwos"))
        ' The path keeps backslashes, like the database paths; it is checked with the backslashes
        ' turned into "/" so the file can be found on a system using "/".
        Dim page As String = CStr(Shared_("変数_特殊", "FileLoc1"))
        Assert.Equal(Folder & "\www\jb1st2007_01.htm", page)
        Assert.True(File.Exists(page.Replace("\", "/")))
    End Sub

    <Fact>
    Public Sub TheInfoWindowsKeepTheirFlagWhileShown()
        ' Each entry holds the menu item, the form type it must open and the name of that form's
        ' flag.
        Dim windows = {("音値表", GetType(音価表), "oMonKa"), ("発音", GetType(サンプル発音学習画面), "oMsGKph"),
                       ("記号の意味", GetType(記号の意味), "oMkigo"), ("キーボード対応表", GetType(GreekKeyForm01), "oMGkey")}
        For Each window In windows
            Dim info As Form = Open(Of Form)("オプション", window.Item1)
            Assert.IsType(window.Item2, info)
            Assert.Equal(1, Flag(window.Item3))
            ' Closing the window must set its flag back to 0 before the next window is opened.
            info.Close()
            Assert.Equal(0, Flag(window.Item3))
        Next
        Dim signs As 記号の意味 = Open(Of 記号の意味)("オプション", "記号の意味")
        ' The window opens with nothing selected in TextBox1.
        Assert.Equal(0, Find(Of TextBox)(signs, "TextBox1").SelectionLength)
        ' Each letter key of the keyboard chart shows its own glyphs, small and capital.
        Dim chart As GreekKeyForm01 = Open(Of GreekKeyForm01)("オプション", "キーボード対応表")
        ' Without Option Compare Text, Like "[a-z]" matches only a group text of one lowercase
        ' letter; each key's controls must show that letter and its capital, in that order.
        For Each key As GroupBox In chart.Controls.OfType(Of GroupBox)().Where(Function(group) group.Text Like "[a-z]")
            Assert.Equal({key.Text, key.Text.ToUpper()}, key.Controls.Cast(Of Control)().Select(Function(glyph) glyph.Text))
        Next
    End Sub

    <Fact>
    Public Sub TheAdWindowsShowTheirPage()
        ' Each entry holds the menu item, the form type, its flag name and the page file under
        ' Folder\www\qualenix that f must hold.
        Dim ads = {("辞典", GetType(広告辞典), "oMc01", "dic.htm"), ("文法書", GetType(広告文法書), "oMc02", "grm.htm"),
                   ("全巻朗読", GetType(広告全巻朗読), "oMc03", "gph.htm")}
        For Each ad In ads
            Dim window As Form = Open(Of Form)("追加研究ソフトの紹介", ad.Item1)
            Assert.IsType(ad.Item2, window)
            ' Every ad window has the same title.
            Assert.Equal("追加研究ソフトの紹介 J-ばいぶるGREEK", window.Text)
            Assert.Equal(Folder & "\www\qualenix\" & ad.Item4, Shared_("変数_特殊", "f"))
            Assert.Equal(1, Flag(ad.Item3))
            window.Close()
            Assert.Equal(0, Flag(ad.Item3))
        Next
    End Sub

    ''' <summary>
    ''' What the grammar viewer does to show a page.
    ''' </summary>
    Private Shared Function ShowPage(ByVal page As Form, ByVal registered As Boolean) As Form
        ' The topic becomes the window title, and intPnf 12 is the page the neighbouring pages
        ' count from.
        SetShared("変数追加", "strKaTopicN", "冠詞")
        SetShared("変数追加", "intPnf", 12)
        SetShared("変数追加", "strRtfN", "{\rtf1\ansi The article\par}")
        ' An empty grammar path makes the page window add "【サンプル版】" to its title, as the second
        ' page below shows.
        SetShared("変数_特殊", "strQualenixGrMPath", If(registered, Folder, ""))
        page.Show()
        Return page
    End Function

    Private Shared Function Status(ByVal page As Form) As String
        Return Find(Of StatusStrip)(page, "StatusStrip1").Items("ToolStripStatusLabel2").Text
    End Function

    <Fact>
    Public Sub TheGrammarPagesShowThePageBeforeAndAfter()
        Dim nextPage As Form = ShowPage(New frm文法書Rtf次Page, True)
        Assert.Equal("冠詞", nextPage.Text)
        ' Worked: intPnf 12 gives 【13頁】 for the page after, and 【11頁】 for the page before.
        Assert.Equal("   【13頁】", Status(nextPage))
        Assert.Equal("The article", Find(Of RichTextBox)(nextPage, "RichTextBox1").Text.Trim())
        ' Shared_ reads this window's flag as set on Load.
        Assert.Equal(1, CInt(Shared_("変数追加", "oMrtfPage1")))
        Dim pageBefore As Form = ShowPage(New frm文法書Rtf前Page, False)
        Assert.Equal("冠詞　【サンプル版】", pageBefore.Text)
        Assert.Equal("   【11頁】", Status(pageBefore))
    End Sub

    <Fact>
    Public Sub TheGrammarPageCopiesTheSelectionWithTheCitation()
        Dim page As Form = ShowPage(New frm文法書Rtf前Page, True)
        Dim text As RichTextBox = Find(Of RichTextBox)(page, "RichTextBox1")
        ' Selects the whole text through the box's own context menu, as a user would.
        text.ContextMenuStrip.Items("全選択ToolStripMenuItem").PerformClick()
        Assert.Equal(text.Text.TrimEnd(), text.SelectedText.TrimEnd())
        Using boxes As New MessageBoxes
            text.ContextMenuStrip.Items("選択ToolStripMenuItem").PerformClick()
            Assert.Equal({"文法書情報をRTFコピーしました。"}, boxes.Texts)
        End Using
        ' Mono's RichTextBox writes the citation's Japanese in a form that it does not read back: the
        ' test looks for its page number before the selection.
        Dim copied As String = New RichTextBox With {.Rtf = Clipboard.GetText(TextDataFormat.Rtf)}.Text
        ' The page number 11 must be found, and at or before the start of the copied selection.
        Assert.InRange(copied.IndexOf("11"), 0, copied.IndexOf("The article"))
    End Sub
End Class
