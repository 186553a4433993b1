<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Gk_Timer
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Name = "Gk_Timer"
        Me.Text = "Gk_Timer"
        Me.ResumeLayout(False)
    End Sub

End Class
