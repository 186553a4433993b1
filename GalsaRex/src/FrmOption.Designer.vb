<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm設定
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントのリストをクリーンアップします。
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm設定))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckMp = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckKJV = New System.Windows.Forms.CheckBox()
        Me.CheckLIB = New System.Windows.Forms.CheckBox()
        Me.CheckSNK2 = New System.Windows.Forms.CheckBox()
        Me.CheckNIV = New System.Windows.Forms.CheckBox()
        Me.CheckTkM = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckSNK3 = New System.Windows.Forms.CheckBox()
        Me.CheckTEV = New System.Windows.Forms.CheckBox()
        Me.CheckNKJ = New System.Windows.Forms.CheckBox()
        Me.CheckSKD = New System.Windows.Forms.CheckBox()
        Me.CheckKUG = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckGrM = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CheckVul = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckMp)
        Me.GroupBox2.Location = New System.Drawing.Point(419, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 54)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "コピーする情報"
        '
        'CheckMp
        '
        Me.CheckMp.AutoSize = True
        Me.CheckMp.Location = New System.Drawing.Point(17, 24)
        Me.CheckMp.Name = "CheckMp"
        Me.CheckMp.Size = New System.Drawing.Size(98, 16)
        Me.CheckMp.TabIndex = 4
        Me.CheckMp.Text = "文法解析ノート"
        Me.CheckMp.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckKJV)
        Me.GroupBox3.Controls.Add(Me.CheckLIB)
        Me.GroupBox3.Controls.Add(Me.CheckSNK2)
        Me.GroupBox3.Controls.Add(Me.CheckNIV)
        Me.GroupBox3.Location = New System.Drawing.Point(147, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(129, 152)
        Me.GroupBox3.TabIndex = 182
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "表示するアドオン聖書"
        '
        'CheckKJV
        '
        Me.CheckKJV.AutoSize = True
        Me.CheckKJV.Location = New System.Drawing.Point(24, 27)
        Me.CheckKJV.Name = "CheckKJV"
        Me.CheckKJV.Size = New System.Drawing.Size(46, 16)
        Me.CheckKJV.TabIndex = 11
        Me.CheckKJV.Text = "KJV"
        Me.CheckKJV.UseVisualStyleBackColor = True
        '
        'CheckLIB
        '
        Me.CheckLIB.AutoSize = True
        Me.CheckLIB.Location = New System.Drawing.Point(24, 71)
        Me.CheckLIB.Name = "CheckLIB"
        Me.CheckLIB.Size = New System.Drawing.Size(41, 16)
        Me.CheckLIB.TabIndex = 9
        Me.CheckLIB.Text = "LIB"
        Me.CheckLIB.UseVisualStyleBackColor = True
        '
        'CheckSNK2
        '
        Me.CheckSNK2.AutoSize = True
        Me.CheckSNK2.Location = New System.Drawing.Point(24, 93)
        Me.CheckSNK2.Name = "CheckSNK2"
        Me.CheckSNK2.Size = New System.Drawing.Size(66, 16)
        Me.CheckSNK2.TabIndex = 8
        Me.CheckSNK2.Text = "新改訳2"
        Me.CheckSNK2.UseVisualStyleBackColor = True
        '
        'CheckNIV
        '
        Me.CheckNIV.AutoSize = True
        Me.CheckNIV.Location = New System.Drawing.Point(24, 48)
        Me.CheckNIV.Name = "CheckNIV"
        Me.CheckNIV.Size = New System.Drawing.Size(43, 16)
        Me.CheckNIV.TabIndex = 4
        Me.CheckNIV.Text = "NIV"
        Me.CheckNIV.UseVisualStyleBackColor = True
        '
        'CheckTkM
        '
        Me.CheckTkM.AutoSize = True
        Me.CheckTkM.Location = New System.Drawing.Point(15, 25)
        Me.CheckTkM.Name = "CheckTkM"
        Me.CheckTkM.Size = New System.Drawing.Size(64, 16)
        Me.CheckTkM.TabIndex = 12
        Me.CheckTkM.Text = "塚本訳 "
        Me.CheckTkM.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckSNK3)
        Me.GroupBox4.Controls.Add(Me.CheckTEV)
        Me.GroupBox4.Controls.Add(Me.CheckNKJ)
        Me.GroupBox4.Controls.Add(Me.CheckSKD)
        Me.GroupBox4.Controls.Add(Me.CheckKUG)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(126, 152)
        Me.GroupBox4.TabIndex = 181
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "表示する聖書 "
        '
        'CheckSNK3
        '
        Me.CheckSNK3.AutoSize = True
        Me.CheckSNK3.Location = New System.Drawing.Point(23, 52)
        Me.CheckSNK3.Name = "CheckSNK3"
        Me.CheckSNK3.Size = New System.Drawing.Size(68, 16)
        Me.CheckSNK3.TabIndex = 10
        Me.CheckSNK3.Text = "新改訳３"
        Me.CheckSNK3.UseVisualStyleBackColor = True
        '
        'CheckTEV
        '
        Me.CheckTEV.AutoSize = True
        Me.CheckTEV.Location = New System.Drawing.Point(23, 119)
        Me.CheckTEV.Name = "CheckTEV"
        Me.CheckTEV.Size = New System.Drawing.Size(46, 16)
        Me.CheckTEV.TabIndex = 7
        Me.CheckTEV.Text = "TEV"
        Me.CheckTEV.UseVisualStyleBackColor = True
        '
        'CheckNKJ
        '
        Me.CheckNKJ.AutoSize = True
        Me.CheckNKJ.Location = New System.Drawing.Point(23, 97)
        Me.CheckNKJ.Name = "CheckNKJ"
        Me.CheckNKJ.Size = New System.Drawing.Size(54, 16)
        Me.CheckNKJ.TabIndex = 6
        Me.CheckNKJ.Text = "NKJV"
        Me.CheckNKJ.UseVisualStyleBackColor = True
        '
        'CheckSKD
        '
        Me.CheckSKD.AutoSize = True
        Me.CheckSKD.Location = New System.Drawing.Point(23, 75)
        Me.CheckSKD.Name = "CheckSKD"
        Me.CheckSKD.Size = New System.Drawing.Size(60, 16)
        Me.CheckSKD.TabIndex = 5
        Me.CheckSKD.Text = "新共同"
        Me.CheckSKD.UseVisualStyleBackColor = True
        '
        'CheckKUG
        '
        Me.CheckKUG.AutoSize = True
        Me.CheckKUG.Location = New System.Drawing.Point(23, 31)
        Me.CheckKUG.Name = "CheckKUG"
        Me.CheckKUG.Size = New System.Drawing.Size(48, 16)
        Me.CheckKUG.TabIndex = 3
        Me.CheckKUG.Text = "口語"
        Me.CheckKUG.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(418, 138)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 23)
        Me.Button1.TabIndex = 183
        Me.Button1.Text = "この設定を保存する"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckGrM)
        Me.GroupBox1.Location = New System.Drawing.Point(418, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 62)
        Me.GroupBox1.TabIndex = 184
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "その他"
        '
        'CheckGrM
        '
        Me.CheckGrM.AutoSize = True
        Me.CheckGrM.Location = New System.Drawing.Point(18, 18)
        Me.CheckGrM.Name = "CheckGrM"
        Me.CheckGrM.Size = New System.Drawing.Size(99, 16)
        Me.CheckGrM.TabIndex = 5
        Me.CheckGrM.Text = "文法情報ボタン"
        Me.CheckGrM.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LinkLabel2)
        Me.GroupBox5.Controls.Add(Me.LinkLabel1)
        Me.GroupBox5.Controls.Add(Me.CheckVul)
        Me.GroupBox5.Controls.Add(Me.CheckTkM)
        Me.GroupBox5.Location = New System.Drawing.Point(289, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(118, 151)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "フリーソフト"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(13, 92)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(67, 12)
        Me.LinkLabel2.TabIndex = 15
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "ラテン語聖書"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 70)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(89, 12)
        Me.LinkLabel1.TabIndex = 14
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "塚本虎二訳研究"
        '
        'CheckVul
        '
        Me.CheckVul.AutoSize = True
        Me.CheckVul.Location = New System.Drawing.Point(15, 45)
        Me.CheckVul.Name = "CheckVul"
        Me.CheckVul.Size = New System.Drawing.Size(62, 16)
        Me.CheckVul.TabIndex = 13
        Me.CheckVul.Text = "ラテン語"
        Me.CheckVul.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frm設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 172)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm設定"
        Me.Text = "原書講読画面　表示する聖書・コピーする情報の設定"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckMp As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckKJV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckLIB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSNK2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckNIV As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckSNK3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckTEV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckNKJ As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSKD As System.Windows.Forms.CheckBox
    Friend WithEvents CheckKUG As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckGrM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckTkM As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckVul As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
