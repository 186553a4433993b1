<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm文法書Rtf次Page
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm文法書Rtf次Page))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.全選択ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.選択ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Rcopy = New System.Windows.Forms.RichTextBox
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(592, 244)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 244)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(592, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(215, 17)
        Me.ToolStripStatusLabel1.Text = "織田昭・新約聖書のギリシア語文法,教友社"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(117, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.全選択ToolStripMenuItem, Me.選択ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 48)
        '
        '全選択ToolStripMenuItem
        '
        Me.全選択ToolStripMenuItem.Image = CType(resources.GetObject("全選択ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.全選択ToolStripMenuItem.Name = "全選択ToolStripMenuItem"
        Me.全選択ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.全選択ToolStripMenuItem.Text = "全選択"
        '
        '選択ToolStripMenuItem
        '
        Me.選択ToolStripMenuItem.Image = CType(resources.GetObject("選択ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.選択ToolStripMenuItem.Name = "選択ToolStripMenuItem"
        Me.選択ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.選択ToolStripMenuItem.Text = "選択部分をコピー"
        '
        'Rcopy
        '
        Me.Rcopy.Location = New System.Drawing.Point(44, 21)
        Me.Rcopy.Name = "Rcopy"
        Me.Rcopy.Size = New System.Drawing.Size(100, 96)
        Me.Rcopy.TabIndex = 7
        Me.Rcopy.Text = ""
        Me.Rcopy.Visible = False
        '
        'frm文法書Rtf次Page
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 266)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Rcopy)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm文法書Rtf次Page"
        Me.Opacity = 0.9
        Me.ShowInTaskbar = False
        Me.Text = "frm文法書Rtf次Page"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 全選択ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 選択ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Rcopy As System.Windows.Forms.RichTextBox
End Class
