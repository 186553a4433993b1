<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TreeHelpForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("はじめに")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("品詞色分け機能")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("文法解析ノート")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("簡易辞書")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Thayer　Lexicon")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("織田昭「新約聖書ギリシア語小辞典」")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("辞書を開く", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5, TreeNode6})
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("前後単語の検索")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("動詞変化の分析")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("絞込み検索")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("結果のコピー")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("コンコルダンスを開く ", New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode9, TreeNode10, TreeNode11})
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("「設定」ボタン ")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("「文法解析」ボタン")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("「コピー」ボタン")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("原書講読画面", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode7, TreeNode12, TreeNode13, TreeNode14, TreeNode15})
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("総合単語研究")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("動詞変化の研究")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("文法研究", New System.Windows.Forms.TreeNode() {TreeNode17, TreeNode18})
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("音値表")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("発音")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ギリシア語文字", New System.Windows.Forms.TreeNode() {TreeNode20, TreeNode21})
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("単語一覧表")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("音声ファイル")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("基本単語", New System.Windows.Forms.TreeNode() {TreeNode23, TreeNode24})
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("記号の意味")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("英日記号対応表")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("文法解析", New System.Windows.Forms.TreeNode() {TreeNode26, TreeNode27})
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("日本語-ギリシア語検索")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ギリシア語文字列検索")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("検索", New System.Windows.Forms.TreeNode() {TreeNode29, TreeNode30})
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ユーザー辞書")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("キーボード対応表")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("オプション", New System.Windows.Forms.TreeNode() {TreeNode22, TreeNode25, TreeNode28, TreeNode31, TreeNode32, TreeNode33})
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("マニュアル")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("電子メールによるサポートの書式")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("オンライン・サポート")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("サポート", New System.Windows.Forms.TreeNode() {TreeNode36, TreeNode37})
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("バージョン情報")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ヘルプ", New System.Windows.Forms.TreeNode() {TreeNode35, TreeNode38, TreeNode39})
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("終了")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("連節番号の聖書テキストの表示")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("オンラインQ&A")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("JB2 PDFマニュアル")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("付録", New System.Windows.Forms.TreeNode() {TreeNode42, TreeNode43, TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("「自動修復」1.0.0.4.")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("「文法情報・文法書履歴」1.0.0.5.")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("「塚本訳・ラテン語聖書の表示」1.0.0.9.")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("「簡易辞書に回数を追加」1.0.1.3.")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("オンライン追加マニュアル", New System.Windows.Forms.TreeNode() {TreeNode46, TreeNode47, TreeNode48, TreeNode49})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TreeHelpForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.RichTextBox1)
        Me.SplitContainer1.Panel2.Margin = New System.Windows.Forms.Padding(3)
        Me.SplitContainer1.Size = New System.Drawing.Size(866, 594)
        Me.SplitContainer1.SplitterDistance = 268
        Me.SplitContainer1.TabIndex = 0
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.ImageKey = "NewInfo.ico"
        TreeNode1.Name = "intro"
        TreeNode1.SelectedImageKey = "NewInfo.ico"
        TreeNode1.Text = "はじめに"
        TreeNode2.Name = "R01"
        TreeNode2.Text = "品詞色分け機能"
        TreeNode3.Name = "R02"
        TreeNode3.Text = "文法解析ノート"
        TreeNode4.Name = "R03-1"
        TreeNode4.Text = "簡易辞書"
        TreeNode5.ImageKey = "(既定値)"
        TreeNode5.Name = "R03-2"
        TreeNode5.SelectedImageKey = "(既定値)"
        TreeNode5.Text = "Thayer　Lexicon"
        TreeNode6.Name = "R03-3"
        TreeNode6.Text = "織田昭「新約聖書ギリシア語小辞典」"
        TreeNode7.ImageKey = "(既定値)"
        TreeNode7.Name = "R03"
        TreeNode7.SelectedImageKey = "(既定値)"
        TreeNode7.Text = "辞書を開く"
        TreeNode8.Name = "R04-1"
        TreeNode8.Text = "前後単語の検索"
        TreeNode9.Name = "R04-2"
        TreeNode9.Text = "動詞変化の分析"
        TreeNode10.Name = "R04-3"
        TreeNode10.Text = "絞込み検索"
        TreeNode11.Name = "R04-4"
        TreeNode11.Text = "結果のコピー"
        TreeNode12.ImageKey = "(既定値)"
        TreeNode12.Name = "R04"
        TreeNode12.SelectedImageKey = "(既定値)"
        TreeNode12.Text = "コンコルダンスを開く "
        TreeNode13.Name = "R05"
        TreeNode13.Text = "「設定」ボタン "
        TreeNode14.Name = "R06"
        TreeNode14.Text = "「文法解析」ボタン"
        TreeNode15.Name = "R07"
        TreeNode15.Text = "「コピー」ボタン"
        TreeNode16.ImageKey = "1.png"
        TreeNode16.Name = "R00"
        TreeNode16.SelectedImageKey = "1.png"
        TreeNode16.Text = "原書講読画面"
        TreeNode17.ImageKey = "(既定値)"
        TreeNode17.Name = "G01"
        TreeNode17.SelectedImageKey = "(既定値)"
        TreeNode17.Text = "総合単語研究"
        TreeNode18.ImageKey = "(既定値)"
        TreeNode18.Name = "G02"
        TreeNode18.SelectedImageKey = "(既定値)"
        TreeNode18.Text = "動詞変化の研究"
        TreeNode19.ImageKey = "2.png"
        TreeNode19.Name = "G00"
        TreeNode19.SelectedImageKey = "2.png"
        TreeNode19.Text = "文法研究"
        TreeNode20.Name = "OP01-1"
        TreeNode20.Text = "音値表"
        TreeNode21.Name = "OP01-2"
        TreeNode21.Text = "発音"
        TreeNode22.Name = "OP01"
        TreeNode22.Text = "ギリシア語文字"
        TreeNode23.Name = "OP02-1"
        TreeNode23.Text = "単語一覧表"
        TreeNode24.Name = "OP02-2"
        TreeNode24.Text = "音声ファイル"
        TreeNode25.Name = "OP02"
        TreeNode25.Text = "基本単語"
        TreeNode26.Name = "OP03-1"
        TreeNode26.Text = "記号の意味"
        TreeNode27.Name = "OP03-2"
        TreeNode27.Text = "英日記号対応表"
        TreeNode28.Name = "OP03"
        TreeNode28.Text = "文法解析"
        TreeNode29.Name = "OP04-1"
        TreeNode29.Text = "日本語-ギリシア語検索"
        TreeNode30.Name = "OP04-2"
        TreeNode30.Text = "ギリシア語文字列検索"
        TreeNode31.Name = "OP04"
        TreeNode31.Text = "検索"
        TreeNode32.Name = "OP05"
        TreeNode32.Text = "ユーザー辞書"
        TreeNode33.Name = "OP06"
        TreeNode33.Text = "キーボード対応表"
        TreeNode34.ImageKey = "3.png"
        TreeNode34.Name = "OP00"
        TreeNode34.SelectedImageKey = "3.png"
        TreeNode34.Text = "オプション"
        TreeNode35.Name = "H01"
        TreeNode35.Text = "マニュアル"
        TreeNode36.Name = "H02-1"
        TreeNode36.Text = "電子メールによるサポートの書式"
        TreeNode37.Name = "H02-2"
        TreeNode37.Text = "オンライン・サポート"
        TreeNode38.Name = "H02"
        TreeNode38.Text = "サポート"
        TreeNode39.Name = "H03"
        TreeNode39.Text = "バージョン情報"
        TreeNode40.ImageKey = "3.png"
        TreeNode40.Name = "H00"
        TreeNode40.SelectedImageKey = "3.png"
        TreeNode40.Text = "ヘルプ"
        TreeNode41.ImageKey = "10.png"
        TreeNode41.Name = "X00"
        TreeNode41.SelectedImageKey = "10.png"
        TreeNode41.Text = "終了"
        TreeNode42.Name = "SP"
        TreeNode42.Text = "連節番号の聖書テキストの表示"
        TreeNode43.Name = "AppendixHelp"
        TreeNode43.Text = "オンラインQ&A"
        TreeNode44.Name = "AppendixOld"
        TreeNode44.Text = "JB2 PDFマニュアル"
        TreeNode45.Name = "Appendix"
        TreeNode45.Text = "付録"
        TreeNode46.Name = "M1004"
        TreeNode46.Text = "「自動修復」1.0.0.4."
        TreeNode47.Name = "M1005-1"
        TreeNode47.Text = "「文法情報・文法書履歴」1.0.0.5."
        TreeNode48.Name = "M1009-1"
        TreeNode48.Text = "「塚本訳・ラテン語聖書の表示」1.0.0.9."
        TreeNode49.Name = "M1013-1"
        TreeNode49.Text = "「簡易辞書に回数を追加」1.0.1.3."
        TreeNode50.Name = "OLM"
        TreeNode50.Text = "オンライン追加マニュアル"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode16, TreeNode19, TreeNode34, TreeNode40, TreeNode41, TreeNode45, TreeNode50})
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(268, 594)
        Me.TreeView1.TabIndex = 2
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "ブランク.png")
        Me.ImageList1.Images.SetKeyName(1, "JB3.ICO")
        Me.ImageList1.Images.SetKeyName(2, "JB1.ico")
        Me.ImageList1.Images.SetKeyName(3, "JB2.ico")
        Me.ImageList1.Images.SetKeyName(4, "JLXX.ico")
        Me.ImageList1.Images.SetKeyName(5, "copy.png")
        Me.ImageList1.Images.SetKeyName(6, "右.png")
        Me.ImageList1.Images.SetKeyName(7, "E.png")
        Me.ImageList1.Images.SetKeyName(8, "J.png")
        Me.ImageList1.Images.SetKeyName(9, "左.png")
        Me.ImageList1.Images.SetKeyName(10, "mg_g2.gif")
        Me.ImageList1.Images.SetKeyName(11, "CD-Drive.ico")
        Me.ImageList1.Images.SetKeyName(12, "book03.ico")
        Me.ImageList1.Images.SetKeyName(13, "表.ico")
        Me.ImageList1.Images.SetKeyName(14, "NewInfo.ico")
        Me.ImageList1.Images.SetKeyName(15, "1.png")
        Me.ImageList1.Images.SetKeyName(16, "2.png")
        Me.ImageList1.Images.SetKeyName(17, "10.png")
        Me.ImageList1.Images.SetKeyName(18, "3.png")
        Me.ImageList1.Images.SetKeyName(19, "4.png")
        Me.ImageList1.Images.SetKeyName(20, "5.png")
        Me.ImageList1.Images.SetKeyName(21, "6.png")
        Me.ImageList1.Images.SetKeyName(22, "7.png")
        Me.ImageList1.Images.SetKeyName(23, "9.png")
        Me.ImageList1.Images.SetKeyName(24, "8.png")
        Me.ImageList1.Images.SetKeyName(25, "Openbook.ico")
        Me.ImageList1.Images.SetKeyName(26, "vER-1.gif")
        Me.ImageList1.Images.SetKeyName(27, "Earth01.ico")
        Me.ImageList1.Images.SetKeyName(28, "MAIL2.png")
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(580, 591)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'TreeHelpForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 594)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "TreeHelpForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "J-ばいぶるGREEK　電子マニュアル"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
