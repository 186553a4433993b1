<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StartMDI_JB2
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.聖書ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.口語訳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新共同訳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新改訳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新改訳改訂第3版ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TEVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NKJVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NIVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KJVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LIBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.辞書を開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.織田昭ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.オプションToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.音値表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.発音ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.記号の意味ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.キーボード対応表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.マニュアルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.追加研究ソフトの紹介ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.辞典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.文法書ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.全巻朗読ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.聖書ToolStripMenuItem, Me.辞書を開くToolStripMenuItem, Me.設定ToolStripMenuItem, Me.オプションToolStripMenuItem, Me.ヘルプToolStripMenuItem, Me.追加研究ソフトの紹介ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(900, 24)
        Me.MenuStrip1.TabIndex = 1
        '
        '聖書ToolStripMenuItem
        '
        Me.聖書ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.口語訳ToolStripMenuItem, Me.新共同訳ToolStripMenuItem, Me.新改訳ToolStripMenuItem, Me.新改訳改訂第3版ToolStripMenuItem, Me.TEVToolStripMenuItem, Me.NKJVToolStripMenuItem, Me.NIVToolStripMenuItem, Me.KJVToolStripMenuItem, Me.LIBToolStripMenuItem})
        Me.聖書ToolStripMenuItem.Name = "聖書ToolStripMenuItem"
        Me.聖書ToolStripMenuItem.Text = "聖書"
        '
        '口語訳ToolStripMenuItem
        '
        Me.口語訳ToolStripMenuItem.Name = "口語訳ToolStripMenuItem"
        Me.口語訳ToolStripMenuItem.Text = "口語訳"
        '
        '新共同訳ToolStripMenuItem
        '
        Me.新共同訳ToolStripMenuItem.Name = "新共同訳ToolStripMenuItem"
        Me.新共同訳ToolStripMenuItem.Text = "新共同訳"
        '
        '新改訳ToolStripMenuItem
        '
        Me.新改訳ToolStripMenuItem.Name = "新改訳ToolStripMenuItem"
        Me.新改訳ToolStripMenuItem.Text = "新改訳"
        '
        '新改訳改訂第3版ToolStripMenuItem
        '
        Me.新改訳改訂第3版ToolStripMenuItem.Name = "新改訳改訂第3版ToolStripMenuItem"
        Me.新改訳改訂第3版ToolStripMenuItem.Text = "新改訳改訂第3版"
        '
        'TEVToolStripMenuItem
        '
        Me.TEVToolStripMenuItem.Name = "TEVToolStripMenuItem"
        Me.TEVToolStripMenuItem.Text = "TEV"
        '
        'NKJVToolStripMenuItem
        '
        Me.NKJVToolStripMenuItem.Name = "NKJVToolStripMenuItem"
        Me.NKJVToolStripMenuItem.Text = "NKJV"
        '
        'NIVToolStripMenuItem
        '
        Me.NIVToolStripMenuItem.Name = "NIVToolStripMenuItem"
        Me.NIVToolStripMenuItem.Text = "NIV"
        '
        'KJVToolStripMenuItem
        '
        Me.KJVToolStripMenuItem.Name = "KJVToolStripMenuItem"
        Me.KJVToolStripMenuItem.Text = "KJV"
        '
        'LIBToolStripMenuItem
        '
        Me.LIBToolStripMenuItem.Name = "LIBToolStripMenuItem"
        Me.LIBToolStripMenuItem.Text = "LIB"
        '
        '辞書を開くToolStripMenuItem
        '
        Me.辞書を開くToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.織田昭ToolStripMenuItem})
        Me.辞書を開くToolStripMenuItem.Name = "辞書を開くToolStripMenuItem"
        Me.辞書を開くToolStripMenuItem.Text = "辞書を開く"
        '
        '織田昭ToolStripMenuItem
        '
        Me.織田昭ToolStripMenuItem.Name = "織田昭ToolStripMenuItem"
        Me.織田昭ToolStripMenuItem.Text = "織田昭「新約聖書ギリシア語小辞典」"
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Text = "設定"
        '
        'オプションToolStripMenuItem
        '
        Me.オプションToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.音値表ToolStripMenuItem, Me.発音ToolStripMenuItem, Me.記号の意味ToolStripMenuItem, Me.キーボード対応表ToolStripMenuItem})
        Me.オプションToolStripMenuItem.Name = "オプションToolStripMenuItem"
        Me.オプションToolStripMenuItem.Text = "オプション"
        '
        '音値表ToolStripMenuItem
        '
        Me.音値表ToolStripMenuItem.Name = "音値表ToolStripMenuItem"
        Me.音値表ToolStripMenuItem.Text = "音値表"
        '
        '発音ToolStripMenuItem
        '
        Me.発音ToolStripMenuItem.Name = "発音ToolStripMenuItem"
        Me.発音ToolStripMenuItem.Text = "発音"
        '
        '記号の意味ToolStripMenuItem
        '
        Me.記号の意味ToolStripMenuItem.Name = "記号の意味ToolStripMenuItem"
        Me.記号の意味ToolStripMenuItem.Text = "記号の意味"
        '
        'キーボード対応表ToolStripMenuItem
        '
        Me.キーボード対応表ToolStripMenuItem.Name = "キーボード対応表ToolStripMenuItem"
        Me.キーボード対応表ToolStripMenuItem.Text = "キーボード対応表"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.マニュアルToolStripMenuItem})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        'マニュアルToolStripMenuItem
        '
        Me.マニュアルToolStripMenuItem.Name = "マニュアルToolStripMenuItem"
        Me.マニュアルToolStripMenuItem.Text = "マニュアル"
        '
        '追加研究ソフトの紹介ToolStripMenuItem
        '
        Me.追加研究ソフトの紹介ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.辞典ToolStripMenuItem, Me.文法書ToolStripMenuItem, Me.全巻朗読ToolStripMenuItem})
        Me.追加研究ソフトの紹介ToolStripMenuItem.Name = "追加研究ソフトの紹介ToolStripMenuItem"
        Me.追加研究ソフトの紹介ToolStripMenuItem.Text = "追加研究ソフトの紹介"
        '
        '辞典ToolStripMenuItem
        '
        Me.辞典ToolStripMenuItem.Name = "辞典ToolStripMenuItem"
        Me.辞典ToolStripMenuItem.Text = "辞典"
        '
        '文法書ToolStripMenuItem
        '
        Me.文法書ToolStripMenuItem.Name = "文法書ToolStripMenuItem"
        Me.文法書ToolStripMenuItem.Text = "文法書"
        '
        '全巻朗読ToolStripMenuItem
        '
        Me.全巻朗読ToolStripMenuItem.Name = "全巻朗読ToolStripMenuItem"
        Me.全巻朗読ToolStripMenuItem.Text = "全巻朗読"
        '
        'StartMDI_JB2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 650)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "StartMDI_JB2"
        Me.Text = "J-ばいぶるGREEK"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 聖書ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 口語訳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新共同訳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新改訳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新改訳改訂第3版ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NKJVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NIVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KJVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LIBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 辞書を開くToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 織田昭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オプションToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 音値表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 発音ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 記号の意味ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents キーボード対応表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents マニュアルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 追加研究ソフトの紹介ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 辞典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 文法書ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全巻朗読ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
