<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class helpForm
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'helpForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Name = "helpForm"
        Me.Text = "自動更新 J-ばいぶるGREEK ヘルプ"
        Me.ResumeLayout(False)

    End Sub

End Class
