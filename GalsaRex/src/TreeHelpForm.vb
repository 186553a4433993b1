''' <summary>
''' Shows a help manual as a tree of topics, loading the RTF page for the selected topic into the
''' rich text box. Selecting a node runs the AfterSelect handler, which stores the node's Name in
''' the shared strNodeName, shows a splash window, and calls setNode. setNode maps that name either
''' to a file under the application's help\manual folder or to a helper that opens a separate MDI
''' child window and shows the cover page here. Open windows are tracked through shared 0/1 flags
''' and window variables, such as oMtHelp, oMWam, oMpdf and oMwos, which other code can read.
''' </summary>
Public Class TreeHelpForm

    ''' <summary>
    ''' Clears the open flag that the Load handler sets to 1, so the flag reads 0 once this form is
    ''' gone.
    ''' </summary>
    Private Sub TreeHelpForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oMtHelp = 0
    End Sub

    Private Sub TreeHelpForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oMtHelp = 1

        Dim TN_R00 As TreeNode
        Dim TN_G00 As TreeNode
        Dim TN_OP00 As TreeNode
        Dim TN_H00 As TreeNode
        Dim TN_Appendix As TreeNode
        Dim TN_OLM As TreeNode

        ' The string indexer looks up top-level nodes by key and returns Nothing for a missing
        ' key, so each of these six names must exist as a root node or the Expand calls below
        ' fail.
        TN_R00 = TreeView1.Nodes.Item("R00")
        TN_G00 = TreeView1.Nodes.Item("G00")
        TN_OP00 = TreeView1.Nodes.Item("OP00")
        TN_H00 = TreeView1.Nodes.Item("H00")
        TN_Appendix = TreeView1.Nodes.Item("Appendix")
        TN_OLM = TreeView1.Nodes.Item("OLM")

        ' Expanding each root makes every second-level topic visible as soon as the form opens.
        TN_R00.Expand()
        TN_G00.Expand()
        TN_OP00.Expand()
        TN_H00.Expand()
        TN_Appendix.Expand()
        TN_OLM.Expand()

    End Sub

    ''' <summary>
    ''' Runs on every selection change and shows the page chosen for the new node.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' While the shared Working flag is True, selections are ignored and the current text stays
        ' on screen.
        If (Working = True) Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        ' Clearing first means a node with no mapped file, or a declined prompt in DspOldManual,
        ' leaves the box empty and does not keep the previous topic.
        Me.RichTextBox1.Text = ""

        ' setNode reads this shared variable instead of taking a parameter, so it must be set
        ' before the call.
        strNodeName = Me.TreeView1.SelectedNode.Name

        ' When oMSpNode is 1, no new splash is created and the existing WinSpNode is used, so it
        ' is closed below either way.
        If oMSpNode = 1 Then
        Else
            WinSpNode = New SplashTreeNode
            WinSpNode.MdiParent = StartMDI_JB2
            WinSpNode.Show()
        End If

        setNode()

        ' Closes the splash once loading finishes, because setNode's LoadFile calls run on the UI
        ' thread and block until done.
        WinSpNode.Close()
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Matches names exactly and case-sensitively, for example "R03-1" loads
    ''' DirectoryPath\help\manual\jbg_r03-1.rtf, while "r03-1" falls to Case Else and loads nothing.
    ''' </summary>
    Private Sub setNode()
        Dim strLoc As String
        Dim strFile As String

        ' Ends with a backslash so a bare file name can be appended directly.
        strLoc = My.Application.Info.DirectoryPath & "\help" & "\manual" & "\"

        Select Case strNodeName
            Case "intro" : strFile = "jbg_cover.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R00" : strFile = "jbg_r00.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R01" : strFile = "jbg_r01.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R02" : strFile = "jbg_r02.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R03" : strFile = "jbg_r03.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R03-1" : strFile = "jbg_r03-1.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R03-2" : strFile = "jbg_r03-2.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R03-3" : strFile = "jbg_r03-3.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R04" : strFile = "jbg_r04.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R04-1" : strFile = "jbg_r04-1.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R04-2" : strFile = "jbg_r04-2.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R04-3" : strFile = "jbg_r04-3.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R04-4" : strFile = "jbg_r04-4.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R05" : strFile = "jbg_r05.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R06" : strFile = "jbg_r06.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "R07" : strFile = "jbg_r07.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "G00" : strFile = "jbg_g00.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "G01" : strFile = "jbg_g01.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "G02" : strFile = "jbg_g02.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP00" : strFile = "jbg_op00.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP01" : strFile = "jbg_op01.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP01-1" : strFile = "jbg_op01-1.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP01-2" : strFile = "jbg_op01-2.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP02" : strFile = "jbg_op02.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP02-1" : strFile = "jbg_op02-1.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP02-2" : strFile = "jbg_op02-2.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP03" : strFile = "jbg_op03.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP03-1" : strFile = "jbg_op03-1.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP03-2" : strFile = "jbg_op03-2.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP04" : strFile = "jbg_op04.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP04-1" : strFile = "jbg_op04-1.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP04-2" : strFile = "jbg_op04-2.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP05" : strFile = "jbg_op05.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "OP06" : strFile = "jbg_op06.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "H00" : strFile = "jbg_h00.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "H01" : strFile = "jbg_h01.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "H02" : strFile = "jbg_h02.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "H02-1" : strFile = "jbg_h02-1.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "H02-2" : strFile = "jbg_h02-2.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "H03" : strFile = "jbg_h03.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            Case "X00" : strFile = "jbg_x00.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            ' The two appendix nodes open other windows and do not load a topic file in this case;
            ' each helper then loads the cover page itself.
            Case "AppendixHelp" : OpenHelpOnLine()
            Case "AppendixOld" : DspOldManual()
            Case "SP" : strFile = "jbg_sp.rtf"
                RichTextBox1.LoadFile(strLoc & strFile)
            ' These four nodes open web pages in a separate window, and each handler also resets
            ' this box to the cover page.
            Case "M1004" : WebJBG1004()
            Case "M1005-1" : WebJBG1005()
            Case "M1009-1" : WebJBG1009()
            Case "M1013-1" : WebJBG1013()
            ' Any other name, such as a node whose Name has no match here, leaves the box blank.
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' The four Web handlers differ only in the address; each shows the cover page here and then
    ''' opens a fresh browser window.
    ''' </summary>
    Private Sub WebJBG1013()
        Dim strLoc As String
        Dim strFile As String
        Dim Loc As String

        strLoc = My.Application.Info.DirectoryPath & "\help" & "\manual" & "\"
        strFile = "jbg_cover.rtf"
        RichTextBox1.LoadFile(strLoc & strFile)

        Loc = "http://www.manual-site.example/jbible/2008/renew/www/manual2/addma/1013/manual02.htm"
        ' A previous window is closed only when the oMWam flag is 1, so at most one such browser
        ' window is open from here at a time.
        If oMWam = 1 Then
            WinWam.Close()
        End If
        ' A new form is created every time instead of reusing the old one, so the page always
        ' starts fresh at Loc.
        WinWam = New Web追加マニュアル
        WinWam.WebBrowser1.Navigate(Loc)
        WinWam.MdiParent = StartMDI_JB2
        ' Shows the requested address in the status strip so the user can see which page was asked
        ' for.
        WinWam.ToolStripStatusLabel1.Text = Loc
        WinWam.Show()
    End Sub

    ''' <summary>
    ''' Same steps as WebJBG1013, with a folder address ending in a slash instead of a named page.
    ''' </summary>
    Private Sub WebJBG1009()
        Dim strLoc As String
        Dim strFile As String
        Dim Loc As String

        strLoc = My.Application.Info.DirectoryPath & "\help" & "\manual" & "\"
        strFile = "jbg_cover.rtf"
        RichTextBox1.LoadFile(strLoc & strFile)

        Loc = "http://www.manual-site.example/jbible/2008/renew/www/manual2/addma/1009/"
        If oMWam = 1 Then
            WinWam.Close()
        End If
        WinWam = New Web追加マニュアル
        WinWam.WebBrowser1.Navigate(Loc)
        WinWam.MdiParent = StartMDI_JB2
        WinWam.ToolStripStatusLabel1.Text = Loc
        WinWam.Show()
    End Sub

    ''' <summary>
    ''' Same steps as WebJBG1013, pointing at a different manual folder.
    ''' </summary>
    Private Sub WebJBG1005()
        Dim strLoc As String
        Dim strFile As String
        Dim Loc As String

        strLoc = My.Application.Info.DirectoryPath & "\help" & "\manual" & "\"
        strFile = "jbg_cover.rtf"
        RichTextBox1.LoadFile(strLoc & strFile)

        Loc = "http://www.manual-site.example/jbible/2008/renew/www/manual2/addma/1005/"
        If oMWam = 1 Then
            WinWam.Close()
        End If
        WinWam = New Web追加マニュアル
        WinWam.WebBrowser1.Navigate(Loc)
        WinWam.MdiParent = StartMDI_JB2
        WinWam.ToolStripStatusLabel1.Text = Loc
        WinWam.Show()
    End Sub

    ''' <summary>
    ''' Same steps as WebJBG1013, but the address carries a fragment so the browser jumps to an
    ''' anchor inside the page.
    ''' </summary>
    Private Sub WebJBG1004()
        Dim strLoc As String
        Dim strFile As String
        Dim Loc As String

        strLoc = My.Application.Info.DirectoryPath & "\help" & "\manual" & "\"
        strFile = "jbg_cover.rtf"
        RichTextBox1.LoadFile(strLoc & strFile)

        Loc = "http://www.manual-site.example/jbible/2008/renew/www/jbg_menuAdd.htm#add01"
        If oMWam = 1 Then
            WinWam.Close()
        End If
        WinWam = New Web追加マニュアル
        WinWam.WebBrowser1.Navigate(Loc)
        WinWam.MdiParent = StartMDI_JB2
        WinWam.ToolStripStatusLabel1.Text = Loc
        WinWam.Show()
    End Sub

    ''' <summary>
    ''' Opens the PDF manual window only after the user confirms.
    ''' </summary>
    Private Sub DspOldManual()
        Dim strLoc As String
        Dim strFile As String

        strLoc = My.Application.Info.DirectoryPath & "\help" & "\manual" & "\"

        ' The answer goes into the shared response variable; only vbYes continues, while No leaves
        ' the box empty as cleared by AfterSelect.
        response = MsgBox("旧JB2ndのPDFマニュアルを開きますか？", MsgBoxStyle.YesNo, jcbr)
        If response = vbYes Then

            ' Closes a previous PDF window first when the oMpdf flag is 1, so the new one replaces
            ' it.
            If oMpdf = 1 Then
                WinPdf.Close()
            End If
            WinPdf = New WebFormJB2Pdf
            WinPdf.MdiParent = StartMDI_JB2
            WinPdf.Show()

            ' The cover page is loaded only on the Yes path, after the PDF window is shown.
            strFile = "jbg_cover.rtf"
            RichTextBox1.LoadFile(strLoc & strFile)
        End If
    End Sub

    ''' <summary>
    ''' Opens a local HTML page from the application folder in a new browser window and resets this
    ''' box to the cover page.
    ''' </summary>
    Private Sub OpenHelpOnLine()
        Dim strLoc As String
        Dim strFile As String

        strLoc = My.Application.Info.DirectoryPath & "\help" & "\manual" & "\"

        ' Stored in the shared FileLoc1, and points under the application's www folder, not the
        ' help\manual folder used for the RTF pages.
        FileLoc1 = My.Application.Info.DirectoryPath & "\www\jb1st2007_01.htm"
        ' As with the other windows, an existing window is closed only when its oMwos flag is 1,
        ' before a new one is made.
        If oMwos = 1 Then
            Winwos.Close()
        End If
        Winwos = New オンラインサポートの方法
        Winwos.WebBrowser1.Navigate(FileLoc1)
        Winwos.MdiParent = StartMDI_JB2
        Winwos.Show()

        ' Loaded after the window is shown, so the help box returns to the cover while the local
        ' page is displayed in the other window.
        strFile = "jbg_cover.rtf"
        RichTextBox1.LoadFile(strLoc & strFile)

    End Sub

End Class
