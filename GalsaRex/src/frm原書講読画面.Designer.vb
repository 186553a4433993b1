<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm原書講読画面
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ONButton = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'ONButton
        '
        Me.ONButton.AutoSize = True
        Me.ONButton.Location = New System.Drawing.Point(12, 12)
        Me.ONButton.Name = "ONButton"
        Me.ONButton.Size = New System.Drawing.Size(40, 16)
        Me.ONButton.TabIndex = 0
        Me.ONButton.Text = "ON"
        Me.ONButton.UseVisualStyleBackColor = True
        '
        'frm原書講読画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.ONButton)
        Me.Name = "frm原書講読画面"
        Me.Text = "原書講読画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ONButton As System.Windows.Forms.CheckBox
End Class
